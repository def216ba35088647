''' <summary>
''' Drives addperson and the staff report personalreport through the main window's buttons. The
''' constructor seeds two hospitals and three wards, with Sina's Lab set to Deactive, plus one entry
''' each in es, resh and tt. Fill fills in a staff member for Sina's ICU, Register saves that member
''' with the given answers, and Report reads the report's column 0.
''' </summary>
Public Class StaffTests

    Private Const Sure As String = "آیا مطمعن هستید"
    Private Const Saved As String = "اطلاعات ثبت شد"

    Public Sub New()
        Sql("DELETE FROM hospital")
        Sql("DELETE FROM part")
        Sql("DELETE FROM person")
        Sql("DELETE FROM es")
        Sql("DELETE FROM resh")
        Sql("DELETE FROM tt")
        Sql("INSERT INTO hospital (hn, typ) VALUES ('Razi', 'general'), ('Sina', 'general')")
        ' Lab is Deactive, so Sina's ward grid lists only ICU.
        Sql("INSERT INTO part (pid, hn, pn, stat, ptyp) VALUES ('3', 'Razi', 'ER', 'Active', 'General'), ('5', 'Sina', 'ICU', 'Active', 'ICU'), ('6', 'Sina', 'Lab', 'Deactive', 'General')")
        ' es, resh and tt each hold a single entry, so the person row's et and resh take those
        ' values without being picked.
        Sql("INSERT INTO es (etyp) VALUES ('formal')")
        Sql("INSERT INTO resh (rsh) VALUES ('nursing')")
        Sql("INSERT INTO tt (ttyp) VALUES ('BSc')")
    End Sub

    ''' <summary>Fills in a staff member in ward ICU of Sina as the administrator of every hospital.</summary>
    Private Shared Function Fill(ByVal nid As String, ByVal n As String) As parastari.addperson
        Dim form = OpenChild(Of parastari.addperson)(parastari.My.MyProject.Forms.MDIParent1.addpersonButton)
        Pick(form.DataGridView1, "Sina")
        Assert.Equal({"ICU"}, Column(form.DataGridView2, 0))
        Pick(form.DataGridView2, "ICU")
        form.nid.Text = nid
        form.n.Text = n
        form.ln.Text = "Ahmadi"
        form.mob.Text = "0912"
        form.fn.Text = "Hasan"
        ' Picks the second entry in se.
        form.se.SelectedIndex = 1
        form.jm.Text = "12"
        form.ag.Text = "30"
        Return form
    End Function

    ''' <summary>Registers the staff member Fill fills in.</summary>
    Private Shared Function Register(ByVal nid As String, ByVal n As String, ByVal ParamArray answers() As DialogResult) As List(Of String)
        Dim form = Fill(nid, n)
        Return Answering(Sub() form.Button1.PerformClick(), answers)
    End Function

    <Fact>
    Public Sub RegisteringSavesOneRowAndRegisteringAgainReplacesIt()
        Ui.Run(Sub()
                   Assert.Empty(LogIn("admin", "admin"))
                   Assert.Equal({Sure, Saved}, Register("111", "Sara", DialogResult.Yes))
                   Assert.True(parastari.My.MyProject.Forms.MDIParent1.GroupBox1.Visible)
                   ' The row takes pid 5 from ICU and et formal from es, and is stored with stat
                   ' Active and endw "-".
                   Assert.Equal("5|Sina|Sara|formal|30|12|Active|-", Sql("SELECT CONCAT_WS('|', pid, hn, n, et, ag, jm, stat, endw) FROM person"))
                   ' Registering the same nid again asks the replace question first, with no
                   ' separate confirmation, and Yes overwrites n with Zahra.
                   Assert.Equal({"برای این ماه قبلا اطلاعات وارد شده ایا میخواهید جایگزین شود؟", Saved}, Register("111", "Zahra", DialogResult.Yes))
               End Sub)
        Assert.Equal("Zahra", Sql("SELECT GROUP_CONCAT(n) FROM person"))
    End Sub

    <Fact>
    Public Sub ReplacingWithAnAgeThatIsNoNumberKeepsTheOldRow()
        Ui.Run(Sub()
                   Assert.Empty(LogIn("admin", "admin"))
                   Assert.Equal({Sure, Saved}, Register("111", "Sara", DialogResult.Yes))
                   Dim form = Fill("111", "Zahra")
                   form.ag.Text = ""
                   ' An empty ag is rejected only after the replace question is answered Yes, so
                   ' the row still holds Sara.
                   Assert.Equal({"برای این ماه قبلا اطلاعات وارد شده ایا میخواهید جایگزین شود؟", "در ورود اطلاعات دقت نمایید"}, Answering(Sub() form.Button1.PerformClick(), DialogResult.Yes))
               End Sub)
        Assert.Equal("Sara", Sql("SELECT GROUP_CONCAT(n) FROM person"))
    End Sub

    <Fact>
    Public Sub TheOriginCentreTheDegreeAndTheJobCategoryAreEachChosenOnTheirOwn()
        Sql("INSERT INTO resh (rsh) VALUES ('midwifery')")
        Ui.Run(Sub()
                   Assert.Empty(LogIn("admin", "admin"))
                   Dim form = Fill("111", "Sara")
                   ' Each combo box is given focus before its selection is set, as a user would do
                   ' it, so each choice is made on its own.
                   For Each choice In {Tuple.Create(form.hhn, "Razi"), Tuple.Create(form.ComboBox6, "midwifery"), Tuple.Create(form.resh, "nursing")}
                       choice.Item1.Focus()
                       choice.Item1.SelectedIndex = choice.Item1.FindStringExact(choice.Item2)
                   Next
                   form.Button1.Focus()
                   ' Choosing hhn does not change the hospital grid, so Sina stays the picked
                   ' hospital.
                   Assert.Equal({"Razi", "Sina"}, Column(form.DataGridView1, 0))
                   Assert.Equal({Sure, Saved}, Answering(Sub() form.Button1.PerformClick(), DialogResult.Yes))
               End Sub)
        ' hn stays Sina, resh comes from ComboBox6 as midwifery, and jresh comes from the resh box
        ' as nursing.
        Assert.Equal("5|Sina|midwifery|nursing", Sql("SELECT CONCAT_WS('|', pid, hn, resh, jresh) FROM person"))
    End Sub

    <Fact>
    Public Sub AnEmptyRequiredFieldSavesNothing()
        Ui.Run(Sub()
                   Assert.Empty(LogIn("admin", "admin"))
                   ' An empty n is reported before any confirmation, and no row is written.
                   Assert.Equal({"لطفا اطلاعات را تکمیل کنید"}, Register("111", ""))
               End Sub)
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM person"))
    End Sub

    <Fact>
    Public Sub OnANewDatabaseTheSeededListsLetStaffBeRegistered()
        Sql("DELETE FROM es")
        Sql("DELETE FROM resh")
        ' Empties es and resh, then runs parastari.sql from the test output folder so that only
        ' its seeded entries remain.
        Sql(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "parastari.sql")))
        Ui.Run(Sub()
                   Assert.Empty(LogIn("admin", "admin"))
                   Assert.Equal({Sure, Saved}, Register("111", "Sara", DialogResult.Yes))
               End Sub)
        ' The saved person takes its et and resh from the entries that parastari.sql seeds.
        Assert.Equal("رسمی|پرستاری", Sql("SELECT CONCAT_WS('|', et, resh) FROM person"))
    End Sub

    ''' <summary>The national ids the staff report lists for a user.</summary>
    Private Shared Function Report(ByVal usr As String, ByVal pass As String) As String()
        Dim listed As String() = Nothing
        Ui.Run(Sub()
                   Assert.Empty(LogIn(usr, pass))
                   listed = Column(OpenChild(Of parastari.personalreport)(parastari.My.MyProject.Forms.MDIParent1.personalreportButton).DataGridView1, 0)
               End Sub)
        Return listed
    End Function

    <Fact>
    Public Sub StaffReportShowsWhatTheUserMaySee()
        ' Seeds one person in each ward: 5 and 6 for Sina, and 3 for Razi.
        Sql("INSERT INTO person (nid, n, pid, hn) VALUES ('1', 'a', '5', 'Sina'), ('2', 'b', '6', 'Sina'), ('3', 'c', '3', 'Razi')")
        ' admin sees every person in the order inserted.
        Assert.Equal({"1", "2", "3"}, Report("admin", "admin"))
        ' razi sees only the person in Razi's ward.
        Assert.Equal({"3"}, Report("razi", "pw"))
        ' nurse sees only ward 5, so the person in Sina's ward 6 is not listed.
        Assert.Equal({"1"}, Report("nurse", "pw"))
    End Sub
End Class
