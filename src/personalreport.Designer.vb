<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class personalreport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.PersonBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet8 = New parastari.DataSet8
        Me.PersonTableAdapter = New parastari.DataSet8TableAdapters.personTableAdapter
        Me.NidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.hn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MobDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReshDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JreshDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NidDataGridViewTextBoxColumn, Me.NDataGridViewTextBoxColumn, Me.LnDataGridViewTextBoxColumn, Me.hn, Me.JmDataGridViewTextBoxColumn, Me.MdDataGridViewTextBoxColumn, Me.SeDataGridViewTextBoxColumn, Me.MobDataGridViewTextBoxColumn, Me.FnDataGridViewTextBoxColumn, Me.TtDataGridViewTextBoxColumn, Me.ReshDataGridViewTextBoxColumn, Me.TaDataGridViewTextBoxColumn, Me.AdDataGridViewTextBoxColumn, Me.AgDataGridViewTextBoxColumn, Me.EtDataGridViewTextBoxColumn, Me.DeDataGridViewTextBoxColumn, Me.PosDataGridViewTextBoxColumn, Me.JreshDataGridViewTextBoxColumn, Me.PidDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.PersonBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(915, 331)
        Me.DataGridView1.TabIndex = 0
        '
        'PersonBindingSource
        '
        Me.PersonBindingSource.DataMember = "person"
        Me.PersonBindingSource.DataSource = Me.DataSet8
        '
        'DataSet8
        '
        Me.DataSet8.DataSetName = "DataSet8"
        Me.DataSet8.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PersonTableAdapter
        '
        Me.PersonTableAdapter.ClearBeforeFill = True
        '
        'NidDataGridViewTextBoxColumn
        '
        Me.NidDataGridViewTextBoxColumn.DataPropertyName = "nid"
        Me.NidDataGridViewTextBoxColumn.HeaderText = "کد ملی"
        Me.NidDataGridViewTextBoxColumn.Name = "NidDataGridViewTextBoxColumn"
        '
        'NDataGridViewTextBoxColumn
        '
        Me.NDataGridViewTextBoxColumn.DataPropertyName = "n"
        Me.NDataGridViewTextBoxColumn.HeaderText = "نام"
        Me.NDataGridViewTextBoxColumn.Name = "NDataGridViewTextBoxColumn"
        '
        'LnDataGridViewTextBoxColumn
        '
        Me.LnDataGridViewTextBoxColumn.DataPropertyName = "ln"
        Me.LnDataGridViewTextBoxColumn.HeaderText = "نام خانوادگی"
        Me.LnDataGridViewTextBoxColumn.Name = "LnDataGridViewTextBoxColumn"
        '
        'hn
        '
        Me.hn.DataPropertyName = "hn"
        Me.hn.HeaderText = "نام مرکز"
        Me.hn.Name = "hn"
        '
        'JmDataGridViewTextBoxColumn
        '
        Me.JmDataGridViewTextBoxColumn.DataPropertyName = "jm"
        Me.JmDataGridViewTextBoxColumn.HeaderText = "سابقه "
        Me.JmDataGridViewTextBoxColumn.Name = "JmDataGridViewTextBoxColumn"
        '
        'MdDataGridViewTextBoxColumn
        '
        Me.MdDataGridViewTextBoxColumn.DataPropertyName = "md"
        Me.MdDataGridViewTextBoxColumn.HeaderText = "محل پست سازمانی"
        Me.MdDataGridViewTextBoxColumn.Name = "MdDataGridViewTextBoxColumn"
        '
        'SeDataGridViewTextBoxColumn
        '
        Me.SeDataGridViewTextBoxColumn.DataPropertyName = "se"
        Me.SeDataGridViewTextBoxColumn.HeaderText = "جنس"
        Me.SeDataGridViewTextBoxColumn.Name = "SeDataGridViewTextBoxColumn"
        '
        'MobDataGridViewTextBoxColumn
        '
        Me.MobDataGridViewTextBoxColumn.DataPropertyName = "mob"
        Me.MobDataGridViewTextBoxColumn.HeaderText = "موبایل"
        Me.MobDataGridViewTextBoxColumn.Name = "MobDataGridViewTextBoxColumn"
        '
        'FnDataGridViewTextBoxColumn
        '
        Me.FnDataGridViewTextBoxColumn.DataPropertyName = "fn"
        Me.FnDataGridViewTextBoxColumn.HeaderText = "نام پدر"
        Me.FnDataGridViewTextBoxColumn.Name = "FnDataGridViewTextBoxColumn"
        '
        'TtDataGridViewTextBoxColumn
        '
        Me.TtDataGridViewTextBoxColumn.DataPropertyName = "tt"
        Me.TtDataGridViewTextBoxColumn.HeaderText = "تولد"
        Me.TtDataGridViewTextBoxColumn.Name = "TtDataGridViewTextBoxColumn"
        '
        'ReshDataGridViewTextBoxColumn
        '
        Me.ReshDataGridViewTextBoxColumn.DataPropertyName = "resh"
        Me.ReshDataGridViewTextBoxColumn.HeaderText = "رشته"
        Me.ReshDataGridViewTextBoxColumn.Name = "ReshDataGridViewTextBoxColumn"
        '
        'TaDataGridViewTextBoxColumn
        '
        Me.TaDataGridViewTextBoxColumn.DataPropertyName = "ta"
        Me.TaDataGridViewTextBoxColumn.HeaderText = "تاهل"
        Me.TaDataGridViewTextBoxColumn.Name = "TaDataGridViewTextBoxColumn"
        '
        'AdDataGridViewTextBoxColumn
        '
        Me.AdDataGridViewTextBoxColumn.DataPropertyName = "ad"
        Me.AdDataGridViewTextBoxColumn.HeaderText = "آدرس"
        Me.AdDataGridViewTextBoxColumn.Name = "AdDataGridViewTextBoxColumn"
        '
        'AgDataGridViewTextBoxColumn
        '
        Me.AgDataGridViewTextBoxColumn.DataPropertyName = "ag"
        Me.AgDataGridViewTextBoxColumn.HeaderText = "سن"
        Me.AgDataGridViewTextBoxColumn.Name = "AgDataGridViewTextBoxColumn"
        '
        'EtDataGridViewTextBoxColumn
        '
        Me.EtDataGridViewTextBoxColumn.DataPropertyName = "et"
        Me.EtDataGridViewTextBoxColumn.HeaderText = "et"
        Me.EtDataGridViewTextBoxColumn.Name = "EtDataGridViewTextBoxColumn"
        '
        'DeDataGridViewTextBoxColumn
        '
        Me.DeDataGridViewTextBoxColumn.DataPropertyName = "de"
        Me.DeDataGridViewTextBoxColumn.HeaderText = "de"
        Me.DeDataGridViewTextBoxColumn.Name = "DeDataGridViewTextBoxColumn"
        '
        'PosDataGridViewTextBoxColumn
        '
        Me.PosDataGridViewTextBoxColumn.DataPropertyName = "pos"
        Me.PosDataGridViewTextBoxColumn.HeaderText = "pos"
        Me.PosDataGridViewTextBoxColumn.Name = "PosDataGridViewTextBoxColumn"
        '
        'JreshDataGridViewTextBoxColumn
        '
        Me.JreshDataGridViewTextBoxColumn.DataPropertyName = "jresh"
        Me.JreshDataGridViewTextBoxColumn.HeaderText = "jresh"
        Me.JreshDataGridViewTextBoxColumn.Name = "JreshDataGridViewTextBoxColumn"
        '
        'PidDataGridViewTextBoxColumn
        '
        Me.PidDataGridViewTextBoxColumn.DataPropertyName = "pid"
        Me.PidDataGridViewTextBoxColumn.HeaderText = "pid"
        Me.PidDataGridViewTextBoxColumn.Name = "PidDataGridViewTextBoxColumn"
        '
        'personalreport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(915, 331)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "personalreport"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "گزارش پرسنل ثبت شده"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataSet8 As parastari.DataSet8
    Friend WithEvents PersonBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PersonTableAdapter As parastari.DataSet8TableAdapters.personTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents NidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MobDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReshDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AgDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JreshDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
