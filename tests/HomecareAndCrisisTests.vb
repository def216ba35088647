''' <summary>
''' Drives the home-care dialog and the crisis dialog from the main window's menu and checks the
''' saved rows. The constructor seeds two hospitals and empties homecare and bohran. Visit logs in
''' as admin and Crisis logs in as razi, and each fills the dialog and returns the texts shown on
''' saving.
''' </summary>
Public Class HomecareAndCrisisTests

    Private Const Careful As String = " در ورود اطلاعات دقت فرمایید"

    Public Sub New()
        Sql("DELETE FROM hospital")
        Sql("DELETE FROM homecare")
        Sql("DELETE FROM bohran")
        Sql("INSERT INTO hospital (hn, typ) VALUES ('Razi', 'general'), ('Sina', 'general')")
    End Sub

    ''' <summary>Records a home-care visit on 3/4/1402 from the main window's menu, as the administrator of every hospital.</summary>
    Private Shared Function Visit(ByVal doc As String) As List(Of String)
        Dim texts As List(Of String) = Nothing
        Ui.Run(Sub()
                   Assert.Empty(LogIn("admin", "admin"))
                   WithDialog(Of parastari.addhomecare)(Sub() parastari.My.MyProject.Forms.MDIParent1.addhomecareToolStripMenuItem.PerformClick(),
                       Sub(form)
                           ' For admin, hn is already filled in with Razi, and the test leaves it
                           ' that way.
                           Assert.Equal("Razi", form.hn.Text)
                           form.d.SelectedItem = "3"
                           form.m.SelectedItem = "4"
                           form.y.SelectedItem = "1402"
                           form.pn.Text = "Maryam"
                           form.doc.Text = doc
                           form.ta.Text = "Tehran"
                           form.tel.Text = "021"
                           ' No confirmation is asked, so no answer is supplied.
                           texts = Answering(Sub() form.Button1.PerformClick())
                       End Sub)
               End Sub)
        Return texts
    End Function

    <Fact>
    Public Sub AHomeCareVisitIsSavedWithTheUsersName()
        Assert.Equal({"ثبت شد"}, Visit("Dr Amini"))
        ' usr is taken from the logged-in user's name, double space included, and not from any box
        ' on the form.
        Assert.Equal("3|4|1402|Maryam|Dr Amini|Tehran|Ali  Karimi|021", Sql("SELECT CONCAT_WS('|', d, m, y, pn, doc, ta, usr, tel) FROM homecare"))
    End Sub

    <Fact>
    Public Sub AHomeCareVisitWithAnEmptyFieldIsNotSaved()
        ' An empty doc is rejected with the Careful message, and no row is written.
        Assert.Equal({Careful}, Visit(""))
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM homecare"))
    End Sub

    ''' <summary>Reports a crisis on 25/6/1403 from the main window's menu, as the administrator of Razi.</summary>
    Private Shared Function Crisis(ByVal rep As String) As List(Of String)
        Dim texts As List(Of String) = Nothing
        Ui.Run(Sub()
                   ' Logs in as razi, so the crisis is filed under that user's own hospital.
                   Assert.Empty(LogIn("razi", "pw"))
                   WithDialog(Of parastari.bohran)(Sub() parastari.My.MyProject.Forms.MDIParent1.bohranToolStripMenuItem.PerformClick(),
                       Sub(form)
                           ' For this user the hospital grid lists only Razi.
                           Assert.Equal({"Razi"}, Column(form.DataGridView1, 0))
                           form.d.SelectedItem = "25"
                           form.m.SelectedItem = "6"
                           form.y.SelectedItem = "1403"
                           form.bmaj.Text = "fire"
                           form.bmin.Text = "kitchen"
                           form.rep.Text = rep
                           texts = Answering(Sub() form.Button1.PerformClick())
                       End Sub)
               End Sub)
        Return texts
    End Function

    <Fact>
    Public Sub ACrisisReportIsSavedWithTheUsersOwnHospital()
        Assert.Equal({"ثبت شد"}, Crisis("put out"))
        ' hn and usr come from the login, while the other fields come from what was typed.
        Assert.Equal("fire|kitchen|put out|25|6|1403|Razi|Reza  Razavi", Sql("SELECT CONCAT_WS('|', bmaj, bmin, rep, d, m, y, hn, usr) FROM bohran"))
    End Sub

    <Fact>
    Public Sub ACrisisReportWithAnEmptyFieldIsNotSaved()
        ' An empty rep is rejected the same way as an empty doc, and no row is written.
        Assert.Equal({Careful}, Crisis(""))
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM bohran"))
    End Sub
End Class
