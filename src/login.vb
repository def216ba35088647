''' <summary>
''' Validates the entered user name and password against the user table and opens MDIParent1 only
''' when the credentials match and TextBox1 holds "1". On success it copies identity fields from
''' this form's controls into MDIParent1 and then hides this form.
''' </summary>
Public Class login

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' A chkuser result above zero counts as a match; zero or less shows the wrong-credentials
        ' message.
        If UssrTableAdapter.chkuser(UsernameTextBox.Text, PasswordTextBox.Text) > 0 Then
            If TextBox1.Text = "1" Then
                ' Loads the matched user's rows into DataSet9.ussr before pid, n, ln, hosp and
                ' partid are copied into MDIParent1.
                UssrTableAdapter.FillByusr(DataSet9.ussr, UsernameTextBox.Text, PasswordTextBox.Text)
                MDIParent1.Show()
                MDIParent1.admin.Text = pid.Text
                MDIParent1.nnl.Text = n.Text + "  " + ln.Text
                MDIParent1.hosp.Text = hosp.Text
                MDIParent1.partid.Text = partid.Text
                Me.Hide()


            Else
                MsgBox("نسخه نرم افزار تغیر کرده لطفا نسخه جدید را دانلود فرمایید", MsgBoxStyle.Information)
            End If


        Else
            MsgBox("نام کاربری یا کلمه عبور اشتباه است!!!", MsgBoxStyle.Critical, " توجه")
        End If
    End Sub


    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub login_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the vers table at load time, before any OK click can run.
        Me.VersTableAdapter.Fill(Me.DataSet11.vers)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
