<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class datareport
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.PartdataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet3 = New parastari.DataSet3
        Me.PartdataTableAdapter = New parastari.DataSet3TableAdapters.partdataTableAdapter
        Me.HnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.YDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HpcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TsayerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TmojDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TsorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToperDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TlaberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartdataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HnDataGridViewTextBoxColumn, Me.PidDataGridViewTextBoxColumn, Me.YDataGridViewTextBoxColumn, Me.MDataGridViewTextBoxColumn, Me.TfDataGridViewTextBoxColumn, Me.TmDataGridViewTextBoxColumn, Me.ZmDataGridViewTextBoxColumn, Me.GmDataGridViewTextBoxColumn, Me.PcDataGridViewTextBoxColumn, Me.HpcDataGridViewTextBoxColumn, Me.TsayerDataGridViewTextBoxColumn, Me.TmojDataGridViewTextBoxColumn, Me.TsorDataGridViewTextBoxColumn, Me.ToperDataGridViewTextBoxColumn, Me.TlaberDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.PartdataBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(614, 320)
        Me.DataGridView1.TabIndex = 0
        '
        'PartdataBindingSource
        '
        Me.PartdataBindingSource.DataMember = "partdata"
        Me.PartdataBindingSource.DataSource = Me.DataSet3
        '
        'DataSet3
        '
        Me.DataSet3.DataSetName = "DataSet3"
        Me.DataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PartdataTableAdapter
        '
        Me.PartdataTableAdapter.ClearBeforeFill = True
        '
        'HnDataGridViewTextBoxColumn
        '
        Me.HnDataGridViewTextBoxColumn.DataPropertyName = "hn"
        Me.HnDataGridViewTextBoxColumn.HeaderText = "نام مرکز"
        Me.HnDataGridViewTextBoxColumn.Name = "HnDataGridViewTextBoxColumn"
        '
        'PidDataGridViewTextBoxColumn
        '
        Me.PidDataGridViewTextBoxColumn.DataPropertyName = "pid"
        Me.PidDataGridViewTextBoxColumn.HeaderText = "pid"
        Me.PidDataGridViewTextBoxColumn.Name = "PidDataGridViewTextBoxColumn"
        '
        'YDataGridViewTextBoxColumn
        '
        Me.YDataGridViewTextBoxColumn.DataPropertyName = "y"
        Me.YDataGridViewTextBoxColumn.HeaderText = "سال"
        Me.YDataGridViewTextBoxColumn.Name = "YDataGridViewTextBoxColumn"
        '
        'MDataGridViewTextBoxColumn
        '
        Me.MDataGridViewTextBoxColumn.DataPropertyName = "m"
        Me.MDataGridViewTextBoxColumn.HeaderText = "ماه"
        Me.MDataGridViewTextBoxColumn.Name = "MDataGridViewTextBoxColumn"
        '
        'TfDataGridViewTextBoxColumn
        '
        Me.TfDataGridViewTextBoxColumn.DataPropertyName = "tf"
        Me.TfDataGridViewTextBoxColumn.HeaderText = "تخت فعال"
        Me.TfDataGridViewTextBoxColumn.Name = "TfDataGridViewTextBoxColumn"
        '
        'TmDataGridViewTextBoxColumn
        '
        Me.TmDataGridViewTextBoxColumn.DataPropertyName = "tm"
        Me.TmDataGridViewTextBoxColumn.HeaderText = "تخت مصوب"
        Me.TmDataGridViewTextBoxColumn.Name = "TmDataGridViewTextBoxColumn"
        '
        'ZmDataGridViewTextBoxColumn
        '
        Me.ZmDataGridViewTextBoxColumn.DataPropertyName = "zm"
        Me.ZmDataGridViewTextBoxColumn.HeaderText = "ضریب اشغال"
        Me.ZmDataGridViewTextBoxColumn.Name = "ZmDataGridViewTextBoxColumn"
        '
        'GmDataGridViewTextBoxColumn
        '
        Me.GmDataGridViewTextBoxColumn.DataPropertyName = "gm"
        Me.GmDataGridViewTextBoxColumn.HeaderText = "گردش تخت"
        Me.GmDataGridViewTextBoxColumn.Name = "GmDataGridViewTextBoxColumn"
        '
        'PcDataGridViewTextBoxColumn
        '
        Me.PcDataGridViewTextBoxColumn.DataPropertyName = "pc"
        Me.PcDataGridViewTextBoxColumn.HeaderText = "تعداد پرستار"
        Me.PcDataGridViewTextBoxColumn.Name = "PcDataGridViewTextBoxColumn"
        '
        'HpcDataGridViewTextBoxColumn
        '
        Me.HpcDataGridViewTextBoxColumn.DataPropertyName = "hpc"
        Me.HpcDataGridViewTextBoxColumn.HeaderText = "تعداد کمک پرستار "
        Me.HpcDataGridViewTextBoxColumn.Name = "HpcDataGridViewTextBoxColumn"
        '
        'TsayerDataGridViewTextBoxColumn
        '
        Me.TsayerDataGridViewTextBoxColumn.DataPropertyName = "tsayer"
        Me.TsayerDataGridViewTextBoxColumn.HeaderText = "تخت سایر"
        Me.TsayerDataGridViewTextBoxColumn.Name = "TsayerDataGridViewTextBoxColumn"
        '
        'TmojDataGridViewTextBoxColumn
        '
        Me.TmojDataGridViewTextBoxColumn.DataPropertyName = "tmoj"
        Me.TmojDataGridViewTextBoxColumn.HeaderText = "تخت موجود"
        Me.TmojDataGridViewTextBoxColumn.Name = "TmojDataGridViewTextBoxColumn"
        '
        'TsorDataGridViewTextBoxColumn
        '
        Me.TsorDataGridViewTextBoxColumn.DataPropertyName = "tsor"
        Me.TsorDataGridViewTextBoxColumn.HeaderText = "تخت ستاره دار اورژانس"
        Me.TsorDataGridViewTextBoxColumn.Name = "TsorDataGridViewTextBoxColumn"
        '
        'ToperDataGridViewTextBoxColumn
        '
        Me.ToperDataGridViewTextBoxColumn.DataPropertyName = "toper"
        Me.ToperDataGridViewTextBoxColumn.HeaderText = "تخت ستاره دار اتاق عمل"
        Me.ToperDataGridViewTextBoxColumn.Name = "ToperDataGridViewTextBoxColumn"
        '
        'TlaberDataGridViewTextBoxColumn
        '
        Me.TlaberDataGridViewTextBoxColumn.DataPropertyName = "tlaber"
        Me.TlaberDataGridViewTextBoxColumn.HeaderText = "تخت ستاره دار لیبر"
        Me.TlaberDataGridViewTextBoxColumn.Name = "TlaberDataGridViewTextBoxColumn"
        '
        'datareport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(614, 320)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "datareport"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "گزارش اطلاعات ماهانه ثبت شده"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartdataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet3 As parastari.DataSet3
    Friend WithEvents PartdataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PartdataTableAdapter As parastari.DataSet3TableAdapters.partdataTableAdapter
    Friend WithEvents HnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TfDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HpcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TsayerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TmojDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TsorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToperDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TlaberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
