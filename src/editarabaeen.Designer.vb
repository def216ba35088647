<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class editarabaeen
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.hn = New System.Windows.Forms.TextBox
        Me.y = New System.Windows.Forms.TextBox
        Me.m = New System.Windows.Forms.TextBox
        Me.d = New System.Windows.Forms.TextBox
        Me.ArbaeenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet10 = New parastari.DataSet10
        Me.HnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.YDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WomenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SumsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KhDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SumnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PbDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CcuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IcuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OpDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SumfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TnfsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SumeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RegtimDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UsrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ArbaeenTableAdapter = New parastari.DataSet10TableAdapters.arbaeenTableAdapter
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArbaeenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HnDataGridViewTextBoxColumn, Me.YDataGridViewTextBoxColumn, Me.MDataGridViewTextBoxColumn, Me.DDataGridViewTextBoxColumn, Me.MenDataGridViewTextBoxColumn, Me.WomenDataGridViewTextBoxColumn, Me.SumsDataGridViewTextBoxColumn, Me.IrDataGridViewTextBoxColumn, Me.KhDataGridViewTextBoxColumn, Me.SumnDataGridViewTextBoxColumn, Me.PdDataGridViewTextBoxColumn, Me.PbDataGridViewTextBoxColumn, Me.PsDataGridViewTextBoxColumn, Me.PtDataGridViewTextBoxColumn, Me.CcuDataGridViewTextBoxColumn, Me.IcuDataGridViewTextBoxColumn, Me.OpDataGridViewTextBoxColumn, Me.EzDataGridViewTextBoxColumn, Me.ZoDataGridViewTextBoxColumn, Me.DtDataGridViewTextBoxColumn, Me.FotDataGridViewTextBoxColumn, Me.SumfDataGridViewTextBoxColumn, Me.TrDataGridViewTextBoxColumn, Me.MfDataGridViewTextBoxColumn, Me.HDataGridViewTextBoxColumn, Me.ZzDataGridViewTextBoxColumn, Me.TnfsDataGridViewTextBoxColumn, Me.SyDataGridViewTextBoxColumn, Me.SumeDataGridViewTextBoxColumn, Me.RegtimDataGridViewTextBoxColumn, Me.UsrDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ArbaeenBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridView1.Location = New System.Drawing.Point(0, 58)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(784, 296)
        Me.DataGridView1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(539, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(233, 32)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "حذف شود"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'hn
        '
        Me.hn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArbaeenBindingSource, "hn", True))
        Me.hn.Location = New System.Drawing.Point(12, 6)
        Me.hn.Name = "hn"
        Me.hn.Size = New System.Drawing.Size(100, 20)
        Me.hn.TabIndex = 2
        '
        'y
        '
        Me.y.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArbaeenBindingSource, "y", True))
        Me.y.Location = New System.Drawing.Point(118, 6)
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(100, 20)
        Me.y.TabIndex = 3
        '
        'm
        '
        Me.m.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArbaeenBindingSource, "m", True))
        Me.m.Location = New System.Drawing.Point(12, 32)
        Me.m.Name = "m"
        Me.m.Size = New System.Drawing.Size(100, 20)
        Me.m.TabIndex = 4
        '
        'd
        '
        Me.d.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArbaeenBindingSource, "d", True))
        Me.d.Location = New System.Drawing.Point(118, 32)
        Me.d.Name = "d"
        Me.d.Size = New System.Drawing.Size(100, 20)
        Me.d.TabIndex = 5
        '
        'ArbaeenBindingSource
        '
        Me.ArbaeenBindingSource.DataMember = "arbaeen"
        Me.ArbaeenBindingSource.DataSource = Me.DataSet10
        '
        'DataSet10
        '
        Me.DataSet10.DataSetName = "DataSet10"
        Me.DataSet10.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HnDataGridViewTextBoxColumn
        '
        Me.HnDataGridViewTextBoxColumn.DataPropertyName = "hn"
        Me.HnDataGridViewTextBoxColumn.HeaderText = "نام بیمارستان"
        Me.HnDataGridViewTextBoxColumn.Name = "HnDataGridViewTextBoxColumn"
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
        'DDataGridViewTextBoxColumn
        '
        Me.DDataGridViewTextBoxColumn.DataPropertyName = "d"
        Me.DDataGridViewTextBoxColumn.HeaderText = "روز"
        Me.DDataGridViewTextBoxColumn.Name = "DDataGridViewTextBoxColumn"
        '
        'MenDataGridViewTextBoxColumn
        '
        Me.MenDataGridViewTextBoxColumn.DataPropertyName = "men"
        Me.MenDataGridViewTextBoxColumn.HeaderText = "مرد"
        Me.MenDataGridViewTextBoxColumn.Name = "MenDataGridViewTextBoxColumn"
        '
        'WomenDataGridViewTextBoxColumn
        '
        Me.WomenDataGridViewTextBoxColumn.DataPropertyName = "women"
        Me.WomenDataGridViewTextBoxColumn.HeaderText = "زن"
        Me.WomenDataGridViewTextBoxColumn.Name = "WomenDataGridViewTextBoxColumn"
        '
        'SumsDataGridViewTextBoxColumn
        '
        Me.SumsDataGridViewTextBoxColumn.DataPropertyName = "sums"
        Me.SumsDataGridViewTextBoxColumn.HeaderText = "sums"
        Me.SumsDataGridViewTextBoxColumn.Name = "SumsDataGridViewTextBoxColumn"
        '
        'IrDataGridViewTextBoxColumn
        '
        Me.IrDataGridViewTextBoxColumn.DataPropertyName = "ir"
        Me.IrDataGridViewTextBoxColumn.HeaderText = "ایرانی"
        Me.IrDataGridViewTextBoxColumn.Name = "IrDataGridViewTextBoxColumn"
        '
        'KhDataGridViewTextBoxColumn
        '
        Me.KhDataGridViewTextBoxColumn.DataPropertyName = "kh"
        Me.KhDataGridViewTextBoxColumn.HeaderText = "خارجی"
        Me.KhDataGridViewTextBoxColumn.Name = "KhDataGridViewTextBoxColumn"
        '
        'SumnDataGridViewTextBoxColumn
        '
        Me.SumnDataGridViewTextBoxColumn.DataPropertyName = "sumn"
        Me.SumnDataGridViewTextBoxColumn.HeaderText = "sumn"
        Me.SumnDataGridViewTextBoxColumn.Name = "SumnDataGridViewTextBoxColumn"
        '
        'PdDataGridViewTextBoxColumn
        '
        Me.PdDataGridViewTextBoxColumn.DataPropertyName = "pd"
        Me.PdDataGridViewTextBoxColumn.HeaderText = "pd"
        Me.PdDataGridViewTextBoxColumn.Name = "PdDataGridViewTextBoxColumn"
        '
        'PbDataGridViewTextBoxColumn
        '
        Me.PbDataGridViewTextBoxColumn.DataPropertyName = "pb"
        Me.PbDataGridViewTextBoxColumn.HeaderText = "pb"
        Me.PbDataGridViewTextBoxColumn.Name = "PbDataGridViewTextBoxColumn"
        '
        'PsDataGridViewTextBoxColumn
        '
        Me.PsDataGridViewTextBoxColumn.DataPropertyName = "ps"
        Me.PsDataGridViewTextBoxColumn.HeaderText = "ps"
        Me.PsDataGridViewTextBoxColumn.Name = "PsDataGridViewTextBoxColumn"
        '
        'PtDataGridViewTextBoxColumn
        '
        Me.PtDataGridViewTextBoxColumn.DataPropertyName = "pt"
        Me.PtDataGridViewTextBoxColumn.HeaderText = "pt"
        Me.PtDataGridViewTextBoxColumn.Name = "PtDataGridViewTextBoxColumn"
        '
        'CcuDataGridViewTextBoxColumn
        '
        Me.CcuDataGridViewTextBoxColumn.DataPropertyName = "ccu"
        Me.CcuDataGridViewTextBoxColumn.HeaderText = "ccu"
        Me.CcuDataGridViewTextBoxColumn.Name = "CcuDataGridViewTextBoxColumn"
        '
        'IcuDataGridViewTextBoxColumn
        '
        Me.IcuDataGridViewTextBoxColumn.DataPropertyName = "icu"
        Me.IcuDataGridViewTextBoxColumn.HeaderText = "icu"
        Me.IcuDataGridViewTextBoxColumn.Name = "IcuDataGridViewTextBoxColumn"
        '
        'OpDataGridViewTextBoxColumn
        '
        Me.OpDataGridViewTextBoxColumn.DataPropertyName = "op"
        Me.OpDataGridViewTextBoxColumn.HeaderText = "op"
        Me.OpDataGridViewTextBoxColumn.Name = "OpDataGridViewTextBoxColumn"
        '
        'EzDataGridViewTextBoxColumn
        '
        Me.EzDataGridViewTextBoxColumn.DataPropertyName = "ez"
        Me.EzDataGridViewTextBoxColumn.HeaderText = "ez"
        Me.EzDataGridViewTextBoxColumn.Name = "EzDataGridViewTextBoxColumn"
        '
        'ZoDataGridViewTextBoxColumn
        '
        Me.ZoDataGridViewTextBoxColumn.DataPropertyName = "zo"
        Me.ZoDataGridViewTextBoxColumn.HeaderText = "zo"
        Me.ZoDataGridViewTextBoxColumn.Name = "ZoDataGridViewTextBoxColumn"
        '
        'DtDataGridViewTextBoxColumn
        '
        Me.DtDataGridViewTextBoxColumn.DataPropertyName = "dt"
        Me.DtDataGridViewTextBoxColumn.HeaderText = "dt"
        Me.DtDataGridViewTextBoxColumn.Name = "DtDataGridViewTextBoxColumn"
        '
        'FotDataGridViewTextBoxColumn
        '
        Me.FotDataGridViewTextBoxColumn.DataPropertyName = "fot"
        Me.FotDataGridViewTextBoxColumn.HeaderText = "fot"
        Me.FotDataGridViewTextBoxColumn.Name = "FotDataGridViewTextBoxColumn"
        '
        'SumfDataGridViewTextBoxColumn
        '
        Me.SumfDataGridViewTextBoxColumn.DataPropertyName = "sumf"
        Me.SumfDataGridViewTextBoxColumn.HeaderText = "sumf"
        Me.SumfDataGridViewTextBoxColumn.Name = "SumfDataGridViewTextBoxColumn"
        '
        'TrDataGridViewTextBoxColumn
        '
        Me.TrDataGridViewTextBoxColumn.DataPropertyName = "tr"
        Me.TrDataGridViewTextBoxColumn.HeaderText = "tr"
        Me.TrDataGridViewTextBoxColumn.Name = "TrDataGridViewTextBoxColumn"
        '
        'MfDataGridViewTextBoxColumn
        '
        Me.MfDataGridViewTextBoxColumn.DataPropertyName = "mf"
        Me.MfDataGridViewTextBoxColumn.HeaderText = "mf"
        Me.MfDataGridViewTextBoxColumn.Name = "MfDataGridViewTextBoxColumn"
        '
        'HDataGridViewTextBoxColumn
        '
        Me.HDataGridViewTextBoxColumn.DataPropertyName = "h"
        Me.HDataGridViewTextBoxColumn.HeaderText = "h"
        Me.HDataGridViewTextBoxColumn.Name = "HDataGridViewTextBoxColumn"
        '
        'ZzDataGridViewTextBoxColumn
        '
        Me.ZzDataGridViewTextBoxColumn.DataPropertyName = "zz"
        Me.ZzDataGridViewTextBoxColumn.HeaderText = "zz"
        Me.ZzDataGridViewTextBoxColumn.Name = "ZzDataGridViewTextBoxColumn"
        '
        'TnfsDataGridViewTextBoxColumn
        '
        Me.TnfsDataGridViewTextBoxColumn.DataPropertyName = "tnfs"
        Me.TnfsDataGridViewTextBoxColumn.HeaderText = "tnfs"
        Me.TnfsDataGridViewTextBoxColumn.Name = "TnfsDataGridViewTextBoxColumn"
        '
        'SyDataGridViewTextBoxColumn
        '
        Me.SyDataGridViewTextBoxColumn.DataPropertyName = "sy"
        Me.SyDataGridViewTextBoxColumn.HeaderText = "sy"
        Me.SyDataGridViewTextBoxColumn.Name = "SyDataGridViewTextBoxColumn"
        '
        'SumeDataGridViewTextBoxColumn
        '
        Me.SumeDataGridViewTextBoxColumn.DataPropertyName = "sume"
        Me.SumeDataGridViewTextBoxColumn.HeaderText = "sume"
        Me.SumeDataGridViewTextBoxColumn.Name = "SumeDataGridViewTextBoxColumn"
        '
        'RegtimDataGridViewTextBoxColumn
        '
        Me.RegtimDataGridViewTextBoxColumn.DataPropertyName = "regtim"
        Me.RegtimDataGridViewTextBoxColumn.HeaderText = "regtim"
        Me.RegtimDataGridViewTextBoxColumn.Name = "RegtimDataGridViewTextBoxColumn"
        '
        'UsrDataGridViewTextBoxColumn
        '
        Me.UsrDataGridViewTextBoxColumn.DataPropertyName = "usr"
        Me.UsrDataGridViewTextBoxColumn.HeaderText = "usr"
        Me.UsrDataGridViewTextBoxColumn.Name = "UsrDataGridViewTextBoxColumn"
        '
        'ArbaeenTableAdapter
        '
        Me.ArbaeenTableAdapter.ClearBeforeFill = True
        '
        'editarabaeen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 354)
        Me.Controls.Add(Me.d)
        Me.Controls.Add(Me.m)
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.hn)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "editarabaeen"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "ویرایش"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArbaeenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet10 As parastari.DataSet10
    Friend WithEvents ArbaeenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArbaeenTableAdapter As parastari.DataSet10TableAdapters.arbaeenTableAdapter
    Friend WithEvents HnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WomenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KhDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PbDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CcuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IcuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FotDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumfDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MfDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TnfsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegtimDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UsrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents hn As System.Windows.Forms.TextBox
    Friend WithEvents y As System.Windows.Forms.TextBox
    Friend WithEvents m As System.Windows.Forms.TextBox
    Friend WithEvents d As System.Windows.Forms.TextBox
End Class
