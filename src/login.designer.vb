<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class login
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
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents UsernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(login))
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.UsernameLabel = New System.Windows.Forms.Label()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.UsernameTextBox = New System.Windows.Forms.TextBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UssrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet9 = New parastari.DataSet9()
        Me.n = New System.Windows.Forms.TextBox()
        Me.ln = New System.Windows.Forms.TextBox()
        Me.pid = New System.Windows.Forms.TextBox()
        Me.hosp = New System.Windows.Forms.TextBox()
        Me.UssrTableAdapter = New parastari.DataSet9TableAdapters.ussrTableAdapter()
        Me.partid = New System.Windows.Forms.TextBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.VerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet11 = New parastari.DataSet11()
        Me.VersTableAdapter = New parastari.DataSet11TableAdapters.versTableAdapter()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UssrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(234, 193)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'UsernameLabel
        '
        Me.UsernameLabel.Location = New System.Drawing.Point(245, 57)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(144, 23)
        Me.UsernameLabel.TabIndex = 0
        Me.UsernameLabel.Text = "&User name"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Location = New System.Drawing.Point(245, 106)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(144, 23)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "&Password"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UsernameTextBox
        '
        Me.UsernameTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UsernameTextBox.Location = New System.Drawing.Point(247, 77)
        Me.UsernameTextBox.Name = "UsernameTextBox"
        Me.UsernameTextBox.Size = New System.Drawing.Size(142, 20)
        Me.UsernameTextBox.TabIndex = 1
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PasswordTextBox.Location = New System.Drawing.Point(247, 126)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(142, 20)
        Me.PasswordTextBox.TabIndex = 3
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.OK.Location = New System.Drawing.Point(266, 152)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(123, 28)
        Me.OK.TabIndex = 4
        Me.OK.Text = "ورود به سیستم"
        Me.OK.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(240, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(149, 48)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "نرم افزار اطلاعات مدیریت پرستاری نسخه 1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NidDataGridViewTextBoxColumn, Me.NDataGridViewTextBoxColumn, Me.LnDataGridViewTextBoxColumn, Me.UsrDataGridViewTextBoxColumn, Me.PassDataGridViewTextBoxColumn, Me.PidDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.UssrBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 275)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(312, 114)
        Me.DataGridView1.TabIndex = 6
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
        'UsrDataGridViewTextBoxColumn
        '
        Me.UsrDataGridViewTextBoxColumn.DataPropertyName = "usr"
        Me.UsrDataGridViewTextBoxColumn.HeaderText = "usr"
        Me.UsrDataGridViewTextBoxColumn.Name = "UsrDataGridViewTextBoxColumn"
        '
        'PassDataGridViewTextBoxColumn
        '
        Me.PassDataGridViewTextBoxColumn.DataPropertyName = "pass"
        Me.PassDataGridViewTextBoxColumn.HeaderText = "pass"
        Me.PassDataGridViewTextBoxColumn.Name = "PassDataGridViewTextBoxColumn"
        '
        'PidDataGridViewTextBoxColumn
        '
        Me.PidDataGridViewTextBoxColumn.DataPropertyName = "pid"
        Me.PidDataGridViewTextBoxColumn.HeaderText = "pid"
        Me.PidDataGridViewTextBoxColumn.Name = "PidDataGridViewTextBoxColumn"
        '
        'UssrBindingSource
        '
        Me.UssrBindingSource.DataMember = "ussr"
        Me.UssrBindingSource.DataSource = Me.DataSet9
        '
        'DataSet9
        '
        Me.DataSet9.DataSetName = "DataSet9"
        Me.DataSet9.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'n
        '
        Me.n.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UssrBindingSource, "n", True))
        Me.n.Location = New System.Drawing.Point(12, 212)
        Me.n.Name = "n"
        Me.n.Size = New System.Drawing.Size(100, 20)
        Me.n.TabIndex = 7
        '
        'ln
        '
        Me.ln.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UssrBindingSource, "ln", True))
        Me.ln.Location = New System.Drawing.Point(118, 212)
        Me.ln.Name = "ln"
        Me.ln.Size = New System.Drawing.Size(100, 20)
        Me.ln.TabIndex = 8
        '
        'pid
        '
        Me.pid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UssrBindingSource, "pid", True))
        Me.pid.Location = New System.Drawing.Point(12, 249)
        Me.pid.Name = "pid"
        Me.pid.Size = New System.Drawing.Size(100, 20)
        Me.pid.TabIndex = 9
        '
        'hosp
        '
        Me.hosp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UssrBindingSource, "hosp", True))
        Me.hosp.Location = New System.Drawing.Point(118, 249)
        Me.hosp.Name = "hosp"
        Me.hosp.Size = New System.Drawing.Size(100, 20)
        Me.hosp.TabIndex = 10
        '
        'UssrTableAdapter
        '
        Me.UssrTableAdapter.ClearBeforeFill = True
        '
        'partid
        '
        Me.partid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UssrBindingSource, "partid", True))
        Me.partid.Location = New System.Drawing.Point(224, 212)
        Me.partid.Name = "partid"
        Me.partid.Size = New System.Drawing.Size(100, 20)
        Me.partid.TabIndex = 18
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VerDataGridViewTextBoxColumn, Me.IdDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.VersBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(412, 188)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(57, 29)
        Me.DataGridView2.TabIndex = 19
        '
        'VerDataGridViewTextBoxColumn
        '
        Me.VerDataGridViewTextBoxColumn.DataPropertyName = "ver"
        Me.VerDataGridViewTextBoxColumn.HeaderText = "ver"
        Me.VerDataGridViewTextBoxColumn.Name = "VerDataGridViewTextBoxColumn"
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        '
        'VersBindingSource
        '
        Me.VersBindingSource.DataMember = "vers"
        Me.VersBindingSource.DataSource = Me.DataSet11
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet11"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VersTableAdapter
        '
        Me.VersTableAdapter.ClearBeforeFill = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VersBindingSource, "ver", True))
        Me.TextBox1.Location = New System.Drawing.Point(344, 212)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 20
        '
        'login
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(396, 191)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.partid)
        Me.Controls.Add(Me.hosp)
        Me.Controls.Add(Me.pid)
        Me.Controls.Add(Me.ln)
        Me.Controls.Add(Me.n)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.UsernameTextBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.UsernameLabel)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "login"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ورود به سیستم"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UssrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet9 As parastari.DataSet9
    Friend WithEvents UssrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UssrTableAdapter As parastari.DataSet9TableAdapters.ussrTableAdapter
    Friend WithEvents NidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UsrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents n As System.Windows.Forms.TextBox
    Friend WithEvents ln As System.Windows.Forms.TextBox
    Friend WithEvents pid As System.Windows.Forms.TextBox
    Friend WithEvents hosp As System.Windows.Forms.TextBox
    Friend WithEvents partid As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet11 As parastari.DataSet11
    Friend WithEvents VersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VersTableAdapter As parastari.DataSet11TableAdapters.versTableAdapter
    Friend WithEvents VerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
