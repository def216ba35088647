Public Class MDIParent1

    Private Sub chpassToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chpassToolStripMenuItem.Click
        chpass.ShowDialog()
    End Sub

    Private Sub MDIParent1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The login form is the application's main form and stays hidden behind this window, so
        ' closing it here ends the program.
        login.Close()
    End Sub
End Class
