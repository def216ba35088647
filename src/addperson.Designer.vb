<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addperson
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
        Me.PartTableAdapter = New parastari.DataSet2TableAdapters.partTableAdapter()
        Me.pid = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.hn = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.jm = New System.Windows.Forms.TextBox()
        Me.de = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.md = New System.Windows.Forms.ComboBox()
        Me.TtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet6 = New parastari.DataSet6()
        Me.post = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.se = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.resh = New System.Windows.Forms.ComboBox()
        Me.ReshBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet4 = New parastari.DataSet4()
        Me.ag = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ad = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.pcod = New System.Windows.Forms.TextBox()
        Me.et = New System.Windows.Forms.ComboBox()
        Me.EsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet7 = New parastari.DataSet7()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.mob = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.phon = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.nid = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ta = New System.Windows.Forms.ComboBox()
        Me.tt = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sh = New System.Windows.Forms.TextBox()
        Me.fn = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ln = New System.Windows.Forms.TextBox()
        Me.n = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ReshTableAdapter = New parastari.DataSet4TableAdapters.reshTableAdapter()
        Me.DataSet5 = New parastari.DataSet5()
        Me.MadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MadTableAdapter = New parastari.DataSet5TableAdapters.madTableAdapter()
        Me.TtTableAdapter = New parastari.DataSet6TableAdapters.ttTableAdapter()
        Me.EsTableAdapter = New parastari.DataSet7TableAdapters.esTableAdapter()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.NidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MobDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReshDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PcodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JreshDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndwDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PersonBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet8 = New parastari.DataSet8()
        Me.PersonTableAdapter = New parastari.DataSet8TableAdapters.personTableAdapter()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.hhn = New System.Windows.Forms.ComboBox()
        Me.HospitalBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReshBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HospitalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReshBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HospitalBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReshBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.DataGridView2.Location = New System.Drawing.Point(2, 3)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(423, 153)
        Me.DataGridView2.TabIndex = 16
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
        Me.DataGridView1.Location = New System.Drawing.Point(425, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(322, 88)
        Me.DataGridView1.TabIndex = 15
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
        'PartTableAdapter
        '
        Me.PartTableAdapter.ClearBeforeFill = True
        '
        'pid
        '
        Me.pid.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PartBindingSource, "pid", True))
        Me.pid.Location = New System.Drawing.Point(485, 136)
        Me.pid.Name = "pid"
        Me.pid.ReadOnly = True
        Me.pid.Size = New System.Drawing.Size(52, 20)
        Me.pid.TabIndex = 24
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PartBindingSource, "pn", True))
        Me.TextBox1.Location = New System.Drawing.Point(543, 136)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 22
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("B Nazanin", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(648, 133)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 23)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "نام و کد بخش"
        '
        'hn
        '
        Me.hn.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HospitalBindingSource, "hn", True))
        Me.hn.Location = New System.Drawing.Point(543, 106)
        Me.hn.Name = "hn"
        Me.hn.ReadOnly = True
        Me.hn.Size = New System.Drawing.Size(100, 20)
        Me.hn.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("B Nazanin", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(648, 103)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 23)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "نام بیمارستان:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.hhn)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.jm)
        Me.GroupBox2.Controls.Add(Me.de)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.md)
        Me.GroupBox2.Controls.Add(Me.post)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.se)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.resh)
        Me.GroupBox2.Controls.Add(Me.ag)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.ad)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.pcod)
        Me.GroupBox2.Controls.Add(Me.et)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.mob)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.ComboBox6)
        Me.GroupBox2.Controls.Add(Me.phon)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.nid)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.ta)
        Me.GroupBox2.Controls.Add(Me.tt)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.sh)
        Me.GroupBox2.Controls.Add(Me.fn)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.ln)
        Me.GroupBox2.Controls.Add(Me.n)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Font = New System.Drawing.Font("B Nazanin", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(2, 194)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox2.Size = New System.Drawing.Size(757, 330)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ثبت مورد جدید"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Lime
        Me.Button1.Location = New System.Drawing.Point(33, 260)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 30)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "ثبت مشخصات"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'jm
        '
        Me.jm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.jm.Location = New System.Drawing.Point(9, 130)
        Me.jm.Margin = New System.Windows.Forms.Padding(2)
        Me.jm.Name = "jm"
        Me.jm.Size = New System.Drawing.Size(162, 27)
        Me.jm.TabIndex = 19
        '
        'de
        '
        Me.de.Location = New System.Drawing.Point(9, 30)
        Me.de.Margin = New System.Windows.Forms.Padding(2)
        Me.de.Name = "de"
        Me.de.Size = New System.Drawing.Size(167, 27)
        Me.de.TabIndex = 16
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(178, 132)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(74, 21)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = "سابقه کار به ماه"
        '
        'md
        '
        Me.md.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.md.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TtBindingSource, "ttyp", True))
        Me.md.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.md.FormattingEnabled = True
        Me.md.Items.AddRange(New Object() {"محل پست سازمانی", "مامور به خدمت از مرکز دیگر"})
        Me.md.Location = New System.Drawing.Point(9, 161)
        Me.md.Margin = New System.Windows.Forms.Padding(2)
        Me.md.Name = "md"
        Me.md.Size = New System.Drawing.Size(128, 28)
        Me.md.TabIndex = 20
        '
        'TtBindingSource
        '
        Me.TtBindingSource.DataMember = "tt"
        Me.TtBindingSource.DataSource = Me.DataSet6
        '
        'DataSet6
        '
        Me.DataSet6.DataSetName = "DataSet6"
        Me.DataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'post
        '
        Me.post.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.post.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.post.FormattingEnabled = True
        Me.post.Items.AddRange(New Object() {"تکنسین", "کارشناس", "کارشناس مسئول", "سوپروایزر", "سرپرستار", "مسئول بخش", "بهیار", "کمک بهیار", "سوپروایزر آموزش"})
        Me.post.Location = New System.Drawing.Point(9, 98)
        Me.post.Margin = New System.Windows.Forms.Padding(2)
        Me.post.Name = "post"
        Me.post.Size = New System.Drawing.Size(162, 28)
        Me.post.TabIndex = 18
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(175, 98)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(67, 21)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "پست سازمانی"
        '
        'se
        '
        Me.se.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.se.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.se.FormattingEnabled = True
        Me.se.Items.AddRange(New Object() {"مرد", "زن"})
        Me.se.Location = New System.Drawing.Point(262, 263)
        Me.se.Margin = New System.Windows.Forms.Padding(2)
        Me.se.Name = "se"
        Me.se.Size = New System.Drawing.Size(130, 28)
        Me.se.TabIndex = 15
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(393, 266)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(34, 21)
        Me.Label29.TabIndex = 44
        Me.Label29.Text = "جنس"
        '
        'resh
        '
        Me.resh.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.resh.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReshBindingSource, "rsh", True))
        Me.resh.DataSource = Me.ReshBindingSource
        Me.resh.DisplayMember = "rsh"
        Me.resh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.resh.FormattingEnabled = True
        Me.resh.Location = New System.Drawing.Point(9, 66)
        Me.resh.Margin = New System.Windows.Forms.Padding(2)
        Me.resh.Name = "resh"
        Me.resh.Size = New System.Drawing.Size(167, 28)
        Me.resh.TabIndex = 17
        Me.resh.ValueMember = "rsh"
        '
        'ReshBindingSource
        '
        Me.ReshBindingSource.DataMember = "resh"
        Me.ReshBindingSource.DataSource = Me.DataSet4
        '
        'DataSet4
        '
        Me.DataSet4.DataSetName = "DataSet4"
        Me.DataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ag
        '
        Me.ag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ag.Location = New System.Drawing.Point(483, 260)
        Me.ag.Margin = New System.Windows.Forms.Padding(2)
        Me.ag.Name = "ag"
        Me.ag.Size = New System.Drawing.Size(158, 27)
        Me.ag.TabIndex = 7
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(189, 66)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(58, 21)
        Me.Label32.TabIndex = 12
        Me.Label32.Text = "رسته شغلی"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(645, 263)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(26, 21)
        Me.Label23.TabIndex = 42
        Me.Label23.Text = "سن"
        '
        'ad
        '
        Me.ad.Location = New System.Drawing.Point(262, 295)
        Me.ad.Margin = New System.Windows.Forms.Padding(2)
        Me.ad.MaxLength = 50
        Me.ad.Name = "ad"
        Me.ad.Size = New System.Drawing.Size(395, 27)
        Me.ad.TabIndex = 8
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(661, 298)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 21)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "آدرس:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(183, 30)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(70, 21)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "تاریخ استخدام"
        '
        'pcod
        '
        Me.pcod.Location = New System.Drawing.Point(262, 228)
        Me.pcod.Margin = New System.Windows.Forms.Padding(2)
        Me.pcod.Name = "pcod"
        Me.pcod.Size = New System.Drawing.Size(130, 27)
        Me.pcod.TabIndex = 14
        '
        'et
        '
        Me.et.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.et.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EsBindingSource, "etyp", True))
        Me.et.DataSource = Me.EsBindingSource
        Me.et.DisplayMember = "etyp"
        Me.et.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.et.FormattingEnabled = True
        Me.et.Location = New System.Drawing.Point(262, 192)
        Me.et.Margin = New System.Windows.Forms.Padding(2)
        Me.et.Name = "et"
        Me.et.Size = New System.Drawing.Size(128, 28)
        Me.et.TabIndex = 13
        Me.et.ValueMember = "etyp"
        '
        'EsBindingSource
        '
        Me.EsBindingSource.DataMember = "es"
        Me.EsBindingSource.DataSource = Me.DataSet7
        '
        'DataSet7
        '
        Me.DataSet7.DataSetName = "DataSet7"
        Me.DataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(397, 197)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(62, 21)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "نوع استخدام"
        '
        'mob
        '
        Me.mob.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.mob.Location = New System.Drawing.Point(262, 26)
        Me.mob.Margin = New System.Windows.Forms.Padding(2)
        Me.mob.Name = "mob"
        Me.mob.Size = New System.Drawing.Size(130, 27)
        Me.mob.TabIndex = 9
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(393, 231)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 21)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "کدپستی:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(396, 30)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 21)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "شماره همراه:"
        '
        'ComboBox6
        '
        Me.ComboBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBox6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReshBindingSource1, "rsh", True))
        Me.ComboBox6.DataSource = Me.ReshBindingSource1
        Me.ComboBox6.DisplayMember = "rsh"
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.ItemHeight = 20
        Me.ComboBox6.Location = New System.Drawing.Point(483, 227)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(159, 28)
        Me.ComboBox6.TabIndex = 6
        Me.ComboBox6.ValueMember = "rsh"
        '
        'phon
        '
        Me.phon.Location = New System.Drawing.Point(261, 152)
        Me.phon.Margin = New System.Windows.Forms.Padding(2)
        Me.phon.Name = "phon"
        Me.phon.Size = New System.Drawing.Size(143, 27)
        Me.phon.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(402, 155)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 21)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "شماره ثابت:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(641, 230)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(109, 21)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "مدرک و رشته تحصیلی:"
        '
        'nid
        '
        Me.nid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.nid.Location = New System.Drawing.Point(483, 26)
        Me.nid.Margin = New System.Windows.Forms.Padding(2)
        Me.nid.MaxLength = 10
        Me.nid.Name = "nid"
        Me.nid.Size = New System.Drawing.Size(157, 27)
        Me.nid.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(139, 164)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(98, 21)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "وضعیت محل اشتغال"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(648, 29)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 21)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "کدملی:"
        '
        'ta
        '
        Me.ta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ta.FormattingEnabled = True
        Me.ta.Items.AddRange(New Object() {"متاهل", "مجرد"})
        Me.ta.Location = New System.Drawing.Point(262, 112)
        Me.ta.Margin = New System.Windows.Forms.Padding(2)
        Me.ta.Name = "ta"
        Me.ta.Size = New System.Drawing.Size(130, 28)
        Me.ta.TabIndex = 11
        '
        'tt
        '
        Me.tt.Location = New System.Drawing.Point(483, 190)
        Me.tt.Margin = New System.Windows.Forms.Padding(2)
        Me.tt.Name = "tt"
        Me.tt.Size = New System.Drawing.Size(157, 27)
        Me.tt.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(391, 119)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 21)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "وضعیت تاهل:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(644, 192)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 21)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "تاریخ تولد:"
        '
        'sh
        '
        Me.sh.Location = New System.Drawing.Point(262, 68)
        Me.sh.Margin = New System.Windows.Forms.Padding(2)
        Me.sh.Name = "sh"
        Me.sh.Size = New System.Drawing.Size(130, 27)
        Me.sh.TabIndex = 10
        '
        'fn
        '
        Me.fn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.fn.Location = New System.Drawing.Point(483, 146)
        Me.fn.Margin = New System.Windows.Forms.Padding(2)
        Me.fn.Name = "fn"
        Me.fn.Size = New System.Drawing.Size(157, 27)
        Me.fn.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(393, 69)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 21)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "شماره شناسنامه:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(644, 152)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 21)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "نام پدر:"
        '
        'ln
        '
        Me.ln.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ln.Location = New System.Drawing.Point(483, 109)
        Me.ln.Margin = New System.Windows.Forms.Padding(2)
        Me.ln.Name = "ln"
        Me.ln.Size = New System.Drawing.Size(158, 27)
        Me.ln.TabIndex = 3
        '
        'n
        '
        Me.n.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.n.Location = New System.Drawing.Point(483, 66)
        Me.n.Margin = New System.Windows.Forms.Padding(2)
        Me.n.Name = "n"
        Me.n.Size = New System.Drawing.Size(157, 27)
        Me.n.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(644, 112)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 21)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "نام خانوادگی:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(648, 72)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 21)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "نام:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("B Titr", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(473, 159)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(253, 33)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "موارد قرمز رنگ حتما باید وارد شود"
        '
        'ReshTableAdapter
        '
        Me.ReshTableAdapter.ClearBeforeFill = True
        '
        'DataSet5
        '
        Me.DataSet5.DataSetName = "DataSet5"
        Me.DataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MadBindingSource
        '
        Me.MadBindingSource.DataMember = "mad"
        Me.MadBindingSource.DataSource = Me.DataSet5
        '
        'MadTableAdapter
        '
        Me.MadTableAdapter.ClearBeforeFill = True
        '
        'TtTableAdapter
        '
        Me.TtTableAdapter.ClearBeforeFill = True
        '
        'EsTableAdapter
        '
        Me.EsTableAdapter.ClearBeforeFill = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NidDataGridViewTextBoxColumn, Me.NDataGridViewTextBoxColumn, Me.LnDataGridViewTextBoxColumn, Me.MobDataGridViewTextBoxColumn, Me.FnDataGridViewTextBoxColumn, Me.TtDataGridViewTextBoxColumn, Me.ShDataGridViewTextBoxColumn, Me.MdDataGridViewTextBoxColumn, Me.ReshDataGridViewTextBoxColumn, Me.TaDataGridViewTextBoxColumn, Me.PhonDataGridViewTextBoxColumn, Me.PcodDataGridViewTextBoxColumn, Me.AdDataGridViewTextBoxColumn, Me.AgDataGridViewTextBoxColumn, Me.SeDataGridViewTextBoxColumn, Me.EtDataGridViewTextBoxColumn, Me.DeDataGridViewTextBoxColumn, Me.JmDataGridViewTextBoxColumn, Me.PosDataGridViewTextBoxColumn, Me.JreshDataGridViewTextBoxColumn, Me.PidDataGridViewTextBoxColumn, Me.StatDataGridViewTextBoxColumn1, Me.EndwDataGridViewTextBoxColumn})
        Me.DataGridView3.DataSource = Me.PersonBindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(2, 529)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(757, 117)
        Me.DataGridView3.TabIndex = 28
        Me.DataGridView3.Visible = False
        '
        'NidDataGridViewTextBoxColumn
        '
        Me.NidDataGridViewTextBoxColumn.DataPropertyName = "nid"
        Me.NidDataGridViewTextBoxColumn.HeaderText = "nid"
        Me.NidDataGridViewTextBoxColumn.Name = "NidDataGridViewTextBoxColumn"
        '
        'NDataGridViewTextBoxColumn
        '
        Me.NDataGridViewTextBoxColumn.DataPropertyName = "n"
        Me.NDataGridViewTextBoxColumn.HeaderText = "n"
        Me.NDataGridViewTextBoxColumn.Name = "NDataGridViewTextBoxColumn"
        '
        'LnDataGridViewTextBoxColumn
        '
        Me.LnDataGridViewTextBoxColumn.DataPropertyName = "ln"
        Me.LnDataGridViewTextBoxColumn.HeaderText = "ln"
        Me.LnDataGridViewTextBoxColumn.Name = "LnDataGridViewTextBoxColumn"
        '
        'MobDataGridViewTextBoxColumn
        '
        Me.MobDataGridViewTextBoxColumn.DataPropertyName = "mob"
        Me.MobDataGridViewTextBoxColumn.HeaderText = "mob"
        Me.MobDataGridViewTextBoxColumn.Name = "MobDataGridViewTextBoxColumn"
        '
        'FnDataGridViewTextBoxColumn
        '
        Me.FnDataGridViewTextBoxColumn.DataPropertyName = "fn"
        Me.FnDataGridViewTextBoxColumn.HeaderText = "fn"
        Me.FnDataGridViewTextBoxColumn.Name = "FnDataGridViewTextBoxColumn"
        '
        'TtDataGridViewTextBoxColumn
        '
        Me.TtDataGridViewTextBoxColumn.DataPropertyName = "tt"
        Me.TtDataGridViewTextBoxColumn.HeaderText = "tt"
        Me.TtDataGridViewTextBoxColumn.Name = "TtDataGridViewTextBoxColumn"
        '
        'ShDataGridViewTextBoxColumn
        '
        Me.ShDataGridViewTextBoxColumn.DataPropertyName = "sh"
        Me.ShDataGridViewTextBoxColumn.HeaderText = "sh"
        Me.ShDataGridViewTextBoxColumn.Name = "ShDataGridViewTextBoxColumn"
        '
        'MdDataGridViewTextBoxColumn
        '
        Me.MdDataGridViewTextBoxColumn.DataPropertyName = "md"
        Me.MdDataGridViewTextBoxColumn.HeaderText = "md"
        Me.MdDataGridViewTextBoxColumn.Name = "MdDataGridViewTextBoxColumn"
        '
        'ReshDataGridViewTextBoxColumn
        '
        Me.ReshDataGridViewTextBoxColumn.DataPropertyName = "resh"
        Me.ReshDataGridViewTextBoxColumn.HeaderText = "resh"
        Me.ReshDataGridViewTextBoxColumn.Name = "ReshDataGridViewTextBoxColumn"
        '
        'TaDataGridViewTextBoxColumn
        '
        Me.TaDataGridViewTextBoxColumn.DataPropertyName = "ta"
        Me.TaDataGridViewTextBoxColumn.HeaderText = "ta"
        Me.TaDataGridViewTextBoxColumn.Name = "TaDataGridViewTextBoxColumn"
        '
        'PhonDataGridViewTextBoxColumn
        '
        Me.PhonDataGridViewTextBoxColumn.DataPropertyName = "phon"
        Me.PhonDataGridViewTextBoxColumn.HeaderText = "phon"
        Me.PhonDataGridViewTextBoxColumn.Name = "PhonDataGridViewTextBoxColumn"
        '
        'PcodDataGridViewTextBoxColumn
        '
        Me.PcodDataGridViewTextBoxColumn.DataPropertyName = "pcod"
        Me.PcodDataGridViewTextBoxColumn.HeaderText = "pcod"
        Me.PcodDataGridViewTextBoxColumn.Name = "PcodDataGridViewTextBoxColumn"
        '
        'AdDataGridViewTextBoxColumn
        '
        Me.AdDataGridViewTextBoxColumn.DataPropertyName = "ad"
        Me.AdDataGridViewTextBoxColumn.HeaderText = "ad"
        Me.AdDataGridViewTextBoxColumn.Name = "AdDataGridViewTextBoxColumn"
        '
        'AgDataGridViewTextBoxColumn
        '
        Me.AgDataGridViewTextBoxColumn.DataPropertyName = "ag"
        Me.AgDataGridViewTextBoxColumn.HeaderText = "ag"
        Me.AgDataGridViewTextBoxColumn.Name = "AgDataGridViewTextBoxColumn"
        '
        'SeDataGridViewTextBoxColumn
        '
        Me.SeDataGridViewTextBoxColumn.DataPropertyName = "se"
        Me.SeDataGridViewTextBoxColumn.HeaderText = "se"
        Me.SeDataGridViewTextBoxColumn.Name = "SeDataGridViewTextBoxColumn"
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
        'JmDataGridViewTextBoxColumn
        '
        Me.JmDataGridViewTextBoxColumn.DataPropertyName = "jm"
        Me.JmDataGridViewTextBoxColumn.HeaderText = "jm"
        Me.JmDataGridViewTextBoxColumn.Name = "JmDataGridViewTextBoxColumn"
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
        'StatDataGridViewTextBoxColumn1
        '
        Me.StatDataGridViewTextBoxColumn1.DataPropertyName = "stat"
        Me.StatDataGridViewTextBoxColumn1.HeaderText = "stat"
        Me.StatDataGridViewTextBoxColumn1.Name = "StatDataGridViewTextBoxColumn1"
        '
        'EndwDataGridViewTextBoxColumn
        '
        Me.EndwDataGridViewTextBoxColumn.DataPropertyName = "endw"
        Me.EndwDataGridViewTextBoxColumn.HeaderText = "endw"
        Me.EndwDataGridViewTextBoxColumn.Name = "EndwDataGridViewTextBoxColumn"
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
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(141, 200)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 21)
        Me.Label17.TabIndex = 45
        Me.Label17.Text = "نام مرکز مبدا"
        '
        'hhn
        '
        Me.hhn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hhn.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.HospitalBindingSource1, "hn", True))
        Me.hhn.DataSource = Me.HospitalBindingSource1
        Me.hhn.DisplayMember = "hn"
        Me.hhn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.hhn.FormattingEnabled = True
        Me.hhn.Location = New System.Drawing.Point(9, 197)
        Me.hhn.Margin = New System.Windows.Forms.Padding(2)
        Me.hhn.Name = "hhn"
        Me.hhn.Size = New System.Drawing.Size(128, 28)
        Me.hhn.TabIndex = 46
        Me.hhn.ValueMember = "hn"
        '
        'HospitalBindingSource1
        '
        Me.HospitalBindingSource1.DataMember = "hospital"
        Me.HospitalBindingSource1.DataSource = Me.DataSet1
        '
        'ReshBindingSource1
        '
        Me.ReshBindingSource1.DataMember = "resh"
        Me.ReshBindingSource1.DataSource = Me.DataSet4
        '
        'addperson
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(761, 649)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox2)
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
        Me.Name = "addperson"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ثبت اطلاعات پرسنل"
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HospitalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReshBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HospitalBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReshBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet1 As parastari.DataSet1
    Friend WithEvents HospitalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HospitalTableAdapter As parastari.DataSet1TableAdapters.hospitalTableAdapter
    Friend WithEvents HnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataSet2 As parastari.DataSet2
    Friend WithEvents PartBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PartTableAdapter As parastari.DataSet2TableAdapters.partTableAdapter
    Friend WithEvents PnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pid As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents hn As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ag As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ad As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents pcod As System.Windows.Forms.TextBox
    Friend WithEvents mob As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents phon As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents nid As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ta As System.Windows.Forms.ComboBox
    Friend WithEvents tt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sh As System.Windows.Forms.TextBox
    Friend WithEvents fn As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ln As System.Windows.Forms.TextBox
    Friend WithEvents n As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents jm As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents resh As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents post As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents et As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents se As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents de As System.Windows.Forms.TextBox
    Friend WithEvents DataSet4 As parastari.DataSet4
    Friend WithEvents ReshBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReshTableAdapter As parastari.DataSet4TableAdapters.reshTableAdapter
    Friend WithEvents DataSet5 As parastari.DataSet5
    Friend WithEvents MadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MadTableAdapter As parastari.DataSet5TableAdapters.madTableAdapter
    Friend WithEvents md As System.Windows.Forms.ComboBox
    Friend WithEvents DataSet6 As parastari.DataSet6
    Friend WithEvents TtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TtTableAdapter As parastari.DataSet6TableAdapters.ttTableAdapter
    Friend WithEvents DataSet7 As parastari.DataSet7
    Friend WithEvents EsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EsTableAdapter As parastari.DataSet7TableAdapters.esTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet8 As parastari.DataSet8
    Friend WithEvents PersonBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PersonTableAdapter As parastari.DataSet8TableAdapters.personTableAdapter
    Friend WithEvents NidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MobDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReshDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PcodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AgDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JreshDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndwDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hhn As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents HospitalBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ReshBindingSource1 As System.Windows.Forms.BindingSource
End Class
