<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addpart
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.HnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HospitalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New parastari.DataSet1()
        Me.HospitalTableAdapter = New parastari.DataSet1TableAdapters.hospitalTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pn = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.hn = New System.Windows.Forms.TextBox()
        Me.stat = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataSet12 = New parastari.DataSet12()
        Me.PARTTYPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PARTTYPTableAdapter = New parastari.DataSet12TableAdapters.PARTTYPTableAdapter()
        Me.PTYPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet2 = New parastari.DataSet2()
        Me.PidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartTableAdapter = New parastari.DataSet2TableAdapters.partTableAdapter()
        Me.PTYP = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HospitalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PARTTYPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.DataGridView1.Location = New System.Drawing.Point(560, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(299, 88)
        Me.DataGridView1.TabIndex = 0
        '
        'HnDataGridViewTextBoxColumn
        '
        Me.HnDataGridViewTextBoxColumn.DataPropertyName = "hn"
        Me.HnDataGridViewTextBoxColumn.HeaderText = "نام بیمارستان"
        Me.HnDataGridViewTextBoxColumn.Name = "HnDataGridViewTextBoxColumn"
        '
        'TypDataGridViewTextBoxColumn
        '
        Me.TypDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.TypDataGridViewTextBoxColumn.DataPropertyName = "typ"
        Me.TypDataGridViewTextBoxColumn.HeaderText = "نوع بیمارستان"
        Me.TypDataGridViewTextBoxColumn.Name = "TypDataGridViewTextBoxColumn"
        Me.TypDataGridViewTextBoxColumn.Width = 98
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
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.PTYP)
        Me.GroupBox1.Controls.Add(Me.pn)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.hn)
        Me.GroupBox1.Controls.Add(Me.stat)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(560, 93)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(287, 135)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        '
        'pn
        '
        Me.pn.Location = New System.Drawing.Point(109, 49)
        Me.pn.Name = "pn"
        Me.pn.Size = New System.Drawing.Size(100, 20)
        Me.pn.TabIndex = 10
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(36, 107)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "ثبت"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'hn
        '
        Me.hn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HospitalBindingSource, "hn", True))
        Me.hn.Location = New System.Drawing.Point(109, 13)
        Me.hn.Name = "hn"
        Me.hn.ReadOnly = True
        Me.hn.Size = New System.Drawing.Size(100, 20)
        Me.hn.TabIndex = 10
        '
        'stat
        '
        Me.stat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.stat.FormattingEnabled = True
        Me.stat.Items.AddRange(New Object() {"Active", "DeActive"})
        Me.stat.Location = New System.Drawing.Point(125, 109)
        Me.stat.Margin = New System.Windows.Forms.Padding(2)
        Me.stat.Name = "stat"
        Me.stat.Size = New System.Drawing.Size(82, 21)
        Me.stat.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("B Nazanin", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(212, 109)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 23)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "وضعیت فعال:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("B Nazanin", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(214, 13)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 23)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "نام بیمارستان:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("B Nazanin", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(214, 46)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 23)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "نام بخش:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(12, 159)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "غیر فعال کن"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PidDataGridViewTextBoxColumn, Me.PnDataGridViewTextBoxColumn, Me.StatDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.PartBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(3, 0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(390, 153)
        Me.DataGridView2.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Red
        Me.Label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PartBindingSource, "pn", True))
        Me.Label4.Location = New System.Drawing.Point(167, 178)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Label4"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(12, 187)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(116, 23)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "فعال کن"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PartBindingSource, "hn", True))
        Me.TextBox1.Location = New System.Drawing.Point(228, 260)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 15
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PTYPDataGridViewTextBoxColumn})
        Me.DataGridView3.DataSource = Me.PARTTYPBindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(399, 0)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(161, 150)
        Me.DataGridView3.TabIndex = 16
        '
        'DataSet12
        '
        Me.DataSet12.DataSetName = "DataSet12"
        Me.DataSet12.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PARTTYPBindingSource
        '
        Me.PARTTYPBindingSource.DataMember = "PARTTYP"
        Me.PARTTYPBindingSource.DataSource = Me.DataSet12
        '
        'PARTTYPTableAdapter
        '
        Me.PARTTYPTableAdapter.ClearBeforeFill = True
        '
        'PTYPDataGridViewTextBoxColumn
        '
        Me.PTYPDataGridViewTextBoxColumn.DataPropertyName = "PTYP"
        Me.PTYPDataGridViewTextBoxColumn.HeaderText = "نوع بخش"
        Me.PTYPDataGridViewTextBoxColumn.Name = "PTYPDataGridViewTextBoxColumn"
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
        'PidDataGridViewTextBoxColumn
        '
        Me.PidDataGridViewTextBoxColumn.DataPropertyName = "pid"
        Me.PidDataGridViewTextBoxColumn.HeaderText = "کد بخش"
        Me.PidDataGridViewTextBoxColumn.Name = "PidDataGridViewTextBoxColumn"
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
        'PartTableAdapter
        '
        Me.PartTableAdapter.ClearBeforeFill = True
        '
        'PTYP
        '
        Me.PTYP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PARTTYPBindingSource, "PTYP", True))
        Me.PTYP.Location = New System.Drawing.Point(109, 78)
        Me.PTYP.Name = "PTYP"
        Me.PTYP.ReadOnly = True
        Me.PTYP.Size = New System.Drawing.Size(100, 20)
        Me.PTYP.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("B Nazanin", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(212, 77)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 23)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "نوع بخش"
        '
        'addpart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(861, 239)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "addpart"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ثبت اطلاعات بخش"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HospitalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PARTTYPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet1 As parastari.DataSet1
    Friend WithEvents HospitalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HospitalTableAdapter As parastari.DataSet1TableAdapters.hospitalTableAdapter
    Friend WithEvents HnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pn As System.Windows.Forms.TextBox
    Friend WithEvents hn As System.Windows.Forms.TextBox
    Friend WithEvents stat As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet2 As parastari.DataSet2
    Friend WithEvents PartBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PartTableAdapter As parastari.DataSet2TableAdapters.partTableAdapter
    Friend WithEvents PidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet12 As parastari.DataSet12
    Friend WithEvents PARTTYPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PARTTYPTableAdapter As parastari.DataSet12TableAdapters.PARTTYPTableAdapter
    Friend WithEvents PTYPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PTYP As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
