<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addmdata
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
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.PnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet2 = New parastari.DataSet2()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.HnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HospitalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New parastari.DataSet1()
        Me.HospitalTableAdapter = New parastari.DataSet1TableAdapters.hospitalTableAdapter()
        Me.hn = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pid = New System.Windows.Forms.TextBox()
        Me.PartTableAdapter = New parastari.DataSet2TableAdapters.partTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.YDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HpcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartdataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet3 = New parastari.DataSet3()
        Me.PartdataTableAdapter = New parastari.DataSet3TableAdapters.partdataTableAdapter()
        Me.tlaber = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.topr = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tsor = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tmoj = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tsayer = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.hpc = New System.Windows.Forms.TextBox()
        Me.pc = New System.Windows.Forms.TextBox()
        Me.zm = New System.Windows.Forms.TextBox()
        Me.gm = New System.Windows.Forms.TextBox()
        Me.tf = New System.Windows.Forms.TextBox()
        Me.tm = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.m = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.y = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HospitalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartdataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PnDataGridViewTextBoxColumn, Me.StatDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.PartBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(11, 0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(423, 153)
        Me.DataGridView2.TabIndex = 14
        '
        'PnDataGridViewTextBoxColumn
        '
        Me.PnDataGridViewTextBoxColumn.DataPropertyName = "pn"
        Me.PnDataGridViewTextBoxColumn.HeaderText = "نام بخش"
        Me.PnDataGridViewTextBoxColumn.Name = "PnDataGridViewTextBoxColumn"
        '
        'StatDataGridViewTextBoxColumn
        '
        Me.StatDataGridViewTextBoxColumn.DataPropertyName = "stat"
        Me.StatDataGridViewTextBoxColumn.HeaderText = "وضعیت"
        Me.StatDataGridViewTextBoxColumn.Name = "StatDataGridViewTextBoxColumn"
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
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HnDataGridViewTextBoxColumn, Me.TypDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.HospitalBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(434, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(322, 88)
        Me.DataGridView1.TabIndex = 13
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
        'HospitalTableAdapter
        '
        Me.HospitalTableAdapter.ClearBeforeFill = True
        '
        'hn
        '
        Me.hn.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HospitalBindingSource, "hn", True))
        Me.hn.Location = New System.Drawing.Point(554, 91)
        Me.hn.Name = "hn"
        Me.hn.ReadOnly = True
        Me.hn.Size = New System.Drawing.Size(100, 20)
        Me.hn.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("B Nazanin", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(659, 88)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 23)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "نام بیمارستان:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PartBindingSource, "pn", True))
        Me.TextBox1.Location = New System.Drawing.Point(554, 121)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("B Nazanin", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(659, 118)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 23)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "نام و کد بخش"
        '
        'pid
        '
        Me.pid.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PartBindingSource, "pid", True))
        Me.pid.Location = New System.Drawing.Point(496, 121)
        Me.pid.Name = "pid"
        Me.pid.ReadOnly = True
        Me.pid.Size = New System.Drawing.Size(52, 20)
        Me.pid.TabIndex = 19
        '
        'PartTableAdapter
        '
        Me.PartTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Lime
        Me.Button1.Location = New System.Drawing.Point(-1, 241)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "ثبت"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YDataGridViewTextBoxColumn, Me.MDataGridViewTextBoxColumn, Me.TfDataGridViewTextBoxColumn, Me.TmDataGridViewTextBoxColumn, Me.ZmDataGridViewTextBoxColumn, Me.GmDataGridViewTextBoxColumn, Me.PcDataGridViewTextBoxColumn, Me.HpcDataGridViewTextBoxColumn})
        Me.DataGridView3.DataSource = Me.PartdataBindingSource
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridView3.Location = New System.Drawing.Point(0, 270)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(765, 118)
        Me.DataGridView3.TabIndex = 67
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
        Me.PcDataGridViewTextBoxColumn.HeaderText = "تعداد پرستار درماه"
        Me.PcDataGridViewTextBoxColumn.Name = "PcDataGridViewTextBoxColumn"
        '
        'HpcDataGridViewTextBoxColumn
        '
        Me.HpcDataGridViewTextBoxColumn.DataPropertyName = "hpc"
        Me.HpcDataGridViewTextBoxColumn.HeaderText = "تعداد کمک پرستار درماه"
        Me.HpcDataGridViewTextBoxColumn.Name = "HpcDataGridViewTextBoxColumn"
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
        'tlaber
        '
        Me.tlaber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tlaber.Location = New System.Drawing.Point(79, 228)
        Me.tlaber.Margin = New System.Windows.Forms.Padding(2)
        Me.tlaber.Name = "tlaber"
        Me.tlaber.Size = New System.Drawing.Size(53, 20)
        Me.tlaber.TabIndex = 13
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label16.Location = New System.Drawing.Point(136, 229)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 19)
        Me.Label16.TabIndex = 139
        Me.Label16.Text = "تخت ستاره دار لیبر"
        '
        'topr
        '
        Me.topr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.topr.Location = New System.Drawing.Point(229, 230)
        Me.topr.Margin = New System.Windows.Forms.Padding(2)
        Me.topr.Name = "topr"
        Me.topr.Size = New System.Drawing.Size(53, 20)
        Me.topr.TabIndex = 12
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label15.Location = New System.Drawing.Point(286, 231)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(109, 19)
        Me.Label15.TabIndex = 138
        Me.Label15.Text = "تخت ستاره دار اتاق عمل"
        '
        'tsor
        '
        Me.tsor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tsor.Location = New System.Drawing.Point(399, 229)
        Me.tsor.Margin = New System.Windows.Forms.Padding(2)
        Me.tsor.Name = "tsor"
        Me.tsor.Size = New System.Drawing.Size(53, 20)
        Me.tsor.TabIndex = 11
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label14.Location = New System.Drawing.Point(456, 230)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(106, 19)
        Me.Label14.TabIndex = 137
        Me.Label14.Text = "تخت ستاره دار اورژانس"
        '
        'tmoj
        '
        Me.tmoj.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tmoj.Location = New System.Drawing.Point(274, 202)
        Me.tmoj.Margin = New System.Windows.Forms.Padding(2)
        Me.tmoj.Name = "tmoj"
        Me.tmoj.Size = New System.Drawing.Size(53, 20)
        Me.tmoj.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(331, 203)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 19)
        Me.Label4.TabIndex = 136
        Me.Label4.Text = "تخت موجود"
        '
        'tsayer
        '
        Me.tsayer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tsayer.Location = New System.Drawing.Point(394, 203)
        Me.tsayer.Margin = New System.Windows.Forms.Padding(2)
        Me.tsayer.Name = "tsayer"
        Me.tsayer.Size = New System.Drawing.Size(61, 20)
        Me.tsayer.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(459, 204)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 19)
        Me.Label3.TabIndex = 135
        Me.Label3.Text = "تخت سایر"
        '
        'hpc
        '
        Me.hpc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hpc.Location = New System.Drawing.Point(45, 169)
        Me.hpc.Margin = New System.Windows.Forms.Padding(2)
        Me.hpc.Name = "hpc"
        Me.hpc.Size = New System.Drawing.Size(76, 20)
        Me.hpc.TabIndex = 4
        '
        'pc
        '
        Me.pc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pc.Location = New System.Drawing.Point(229, 169)
        Me.pc.Margin = New System.Windows.Forms.Padding(2)
        Me.pc.Name = "pc"
        Me.pc.Size = New System.Drawing.Size(76, 20)
        Me.pc.TabIndex = 3
        '
        'zm
        '
        Me.zm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.zm.Location = New System.Drawing.Point(566, 229)
        Me.zm.Margin = New System.Windows.Forms.Padding(2)
        Me.zm.Name = "zm"
        Me.zm.Size = New System.Drawing.Size(76, 20)
        Me.zm.TabIndex = 10
        '
        'gm
        '
        Me.gm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.gm.Location = New System.Drawing.Point(513, 204)
        Me.gm.Margin = New System.Windows.Forms.Padding(2)
        Me.gm.Name = "gm"
        Me.gm.Size = New System.Drawing.Size(63, 20)
        Me.gm.TabIndex = 6
        '
        'tf
        '
        Me.tf.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tf.Location = New System.Drawing.Point(139, 201)
        Me.tf.Margin = New System.Windows.Forms.Padding(2)
        Me.tf.Name = "tf"
        Me.tf.Size = New System.Drawing.Size(76, 20)
        Me.tf.TabIndex = 9
        '
        'tm
        '
        Me.tm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tm.Location = New System.Drawing.Point(641, 203)
        Me.tm.Margin = New System.Windows.Forms.Padding(2)
        Me.tm.Name = "tm"
        Me.tm.Size = New System.Drawing.Size(57, 20)
        Me.tm.TabIndex = 5
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label13.Location = New System.Drawing.Point(125, 168)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 19)
        Me.Label13.TabIndex = 134
        Me.Label13.Text = "تعداد کمک پرستار"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(314, 169)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 19)
        Me.Label9.TabIndex = 133
        Me.Label9.Text = "تعداد پرستارشیفت ماه"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(645, 230)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 19)
        Me.Label8.TabIndex = 132
        Me.Label8.Text = "ضریب اشغال ماهیانه تخت"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(580, 205)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 19)
        Me.Label7.TabIndex = 131
        Me.Label7.Text = "گردش تخت"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(219, 203)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 19)
        Me.Label6.TabIndex = 130
        Me.Label6.Text = "تخت فعال"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("B Nazanin", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(702, 204)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 19)
        Me.Label5.TabIndex = 129
        Me.Label5.Text = "تخت مصوب"
        '
        'm
        '
        Me.m.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.m.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m.Font = New System.Drawing.Font("B Nazanin", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.m.FormattingEnabled = True
        Me.m.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.m.Location = New System.Drawing.Point(455, 158)
        Me.m.Margin = New System.Windows.Forms.Padding(2)
        Me.m.Name = "m"
        Me.m.Size = New System.Drawing.Size(50, 31)
        Me.m.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("B Nazanin", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.Location = New System.Drawing.Point(513, 161)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 28)
        Me.Label12.TabIndex = 128
        Me.Label12.Text = "ماه"
        '
        'y
        '
        Me.y.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.y.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.y.Font = New System.Drawing.Font("B Nazanin", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.y.FormattingEnabled = True
        Me.y.Items.AddRange(New Object() {"1397", "1398", "1399", "1400", "1401", "1402", "1403", "1404", "1405"})
        Me.y.Location = New System.Drawing.Point(554, 158)
        Me.y.Margin = New System.Windows.Forms.Padding(2)
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(72, 31)
        Me.y.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("B Nazanin", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.Location = New System.Drawing.Point(630, 161)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 28)
        Me.Label11.TabIndex = 127
        Me.Label11.Text = "سال"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("B Nazanin", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(681, 161)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 28)
        Me.Label10.TabIndex = 126
        Me.Label10.Text = "تاریخ:"
        '
        'addmdata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(765, 388)
        Me.Controls.Add(Me.tlaber)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.topr)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.tsor)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.tmoj)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tsayer)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.hpc)
        Me.Controls.Add(Me.pc)
        Me.Controls.Add(Me.zm)
        Me.Controls.Add(Me.gm)
        Me.Controls.Add(Me.tf)
        Me.Controls.Add(Me.tm)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.m)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.pid)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.hn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "addmdata"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ثبت اطلاعات ماهانه"
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HospitalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartdataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet1 As parastari.DataSet1
    Friend WithEvents HospitalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HospitalTableAdapter As parastari.DataSet1TableAdapters.hospitalTableAdapter
    Friend WithEvents DataSet2 As parastari.DataSet2
    Friend WithEvents PartBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PartTableAdapter As parastari.DataSet2TableAdapters.partTableAdapter
    Friend WithEvents PnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hn As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pid As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet3 As parastari.DataSet3
    Friend WithEvents PartdataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PartdataTableAdapter As parastari.DataSet3TableAdapters.partdataTableAdapter
    Friend WithEvents YDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TfDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HpcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tlaber As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents topr As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tsor As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tmoj As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tsayer As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents hpc As System.Windows.Forms.TextBox
    Friend WithEvents pc As System.Windows.Forms.TextBox
    Friend WithEvents zm As System.Windows.Forms.TextBox
    Friend WithEvents gm As System.Windows.Forms.TextBox
    Friend WithEvents tf As System.Windows.Forms.TextBox
    Friend WithEvents tm As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents m As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents y As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
