<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addarbaeendata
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
        Me.components = New System.ComponentModel.Container()
        Me.PartBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet2 = New parastari.DataSet2()
        Me.hn = New System.Windows.Forms.TextBox()
        Me.HospitalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New parastari.DataSet1()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.HnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HospitalTableAdapter = New parastari.DataSet1TableAdapters.hospitalTableAdapter()
        Me.PartTableAdapter = New parastari.DataSet2TableAdapters.partTableAdapter()
        Me.m = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.d = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.men = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.women = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sums = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ir = New System.Windows.Forms.TextBox()
        Me.sumn = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.kh = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.sumf = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.fot = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.dt = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.zo = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ez = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.op = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.icu = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ccu = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.pt = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.pd = New System.Windows.Forms.TextBox()
        Me.ps = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.pb = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.sume = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.sy = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.tnfs = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.zz = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.tr = New System.Windows.Forms.TextBox()
        Me.h = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.mf = New System.Windows.Forms.TextBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.HnDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WomenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KhDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PbDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CcuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IcuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FotDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TnfsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RegtimDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArbaeenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet10 = New parastari.DataSet10()
        Me.ArbaeenTableAdapter = New parastari.DataSet10TableAdapters.arbaeenTableAdapter()
        Me.y = New System.Windows.Forms.TextBox()
        CType(Me.PartBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HospitalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArbaeenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PartBindingSource
        '
        Me.PartBindingSource.DataMember = "part"
        Me.PartBindingSource.DataSource = Me.DataSet2
        '
        'DataSet2
        '
        Me.DataSet2.DataSetName = "DataSet2"
        Me.DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'hn
        '
        Me.hn.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HospitalBindingSource, "hn", True))
        Me.hn.Location = New System.Drawing.Point(172, 22)
        Me.hn.Name = "hn"
        Me.hn.ReadOnly = True
        Me.hn.Size = New System.Drawing.Size(100, 20)
        Me.hn.TabIndex = 29
        '
        'HospitalBindingSource
        '
        Me.HospitalBindingSource.DataMember = "hospital"
        Me.HospitalBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("B Nazanin", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(277, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 23)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "نام بیمارستان:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HnDataGridViewTextBoxColumn, Me.TypDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.HospitalBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(375, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(387, 88)
        Me.DataGridView1.TabIndex = 27
        '
        'HnDataGridViewTextBoxColumn
        '
        Me.HnDataGridViewTextBoxColumn.DataPropertyName = "hn"
        Me.HnDataGridViewTextBoxColumn.HeaderText = "نام بیمارستان"
        Me.HnDataGridViewTextBoxColumn.Name = "HnDataGridViewTextBoxColumn"
        '
        'TypDataGridViewTextBoxColumn
        '
        Me.TypDataGridViewTextBoxColumn.DataPropertyName = "typ"
        Me.TypDataGridViewTextBoxColumn.HeaderText = "نوع بیمارستان"
        Me.TypDataGridViewTextBoxColumn.Name = "TypDataGridViewTextBoxColumn"
        '
        'HospitalTableAdapter
        '
        Me.HospitalTableAdapter.ClearBeforeFill = True
        '
        'PartTableAdapter
        '
        Me.PartTableAdapter.ClearBeforeFill = True
        '
        'm
        '
        Me.m.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.m.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m.Font = New System.Drawing.Font("B Nazanin", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.m.FormattingEnabled = True
        Me.m.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.m.Location = New System.Drawing.Point(101, 64)
        Me.m.Margin = New System.Windows.Forms.Padding(2)
        Me.m.Name = "m"
        Me.m.Size = New System.Drawing.Size(50, 36)
        Me.m.TabIndex = 130
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("B Nazanin", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.Location = New System.Drawing.Point(159, 67)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 28)
        Me.Label12.TabIndex = 133
        Me.Label12.Text = "ماه"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("B Nazanin", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.Location = New System.Drawing.Point(276, 67)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 28)
        Me.Label11.TabIndex = 132
        Me.Label11.Text = "سال"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("B Nazanin", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(327, 67)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 28)
        Me.Label10.TabIndex = 131
        Me.Label10.Text = "تاریخ:"
        '
        'd
        '
        Me.d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.d.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.d.Font = New System.Drawing.Font("B Nazanin", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.d.FormattingEnabled = True
        Me.d.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30"})
        Me.d.Location = New System.Drawing.Point(0, 64)
        Me.d.Margin = New System.Windows.Forms.Padding(2)
        Me.d.Name = "d"
        Me.d.Size = New System.Drawing.Size(50, 36)
        Me.d.TabIndex = 134
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("B Nazanin", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(58, 67)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 28)
        Me.Label3.TabIndex = 135
        Me.Label3.Text = "روز"
        '
        'men
        '
        Me.men.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.men.Location = New System.Drawing.Point(9, 18)
        Me.men.Margin = New System.Windows.Forms.Padding(2)
        Me.men.Name = "men"
        Me.men.Size = New System.Drawing.Size(57, 20)
        Me.men.TabIndex = 136
        Me.men.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(70, 19)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 19)
        Me.Label5.TabIndex = 137
        Me.Label5.Text = "مرد"
        '
        'women
        '
        Me.women.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.women.Location = New System.Drawing.Point(9, 42)
        Me.women.Margin = New System.Windows.Forms.Padding(2)
        Me.women.Name = "women"
        Me.women.Size = New System.Drawing.Size(57, 20)
        Me.women.TabIndex = 138
        Me.women.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(70, 43)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 19)
        Me.Label4.TabIndex = 139
        Me.Label4.Text = "زن"
        '
        'sums
        '
        Me.sums.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sums.Location = New System.Drawing.Point(9, 66)
        Me.sums.Margin = New System.Windows.Forms.Padding(2)
        Me.sums.Name = "sums"
        Me.sums.ReadOnly = True
        Me.sums.Size = New System.Drawing.Size(57, 20)
        Me.sums.TabIndex = 140
        Me.sums.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(70, 67)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 19)
        Me.Label6.TabIndex = 141
        Me.Label6.Text = "جمع"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.men)
        Me.GroupBox1.Controls.Add(Me.sums)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.women)
        Me.GroupBox1.Location = New System.Drawing.Point(646, 106)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(108, 99)
        Me.GroupBox1.TabIndex = 142
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "جنس"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ir)
        Me.GroupBox2.Controls.Add(Me.sumn)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.kh)
        Me.GroupBox2.Location = New System.Drawing.Point(648, 211)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(108, 99)
        Me.GroupBox2.TabIndex = 143
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ملیت"
        '
        'ir
        '
        Me.ir.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ir.Location = New System.Drawing.Point(9, 18)
        Me.ir.Margin = New System.Windows.Forms.Padding(2)
        Me.ir.Name = "ir"
        Me.ir.Size = New System.Drawing.Size(57, 20)
        Me.ir.TabIndex = 136
        Me.ir.Text = "0"
        '
        'sumn
        '
        Me.sumn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sumn.Location = New System.Drawing.Point(9, 66)
        Me.sumn.Margin = New System.Windows.Forms.Padding(2)
        Me.sumn.Name = "sumn"
        Me.sumn.ReadOnly = True
        Me.sumn.Size = New System.Drawing.Size(57, 20)
        Me.sumn.TabIndex = 140
        Me.sumn.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(70, 19)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 19)
        Me.Label7.TabIndex = 137
        Me.Label7.Text = "ایرانی"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(70, 67)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 19)
        Me.Label8.TabIndex = 141
        Me.Label8.Text = "جمع"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(70, 43)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 19)
        Me.Label9.TabIndex = 139
        Me.Label9.Text = "خارجی"
        '
        'kh
        '
        Me.kh.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kh.Location = New System.Drawing.Point(9, 42)
        Me.kh.Margin = New System.Windows.Forms.Padding(2)
        Me.kh.Name = "kh"
        Me.kh.Size = New System.Drawing.Size(57, 20)
        Me.kh.TabIndex = 138
        Me.kh.Text = "0"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.sumf)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.fot)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.dt)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.zo)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.ez)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.op)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.icu)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.ccu)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.pt)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.pd)
        Me.GroupBox3.Controls.Add(Me.ps)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.pb)
        Me.GroupBox3.Location = New System.Drawing.Point(234, 106)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(406, 210)
        Me.GroupBox3.TabIndex = 144
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "نتایج مراجعات"
        '
        'sumf
        '
        Me.sumf.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sumf.Location = New System.Drawing.Point(24, 92)
        Me.sumf.Margin = New System.Windows.Forms.Padding(2)
        Me.sumf.Name = "sumf"
        Me.sumf.ReadOnly = True
        Me.sumf.Size = New System.Drawing.Size(57, 20)
        Me.sumf.TabIndex = 158
        Me.sumf.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label24.Location = New System.Drawing.Point(85, 93)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 19)
        Me.Label24.TabIndex = 159
        Me.Label24.Text = "جمع"
        '
        'fot
        '
        Me.fot.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.fot.Location = New System.Drawing.Point(24, 65)
        Me.fot.Margin = New System.Windows.Forms.Padding(2)
        Me.fot.Name = "fot"
        Me.fot.Size = New System.Drawing.Size(57, 20)
        Me.fot.TabIndex = 156
        Me.fot.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label23.Location = New System.Drawing.Point(85, 66)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(27, 19)
        Me.Label23.TabIndex = 157
        Me.Label23.Text = "فوت"
        '
        'dt
        '
        Me.dt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dt.Location = New System.Drawing.Point(24, 41)
        Me.dt.Margin = New System.Windows.Forms.Padding(2)
        Me.dt.Name = "dt"
        Me.dt.Size = New System.Drawing.Size(57, 20)
        Me.dt.TabIndex = 154
        Me.dt.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label22.Location = New System.Drawing.Point(85, 42)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 19)
        Me.Label22.TabIndex = 155
        Me.Label22.Text = "درمان و ترخیص"
        '
        'zo
        '
        Me.zo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.zo.Location = New System.Drawing.Point(24, 17)
        Me.zo.Margin = New System.Windows.Forms.Padding(2)
        Me.zo.Name = "zo"
        Me.zo.Size = New System.Drawing.Size(57, 20)
        Me.zo.TabIndex = 152
        Me.zo.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label21.Location = New System.Drawing.Point(85, 18)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 19)
        Me.Label21.TabIndex = 153
        Me.Label21.Text = "اعزام به مراکز درمانی استان"
        '
        'ez
        '
        Me.ez.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ez.Location = New System.Drawing.Point(208, 183)
        Me.ez.Margin = New System.Windows.Forms.Padding(2)
        Me.ez.Name = "ez"
        Me.ez.Size = New System.Drawing.Size(57, 20)
        Me.ez.TabIndex = 150
        Me.ez.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label20.Location = New System.Drawing.Point(269, 184)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(101, 19)
        Me.Label20.TabIndex = 151
        Me.Label20.Text = "اعزام به خارج از استان"
        '
        'op
        '
        Me.op.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.op.Location = New System.Drawing.Point(208, 161)
        Me.op.Margin = New System.Windows.Forms.Padding(2)
        Me.op.Name = "op"
        Me.op.Size = New System.Drawing.Size(57, 20)
        Me.op.TabIndex = 148
        Me.op.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label19.Location = New System.Drawing.Point(269, 162)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(63, 19)
        Me.Label19.TabIndex = 149
        Me.Label19.Text = "اعمال جراحی"
        '
        'icu
        '
        Me.icu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.icu.Location = New System.Drawing.Point(208, 137)
        Me.icu.Margin = New System.Windows.Forms.Padding(2)
        Me.icu.Name = "icu"
        Me.icu.Size = New System.Drawing.Size(57, 20)
        Me.icu.TabIndex = 146
        Me.icu.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label18.Location = New System.Drawing.Point(269, 138)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 19)
        Me.Label18.TabIndex = 147
        Me.Label18.Text = "ICU"
        '
        'ccu
        '
        Me.ccu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ccu.Location = New System.Drawing.Point(208, 113)
        Me.ccu.Margin = New System.Windows.Forms.Padding(2)
        Me.ccu.Name = "ccu"
        Me.ccu.Size = New System.Drawing.Size(57, 20)
        Me.ccu.TabIndex = 144
        Me.ccu.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label17.Location = New System.Drawing.Point(269, 114)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 19)
        Me.Label17.TabIndex = 145
        Me.Label17.Text = "CCU"
        '
        'pt
        '
        Me.pt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pt.Location = New System.Drawing.Point(208, 91)
        Me.pt.Margin = New System.Windows.Forms.Padding(2)
        Me.pt.Name = "pt"
        Me.pt.Size = New System.Drawing.Size(57, 20)
        Me.pt.TabIndex = 142
        Me.pt.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label16.Location = New System.Drawing.Point(269, 92)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(111, 19)
        Me.Label16.TabIndex = 143
        Me.Label16.Text = "بستری در بخش تخصصی"
        '
        'pd
        '
        Me.pd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pd.Location = New System.Drawing.Point(208, 19)
        Me.pd.Margin = New System.Windows.Forms.Padding(2)
        Me.pd.Name = "pd"
        Me.pd.Size = New System.Drawing.Size(57, 20)
        Me.pd.TabIndex = 136
        Me.pd.Text = "0"
        '
        'ps
        '
        Me.ps.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ps.Location = New System.Drawing.Point(208, 67)
        Me.ps.Margin = New System.Windows.Forms.Padding(2)
        Me.ps.Name = "ps"
        Me.ps.Size = New System.Drawing.Size(57, 20)
        Me.ps.TabIndex = 140
        Me.ps.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label13.Location = New System.Drawing.Point(269, 20)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 19)
        Me.Label13.TabIndex = 137
        Me.Label13.Text = "پذیرش درمانگاه"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label14.Location = New System.Drawing.Point(269, 68)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 19)
        Me.Label14.TabIndex = 141
        Me.Label14.Text = "درمان سرپایی و ترخیص"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label15.Location = New System.Drawing.Point(269, 44)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(121, 19)
        Me.Label15.TabIndex = 139
        Me.Label15.Text = "بستری و تحت نظر اورژانس"
        '
        'pb
        '
        Me.pb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pb.Location = New System.Drawing.Point(208, 43)
        Me.pb.Margin = New System.Windows.Forms.Padding(2)
        Me.pb.Name = "pb"
        Me.pb.Size = New System.Drawing.Size(57, 20)
        Me.pb.TabIndex = 138
        Me.pb.Text = "0"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.sume)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.sy)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.tnfs)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.zz)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.tr)
        Me.GroupBox4.Controls.Add(Me.h)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.mf)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 106)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(207, 210)
        Me.GroupBox4.TabIndex = 145
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "علت مراجعه"
        '
        'sume
        '
        Me.sume.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sume.Location = New System.Drawing.Point(8, 168)
        Me.sume.Margin = New System.Windows.Forms.Padding(2)
        Me.sume.Name = "sume"
        Me.sume.ReadOnly = True
        Me.sume.Size = New System.Drawing.Size(57, 20)
        Me.sume.TabIndex = 158
        Me.sume.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label25.Location = New System.Drawing.Point(69, 169)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 19)
        Me.Label25.TabIndex = 159
        Me.Label25.Text = "جمع"
        '
        'sy
        '
        Me.sy.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sy.Location = New System.Drawing.Point(8, 136)
        Me.sy.Margin = New System.Windows.Forms.Padding(2)
        Me.sy.Name = "sy"
        Me.sy.Size = New System.Drawing.Size(57, 20)
        Me.sy.TabIndex = 146
        Me.sy.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label31.Location = New System.Drawing.Point(69, 137)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(51, 19)
        Me.Label31.TabIndex = 147
        Me.Label31.Text = "سایر موارد"
        '
        'tnfs
        '
        Me.tnfs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tnfs.Location = New System.Drawing.Point(8, 112)
        Me.tnfs.Margin = New System.Windows.Forms.Padding(2)
        Me.tnfs.Name = "tnfs"
        Me.tnfs.Size = New System.Drawing.Size(57, 20)
        Me.tnfs.TabIndex = 144
        Me.tnfs.Text = "0"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label32.Location = New System.Drawing.Point(69, 113)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 19)
        Me.Label32.TabIndex = 145
        Me.Label32.Text = "تنفسی"
        '
        'zz
        '
        Me.zz.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.zz.Location = New System.Drawing.Point(8, 90)
        Me.zz.Margin = New System.Windows.Forms.Padding(2)
        Me.zz.Name = "zz"
        Me.zz.Size = New System.Drawing.Size(57, 20)
        Me.zz.TabIndex = 142
        Me.zz.Text = "0"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label33.Location = New System.Drawing.Point(69, 91)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(62, 19)
        Me.Label33.TabIndex = 143
        Me.Label33.Text = "زنان و زایمان"
        '
        'tr
        '
        Me.tr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tr.Location = New System.Drawing.Point(8, 18)
        Me.tr.Margin = New System.Windows.Forms.Padding(2)
        Me.tr.Name = "tr"
        Me.tr.Size = New System.Drawing.Size(57, 20)
        Me.tr.TabIndex = 136
        Me.tr.Text = "0"
        '
        'h
        '
        Me.h.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.h.Location = New System.Drawing.Point(8, 66)
        Me.h.Margin = New System.Windows.Forms.Padding(2)
        Me.h.Name = "h"
        Me.h.Size = New System.Drawing.Size(57, 20)
        Me.h.TabIndex = 140
        Me.h.Text = "0"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label34.Location = New System.Drawing.Point(69, 19)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(39, 19)
        Me.Label34.TabIndex = 137
        Me.Label34.Text = "ترافیک"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label35.Location = New System.Drawing.Point(69, 67)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 19)
        Me.Label35.TabIndex = 141
        Me.Label35.Text = "قلبی"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label36.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label36.Location = New System.Drawing.Point(69, 43)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(78, 19)
        Me.Label36.TabIndex = 139
        Me.Label36.Text = "مسمومیت غذایی"
        '
        'mf
        '
        Me.mf.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.mf.Location = New System.Drawing.Point(8, 42)
        Me.mf.Margin = New System.Windows.Forms.Padding(2)
        Me.mf.Name = "mf"
        Me.mf.Size = New System.Drawing.Size(57, 20)
        Me.mf.TabIndex = 138
        Me.mf.Text = "0"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HnDataGridViewTextBoxColumn1, Me.YDataGridViewTextBoxColumn, Me.MDataGridViewTextBoxColumn, Me.DDataGridViewTextBoxColumn, Me.MenDataGridViewTextBoxColumn, Me.WomenDataGridViewTextBoxColumn, Me.SumsDataGridViewTextBoxColumn, Me.IrDataGridViewTextBoxColumn, Me.KhDataGridViewTextBoxColumn, Me.SumnDataGridViewTextBoxColumn, Me.PdDataGridViewTextBoxColumn, Me.PbDataGridViewTextBoxColumn, Me.PsDataGridViewTextBoxColumn, Me.PtDataGridViewTextBoxColumn, Me.CcuDataGridViewTextBoxColumn, Me.IcuDataGridViewTextBoxColumn, Me.OpDataGridViewTextBoxColumn, Me.EzDataGridViewTextBoxColumn, Me.ZoDataGridViewTextBoxColumn, Me.DtDataGridViewTextBoxColumn, Me.FotDataGridViewTextBoxColumn, Me.SumfDataGridViewTextBoxColumn, Me.TrDataGridViewTextBoxColumn, Me.MfDataGridViewTextBoxColumn, Me.HDataGridViewTextBoxColumn, Me.ZzDataGridViewTextBoxColumn, Me.TnfsDataGridViewTextBoxColumn, Me.SyDataGridViewTextBoxColumn, Me.SumeDataGridViewTextBoxColumn, Me.RegtimDataGridViewTextBoxColumn, Me.UsrDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.ArbaeenBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridView2.Location = New System.Drawing.Point(0, 322)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(774, 10)
        Me.DataGridView2.TabIndex = 147
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Lime
        Me.Button1.Location = New System.Drawing.Point(6, 180)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 160
        Me.Button1.Text = "ثبت"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'HnDataGridViewTextBoxColumn1
        '
        Me.HnDataGridViewTextBoxColumn1.DataPropertyName = "hn"
        Me.HnDataGridViewTextBoxColumn1.HeaderText = "hn"
        Me.HnDataGridViewTextBoxColumn1.Name = "HnDataGridViewTextBoxColumn1"
        '
        'YDataGridViewTextBoxColumn
        '
        Me.YDataGridViewTextBoxColumn.DataPropertyName = "y"
        Me.YDataGridViewTextBoxColumn.HeaderText = "y"
        Me.YDataGridViewTextBoxColumn.Name = "YDataGridViewTextBoxColumn"
        '
        'MDataGridViewTextBoxColumn
        '
        Me.MDataGridViewTextBoxColumn.DataPropertyName = "m"
        Me.MDataGridViewTextBoxColumn.HeaderText = "m"
        Me.MDataGridViewTextBoxColumn.Name = "MDataGridViewTextBoxColumn"
        '
        'DDataGridViewTextBoxColumn
        '
        Me.DDataGridViewTextBoxColumn.DataPropertyName = "d"
        Me.DDataGridViewTextBoxColumn.HeaderText = "d"
        Me.DDataGridViewTextBoxColumn.Name = "DDataGridViewTextBoxColumn"
        '
        'MenDataGridViewTextBoxColumn
        '
        Me.MenDataGridViewTextBoxColumn.DataPropertyName = "men"
        Me.MenDataGridViewTextBoxColumn.HeaderText = "men"
        Me.MenDataGridViewTextBoxColumn.Name = "MenDataGridViewTextBoxColumn"
        '
        'WomenDataGridViewTextBoxColumn
        '
        Me.WomenDataGridViewTextBoxColumn.DataPropertyName = "women"
        Me.WomenDataGridViewTextBoxColumn.HeaderText = "women"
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
        Me.IrDataGridViewTextBoxColumn.HeaderText = "ir"
        Me.IrDataGridViewTextBoxColumn.Name = "IrDataGridViewTextBoxColumn"
        '
        'KhDataGridViewTextBoxColumn
        '
        Me.KhDataGridViewTextBoxColumn.DataPropertyName = "kh"
        Me.KhDataGridViewTextBoxColumn.HeaderText = "kh"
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
        'ArbaeenTableAdapter
        '
        Me.ArbaeenTableAdapter.ClearBeforeFill = True
        '
        'y
        '
        Me.y.Location = New System.Drawing.Point(212, 71)
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(59, 20)
        Me.y.TabIndex = 148
        Me.y.Text = "1397"
        '
        'addarbaeendata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(774, 332)
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.d)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.m)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.hn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "addarbaeendata"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "ثبت آمار اربعین"
        CType(Me.PartBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HospitalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArbaeenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents hn As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet1 As parastari.DataSet1
    Friend WithEvents HospitalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HospitalTableAdapter As parastari.DataSet1TableAdapters.hospitalTableAdapter
    Friend WithEvents DataSet2 As parastari.DataSet2
    Friend WithEvents PartBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PartTableAdapter As parastari.DataSet2TableAdapters.partTableAdapter
    Friend WithEvents HnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents d As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents men As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents women As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sums As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ir As System.Windows.Forms.TextBox
    Friend WithEvents sumn As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents kh As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents pd As System.Windows.Forms.TextBox
    Friend WithEvents ps As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents pb As System.Windows.Forms.TextBox
    Friend WithEvents sumf As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents fot As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents dt As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents zo As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ez As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents op As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents icu As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ccu As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents pt As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents sume As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents sy As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents tnfs As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents zz As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents tr As System.Windows.Forms.TextBox
    Friend WithEvents h As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents mf As System.Windows.Forms.TextBox
    Friend WithEvents DataSet10 As parastari.DataSet10
    Friend WithEvents ArbaeenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArbaeenTableAdapter As parastari.DataSet10TableAdapters.arbaeenTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents HnDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents y As System.Windows.Forms.TextBox
End Class
