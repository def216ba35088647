''' <summary>
''' Covers logging in, the version gate and changing a password through chpass. The constructor sets
''' vers.ver to '1', which lets a correct login reach the main window. A wrong password, or a ver of
''' '2', leaves only the login message and no main window.
''' </summary>
Public Class LoginTests

    Private Const WrongUser As String = "نام کاربری یا کلمه عبور اشتباه است!!!"

    Public Sub New()
        Sql("UPDATE vers SET ver = '1'")
    End Sub

    <Fact>
    Public Sub RightPasswordShowsTheMainWindowWithTheUserAndClosingItEndsTheProgram()
        Ui.Run(Sub()
                   Assert.Empty(LogIn("nurse", "pw"))
                   Dim forms = parastari.My.MyProject.Forms
                   ' The window is found among the forms actually open, so the test checks the one
                   ' that is shown.
                   Dim main = Application.OpenForms.OfType(Of parastari.MDIParent1)().Single()
                   Assert.True(main.Visible)
                   ' The labels hold nurse's id, name, hospital and ward: 12, Sara  Ahmadi, Sina
                   ' and 5.
                   Assert.Equal({"12", "Sara  Ahmadi", "Sina", "5"}, {main.admin.Text, main.nnl.Text, main.hosp.Text, main.partid.Text})
                   Assert.False(forms.login.Visible)
                   main.Close()
                   ' Closing the main window also closes the hidden login form, so no forms remain
                   ' open.
                   Assert.Empty(Application.OpenForms)
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordOrNewVersionOpensNoMainWindow()
        Ui.Run(Sub()
                   Assert.Equal({WrongUser}, LogIn("nurse", "nope"))
                   Assert.Empty(Application.OpenForms.OfType(Of parastari.MDIParent1)())
               End Sub)
        ' With ver set to '2', even the correct password is refused with the new-version message.
        Sql("UPDATE vers SET ver = '2'")
        Ui.Run(Sub()
                   Assert.Equal({"نسخه نرم افزار تغیر کرده لطفا نسخه جدید را دانلود فرمایید"}, LogIn("nurse", "pw"))
                   Assert.Empty(Application.OpenForms.OfType(Of parastari.MDIParent1)())
               End Sub)
    End Sub

    Private Shared Function ChangePassword(ByVal pass As String, ByVal p1 As String, ByVal p2 As String) As List(Of String)
        Dim texts As List(Of String) = Nothing
        LogIn("nurse", "pw")
        Dim main = parastari.My.MyProject.Forms.MDIParent1
        WithDialog(Of parastari.chpass)(Sub() main.chpassToolStripMenuItem.PerformClick(),
                                        Sub(chpass)
                                            chpass.usr.Text = "nurse"
                                            chpass.pass.Text = pass
                                            chpass.p1.Text = p1
                                            chpass.p2.Text = p2
                                            texts = Answering(Sub() chpass.Button1.PerformClick())
                                        End Sub)
        Return texts
    End Function

    <Fact>
    Public Sub ChangePasswordFromTheMenuStoresTheNewPassword()
        Ui.Run(Sub() Assert.Equal({"با موفقیت تغییر یافت"}, ChangePassword("pw", "new", "new")))
        Assert.Equal("new", Sql("SELECT pass FROM ussr WHERE usr = 'nurse'"))
    End Sub

    <Fact>
    Public Sub ChangePasswordWithUnequalNewOnesOrAWrongOldOneChangesNothing()
        Ui.Run(Sub()
                   Assert.Equal({"تکرار رمز عبور اشتباه است"}, ChangePassword("pw", "new", "other"))
                   ' A wrong old password gives the same message as a failed login.
                   Assert.Equal({WrongUser}, ChangePassword("old", "new", "new"))
               End Sub)
        ' Neither failed attempt changes the stored password.
        Assert.Equal("pw", Sql("SELECT pass FROM ussr WHERE usr = 'nurse'"))
    End Sub
End Class
