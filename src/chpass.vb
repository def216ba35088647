''' <summary>
''' Changes a user's password: the entered username and current password must pass chkuser, the two
''' new-password boxes must match, then UpdateQuery saves it and the application exits.
''' </summary>
Public Class chpass
    
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A chkuser count above zero counts as a valid login; zero or less shows the error below.
        If Me.UssrTableAdapter.chkuser(usr.Text, pass.Text) > 0 Then
            If p1.Text = p2.Text Then
                ' New password goes first; the username and old password select the row.
                Me.UssrTableAdapter.UpdateQuery(p1.Text, usr.Text, pass.Text)
                MsgBox("با موفقیت تغییر یافت")
                System.Windows.Forms.Application.Exit()
            Else
                MsgBox("تکرار رمز عبور اشتباه است")
            End If
        Else
            MsgBox("نام کاربری یا کلمه عبور اشتباه است!!!", MsgBoxStyle.Critical, " توجه")
        End If
    End Sub

    Private Sub chpass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills DataSet9's ussr table when the form opens.
        Me.UssrTableAdapter.Fill(Me.DataSet9.ussr)

    End Sub
End Class
