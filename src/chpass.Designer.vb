<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class chpass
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
        Me.p1 = New System.Windows.Forms.TextBox
        Me.p2 = New System.Windows.Forms.TextBox
        Me.usr = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.pass = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.DataSet9 = New parastari.DataSet9
        Me.UssrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UssrTableAdapter = New parastari.DataSet9TableAdapters.ussrTableAdapter
        CType(Me.DataSet9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UssrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.p1.Location = New System.Drawing.Point(12, 75)
        Me.p1.Name = "p1"
        Me.p1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.p1.Size = New System.Drawing.Size(135, 20)
        Me.p1.TabIndex = 3
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.p2.Location = New System.Drawing.Point(12, 101)
        Me.p2.Name = "p2"
        Me.p2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.p2.Size = New System.Drawing.Size(135, 20)
        Me.p2.TabIndex = 4
        '
        'usr
        '
        Me.usr.Location = New System.Drawing.Point(12, 12)
        Me.usr.Name = "usr"
        Me.usr.Size = New System.Drawing.Size(133, 20)
        Me.usr.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(159, 109)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "تکرار رمز عبور"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(162, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "رمز عبور"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(151, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 13)
        Me.Label7.TabIndex = 79
        Me.Label7.Text = "نام کاربری"
        '
        'pass
        '
        Me.pass.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pass.Location = New System.Drawing.Point(12, 38)
        Me.pass.Name = "pass"
        Me.pass.Size = New System.Drawing.Size(135, 20)
        Me.pass.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(162, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "رمز عبور قبلی"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(12, 127)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 84
        Me.Button1.Text = "ثبت"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DataSet9
        '
        Me.DataSet9.DataSetName = "DataSet9"
        Me.DataSet9.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UssrBindingSource
        '
        Me.UssrBindingSource.DataMember = "ussr"
        Me.UssrBindingSource.DataSource = Me.DataSet9
        '
        'UssrTableAdapter
        '
        Me.UssrTableAdapter.ClearBeforeFill = True
        '
        'chpass
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(242, 161)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.pass)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.usr)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "chpass"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تغییرکلمه عبور"
        CType(Me.DataSet9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UssrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents p1 As System.Windows.Forms.TextBox
    Friend WithEvents p2 As System.Windows.Forms.TextBox
    Friend WithEvents usr As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents pass As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataSet9 As parastari.DataSet9
    Friend WithEvents UssrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UssrTableAdapter As parastari.DataSet9TableAdapters.ussrTableAdapter

End Class
