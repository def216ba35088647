<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParent1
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
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.chpassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.bohranToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.addhomecareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.editarabaeenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.addarbaeendataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.datareportButton = New System.Windows.Forms.Button()
        Me.addmdataButton = New System.Windows.Forms.Button()
        Me.personalreportButton = New System.Windows.Forms.Button()
        Me.addpersonButton = New System.Windows.Forms.Button()
        Me.addpartButton = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.admin = New System.Windows.Forms.Label()
        Me.nnl = New System.Windows.Forms.Label()
        Me.hosp = New System.Windows.Forms.Label()
        Me.partid = New System.Windows.Forms.Label()
        Me.MenuStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.addarbaeendataToolStripMenuItem, Me.editarabaeenToolStripMenuItem, Me.addhomecareToolStripMenuItem, Me.bohranToolStripMenuItem, Me.chpassToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip.TabIndex = 0
        '
        'chpassToolStripMenuItem
        '
        Me.chpassToolStripMenuItem.Name = "chpassToolStripMenuItem"
        Me.chpassToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.chpassToolStripMenuItem.Text = "تغییر کلمه عبور"
        '
        'addarbaeendataToolStripMenuItem
        '
        Me.addarbaeendataToolStripMenuItem.Name = "addarbaeendataToolStripMenuItem"
        Me.addarbaeendataToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.addarbaeendataToolStripMenuItem.Text = "ثبت آمار اربعین"
        '
        'editarabaeenToolStripMenuItem
        '
        Me.editarabaeenToolStripMenuItem.Name = "editarabaeenToolStripMenuItem"
        Me.editarabaeenToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.editarabaeenToolStripMenuItem.Text = "حذف آمار اربعین"
        '
        'addhomecareToolStripMenuItem
        '
        Me.addhomecareToolStripMenuItem.Name = "addhomecareToolStripMenuItem"
        Me.addhomecareToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.addhomecareToolStripMenuItem.Text = "ثبت مراقبت در منزل"
        '
        'bohranToolStripMenuItem
        '
        Me.bohranToolStripMenuItem.Name = "bohranToolStripMenuItem"
        Me.bohranToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.bohranToolStripMenuItem.Text = "گزارش بحران"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.addpartButton)
        Me.GroupBox1.Controls.Add(Me.addpersonButton)
        Me.GroupBox1.Controls.Add(Me.personalreportButton)
        Me.GroupBox1.Controls.Add(Me.addmdataButton)
        Me.GroupBox1.Controls.Add(Me.datareportButton)
        Me.GroupBox1.Location = New System.Drawing.Point(572, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 230)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "نرم افزار اطلاعات مدیریت پرستاری"
        '
        'addpartButton
        '
        Me.addpartButton.Location = New System.Drawing.Point(15, 25)
        Me.addpartButton.Name = "addpartButton"
        Me.addpartButton.Size = New System.Drawing.Size(170, 30)
        Me.addpartButton.TabIndex = 0
        Me.addpartButton.Text = "تعریف بخش"
        Me.addpartButton.UseVisualStyleBackColor = True
        '
        'addpersonButton
        '
        Me.addpersonButton.Location = New System.Drawing.Point(15, 65)
        Me.addpersonButton.Name = "addpersonButton"
        Me.addpersonButton.Size = New System.Drawing.Size(170, 30)
        Me.addpersonButton.TabIndex = 1
        Me.addpersonButton.Text = "ثبت پرسنل"
        Me.addpersonButton.UseVisualStyleBackColor = True
        '
        'personalreportButton
        '
        Me.personalreportButton.Location = New System.Drawing.Point(15, 185)
        Me.personalreportButton.Name = "personalreportButton"
        Me.personalreportButton.Size = New System.Drawing.Size(170, 30)
        Me.personalreportButton.TabIndex = 4
        Me.personalreportButton.Text = "گزارش پرسنل"
        Me.personalreportButton.UseVisualStyleBackColor = True
        '
        'addmdataButton
        '
        Me.addmdataButton.Location = New System.Drawing.Point(15, 105)
        Me.addmdataButton.Name = "addmdataButton"
        Me.addmdataButton.Size = New System.Drawing.Size(170, 30)
        Me.addmdataButton.TabIndex = 2
        Me.addmdataButton.Text = "ثبت آمار ماهانه"
        Me.addmdataButton.UseVisualStyleBackColor = True
        '
        'datareportButton
        '
        Me.datareportButton.Location = New System.Drawing.Point(15, 145)
        Me.datareportButton.Name = "datareportButton"
        Me.datareportButton.Size = New System.Drawing.Size(170, 30)
        Me.datareportButton.TabIndex = 3
        Me.datareportButton.Text = "گزارش آمار"
        Me.datareportButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.partid)
        Me.Panel1.Controls.Add(Me.hosp)
        Me.Panel1.Controls.Add(Me.nnl)
        Me.Panel1.Controls.Add(Me.admin)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 537)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 24)
        Me.Panel1.TabIndex = 2
        '
        'admin
        '
        Me.admin.Location = New System.Drawing.Point(672, 5)
        Me.admin.Name = "admin"
        Me.admin.Size = New System.Drawing.Size(100, 15)
        Me.admin.TabIndex = 0
        '
        'nnl
        '
        Me.nnl.Location = New System.Drawing.Point(466, 5)
        Me.nnl.Name = "nnl"
        Me.nnl.Size = New System.Drawing.Size(200, 15)
        Me.nnl.TabIndex = 1
        '
        'hosp
        '
        Me.hosp.Location = New System.Drawing.Point(260, 5)
        Me.hosp.Name = "hosp"
        Me.hosp.Size = New System.Drawing.Size(200, 15)
        Me.hosp.TabIndex = 2
        '
        'partid
        '
        Me.partid.Location = New System.Drawing.Point(154, 5)
        Me.partid.Name = "partid"
        Me.partid.Size = New System.Drawing.Size(100, 15)
        Me.partid.TabIndex = 3
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDIParent1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "نرم افزار اطلاعات مدیریت پرستاری"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents chpassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents addarbaeendataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents editarabaeenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents addhomecareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bohranToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents addpartButton As System.Windows.Forms.Button
    Friend WithEvents addpersonButton As System.Windows.Forms.Button
    Friend WithEvents personalreportButton As System.Windows.Forms.Button
    Friend WithEvents addmdataButton As System.Windows.Forms.Button
    Friend WithEvents datareportButton As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents admin As System.Windows.Forms.Label
    Friend WithEvents nnl As System.Windows.Forms.Label
    Friend WithEvents hosp As System.Windows.Forms.Label
    Friend WithEvents partid As System.Windows.Forms.Label

End Class
