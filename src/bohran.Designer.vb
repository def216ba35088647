<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bohran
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
        Me.d = New System.Windows.Forms.ComboBox()
        Me.روز = New System.Windows.Forms.Label()
        Me.m = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.y = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.hn = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rep = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.bmin = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.bmaj = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataSet1 = New parastari.DataSet1()
        Me.HospitalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HospitalTableAdapter = New parastari.DataSet1TableAdapters.hospitalTableAdapter()
        Me.HnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataSet14 = New parastari.DataSet14()
        Me.BohranBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BohranTableAdapter = New parastari.DataSet14TableAdapters.bohranTableAdapter()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HospitalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BohranBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HnDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.HospitalBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(240, 90)
        Me.DataGridView1.TabIndex = 154
        '
        'd
        '
        Me.d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.d.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.d.Font = New System.Drawing.Font("B Nazanin", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.d.FormattingEnabled = True
        Me.d.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.d.Location = New System.Drawing.Point(1, 148)
        Me.d.Margin = New System.Windows.Forms.Padding(2)
        Me.d.Name = "d"
        Me.d.Size = New System.Drawing.Size(50, 31)
        Me.d.TabIndex = 152
        '
        'روز
        '
        Me.روز.AutoSize = True
        Me.روز.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.روز.Font = New System.Drawing.Font("B Nazanin", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.روز.Location = New System.Drawing.Point(59, 151)
        Me.روز.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.روز.Name = "روز"
        Me.روز.Size = New System.Drawing.Size(28, 28)
        Me.روز.TabIndex = 153
        Me.روز.Text = "روز"
        '
        'm
        '
        Me.m.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.m.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m.Font = New System.Drawing.Font("B Nazanin", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.m.FormattingEnabled = True
        Me.m.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.m.Location = New System.Drawing.Point(94, 148)
        Me.m.Margin = New System.Windows.Forms.Padding(2)
        Me.m.Name = "m"
        Me.m.Size = New System.Drawing.Size(50, 31)
        Me.m.TabIndex = 148
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("B Nazanin", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.Location = New System.Drawing.Point(152, 151)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 28)
        Me.Label12.TabIndex = 151
        Me.Label12.Text = "ماه"
        '
        'y
        '
        Me.y.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.y.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.y.Font = New System.Drawing.Font("B Nazanin", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.y.FormattingEnabled = True
        Me.y.Items.AddRange(New Object() {"1397", "1398", "1399", "1400", "1401", "1402", "1403", "1404", "1405"})
        Me.y.Location = New System.Drawing.Point(35, 95)
        Me.y.Margin = New System.Windows.Forms.Padding(2)
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(72, 31)
        Me.y.TabIndex = 147
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("B Nazanin", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.Location = New System.Drawing.Point(111, 98)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 28)
        Me.Label11.TabIndex = 150
        Me.Label11.Text = "سال"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("B Nazanin", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(182, 93)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 28)
        Me.Label10.TabIndex = 149
        Me.Label10.Text = "تاریخ:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(12, 369)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 165
        Me.Button1.Text = "ثبت"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'hn
        '
        Me.hn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HospitalBindingSource, "hn", True))
        Me.hn.Location = New System.Drawing.Point(12, 343)
        Me.hn.Name = "hn"
        Me.hn.ReadOnly = True
        Me.hn.Size = New System.Drawing.Size(157, 20)
        Me.hn.TabIndex = 159
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(175, 346)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 164
        Me.Label6.Text = "نام مرکز"
        '
        'rep
        '
        Me.rep.Location = New System.Drawing.Point(12, 244)
        Me.rep.Multiline = True
        Me.rep.Name = "rep"
        Me.rep.Size = New System.Drawing.Size(157, 93)
        Me.rep.TabIndex = 158
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(175, 247)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 163
        Me.Label5.Text = "گزارش مختصر"
        '
        'bmin
        '
        Me.bmin.Location = New System.Drawing.Point(12, 218)
        Me.bmin.Name = "bmin"
        Me.bmin.Size = New System.Drawing.Size(157, 20)
        Me.bmin.TabIndex = 156
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(175, 221)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 161
        Me.Label3.Text = "بحران مینور"
        '
        'bmaj
        '
        Me.bmaj.Location = New System.Drawing.Point(12, 192)
        Me.bmaj.Name = "bmaj"
        Me.bmaj.Size = New System.Drawing.Size(157, 20)
        Me.bmaj.TabIndex = 155
        Me.bmaj.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(175, 195)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 160
        Me.Label2.Text = "بحران ماژور"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HospitalBindingSource
        '
        Me.HospitalBindingSource.DataMember = "hospital"
        Me.HospitalBindingSource.DataSource = Me.DataSet1
        '
        'HospitalTableAdapter
        '
        Me.HospitalTableAdapter.ClearBeforeFill = True
        '
        'HnDataGridViewTextBoxColumn
        '
        Me.HnDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.HnDataGridViewTextBoxColumn.DataPropertyName = "hn"
        Me.HnDataGridViewTextBoxColumn.HeaderText = "نام مرکز"
        Me.HnDataGridViewTextBoxColumn.Name = "HnDataGridViewTextBoxColumn"
        '
        'DataSet14
        '
        Me.DataSet14.DataSetName = "DataSet14"
        Me.DataSet14.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BohranBindingSource
        '
        Me.BohranBindingSource.DataMember = "bohran"
        Me.BohranBindingSource.DataSource = Me.DataSet14
        '
        'BohranTableAdapter
        '
        Me.BohranTableAdapter.ClearBeforeFill = True
        '
        'bohran
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(246, 395)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.hn)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.rep)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.bmin)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.bmaj)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.d)
        Me.Controls.Add(Me.روز)
        Me.Controls.Add(Me.m)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "bohran"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ثبت بحران"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HospitalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BohranBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents d As System.Windows.Forms.ComboBox
    Friend WithEvents روز As System.Windows.Forms.Label
    Friend WithEvents m As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents y As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents hn As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents rep As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents bmin As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents bmaj As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataSet1 As parastari.DataSet1
    Friend WithEvents HospitalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HospitalTableAdapter As parastari.DataSet1TableAdapters.hospitalTableAdapter
    Friend WithEvents HnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataSet14 As parastari.DataSet14
    Friend WithEvents BohranBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BohranTableAdapter As parastari.DataSet14TableAdapters.bohranTableAdapter
End Class
