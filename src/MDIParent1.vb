''' <summary>
''' The main window, which opens the program's forms. Its buttons open data-entry and report forms
''' inside this window through ShowChild. Its menu items open other forms with ShowDialog, so each
''' handler returns only once that form closes. Every form is reached through its default instance,
''' so repeated clicks reuse one instance until it is disposed. Closing this window also closes
''' login.
''' </summary>
Public Class MDIParent1

    ''' <summary>
    ''' Hides GroupBox1 and opens the form as a child of this window; the form shows GroupBox1 again
    ''' when it closes.
    ''' </summary>
    Private Sub ShowChild(ByVal child As Form)
        GroupBox1.Visible = False
        ' Setting MdiParent before Show makes the form open inside this window rather than as a
        ' top-level window, and it requires this window to be an MDI container.
        child.MdiParent = Me
        child.Show()
    End Sub

    Private Sub chpassToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chpassToolStripMenuItem.Click
        ' chpass opens modally rather than as a child, so GroupBox1 is left as it is.
        chpass.ShowDialog()
    End Sub

    Private Sub addpartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addpartButton.Click
        ShowChild(addpart)
    End Sub

    Private Sub addpersonButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addpersonButton.Click
        ShowChild(addperson)
    End Sub

    Private Sub personalreportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles personalreportButton.Click
        ShowChild(personalreport)
    End Sub

    Private Sub addmdataButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addmdataButton.Click
        ShowChild(addmdata)
    End Sub

    Private Sub datareportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datareportButton.Click
        ShowChild(datareport)
    End Sub

    Private Sub addarbaeendataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addarbaeendataToolStripMenuItem.Click
        addarbaeendata.ShowDialog()
    End Sub

    Private Sub editarabaeenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editarabaeenToolStripMenuItem.Click
        editarabaeen.ShowDialog()
    End Sub

    Private Sub addhomecareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addhomecareToolStripMenuItem.Click
        addhomecare.ShowDialog()
    End Sub

    Private Sub bohranToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bohranToolStripMenuItem.Click
        bohran.ShowDialog()
    End Sub

    Private Sub MDIParent1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The login form is the application's main form and stays hidden behind this window, so
        ' closing it here ends the program.
        login.Close()
    End Sub
End Class
