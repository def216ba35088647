''' <summary>
''' Drives the monthly-figures form addmdata and the figures report datareport through the main
''' window's buttons. The constructor seeds two hospitals and three active wards: ER under Razi, and
''' ICU and Lab under Sina. Fill picks Sina, ward ICU, month 5 of 1402 and sets the figure boxes.
''' Enter clicks save with the given answers, and Report logs in and reads the report grid's column
''' 1.
''' </summary>
Public Class FiguresTests

    Private Const Sure As String = "آیا مطمعن هستید"

    Public Sub New()
        Sql("DELETE FROM hospital")
        Sql("DELETE FROM part")
        Sql("DELETE FROM partdata")
        Sql("INSERT INTO hospital (hn, typ) VALUES ('Razi', 'general'), ('Sina', 'general')")
        Sql("INSERT INTO part (pid, hn, pn, stat, ptyp) VALUES ('3', 'Razi', 'ER', 'Active', 'General'), ('5', 'Sina', 'ICU', 'Active', 'ICU'), ('6', 'Sina', 'Lab', 'Active', 'General')")
    End Sub

    ''' <summary>Fills in the figures of ward ICU of Sina for month 5 of 1402, every one the given text but tf.</summary>
    Private Shared Function Fill(ByVal tf As String, ByVal others As String) As parastari.addmdata
        Dim form = OpenChild(Of parastari.addmdata)(parastari.My.MyProject.Forms.MDIParent1.addmdataButton)
        Pick(form.DataGridView1, "Sina")
        ' Only Sina's wards are listed after Sina is picked, so Razi's ER does not appear.
        Assert.Equal({"ICU", "Lab"}, Column(form.DataGridView2, 0))
        Pick(form.DataGridView2, "ICU")
        form.y.SelectedItem = "1402"
        form.m.SelectedItem = "5"
        form.tf.Text = tf
        ' Ten boxes besides tf get the same text, and the test below expects each of them to be
        ' stored as given.
        For Each box In {form.tm, form.zm, form.gm, form.pc, form.hpc, form.tsayer, form.tmoj, form.tsor, form.topr, form.tlaber}
            box.Text = others
        Next
        Return form
    End Function

    ''' <summary>Enters the figures Fill fills in.</summary>
    Private Shared Function Enter(ByVal tf As String, ByVal others As String, ByVal ParamArray answers() As DialogResult) As List(Of String)
        Dim form = Fill(tf, others)
        Return Answering(Sub() form.Button1.PerformClick(), answers)
    End Function

    <Fact>
    Public Sub EnteringAMonthSavesOneRowAndEnteringItAgainReplacesIt()
        Ui.Run(Sub()
                   Assert.Empty(LogIn("admin", "admin"))
                   Assert.Equal({Sure, "اطلاعات ثبت شد"}, Enter("10", "2", DialogResult.Yes))
                   Assert.True(parastari.My.MyProject.Forms.MDIParent1.GroupBox1.Visible)
                   ' The row takes pid 5 from the picked ICU ward and hn from the picked hospital.
                   ' It stores tf as 10 and the ten other figures as 2, with topr stored in the
                   ' toper column.
                   Assert.Equal("5|1402|5|10|2|2|2|2|2|2|2|2|2|2|Sina", Sql("SELECT CONCAT_WS('|', pid, y, m, tf, tm, zm, gm, pc, hpc, tsayer, tmoj, tsor, toper, tlaber, hn) FROM partdata"))
                   ' Entering the same ward and month again asks a second question, and two Yes
                   ' answers replace the existing row.
                   Assert.Equal({Sure, "برای این ماه قبلا اطلاعات وارد شده ایا میخواهید جایگزین شود؟", "اطلاعات جایگزین شد"}, Enter("20", "2", DialogResult.Yes, DialogResult.Yes))
               End Sub)
        ' One row remains, and it holds the replacement tf of 20.
        Assert.Equal("20", Sql("SELECT GROUP_CONCAT(tf) FROM partdata"))
    End Sub

    <Fact>
    Public Sub ReplacingWithAnEmptyBedCountKeepsTheOldMonth()
        Ui.Run(Sub()
                   Assert.Empty(LogIn("admin", "admin"))
                   Assert.Equal({Sure, "اطلاعات ثبت شد"}, Enter("10", "2", DialogResult.Yes))
                   Dim form = Fill("20", "2")
                   ' Emptying tsayer lets the replace question appear, but the replacement then
                   ' fails.
                   form.tsayer.Text = ""
                   Assert.Equal({Sure, "برای این ماه قبلا اطلاعات وارد شده ایا میخواهید جایگزین شود؟", "در ورود اطلاعات دقت نمایید"}, Answering(Sub() form.Button1.PerformClick(), DialogResult.Yes, DialogResult.Yes))
               End Sub)
        ' The failed replacement leaves the first month's row and its tf of 10 unchanged.
        Assert.Equal("10", Sql("SELECT GROUP_CONCAT(tf) FROM partdata"))
    End Sub

    <Fact>
    Public Sub AnEmptyFigureOrABedCountThatIsNoNumberSavesNothing()
        Ui.Run(Sub()
                   Assert.Empty(LogIn("admin", "admin"))
                   ' An empty tf is reported before any confirmation, so no answer is needed.
                   Assert.Equal({"لطفا اطلاعات را تکمیل کنید"}, Enter("", "2"))
                   ' "x" passes the completeness check, and the error appears only after the
                   ' confirmation is answered Yes.
                   Assert.Equal({Sure, "در ورود اطلاعات دقت نمایید"}, Enter("10", "x", DialogResult.Yes))
               End Sub)
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM partdata"))
    End Sub

    ''' <summary>The ward ids of the rows the figures report lists for a user.</summary>
    Private Shared Function Report(ByVal usr As String, ByVal pass As String) As String()
        Dim listed As String() = Nothing
        Ui.Run(Sub()
                   Assert.Empty(LogIn(usr, pass))
                   listed = Column(OpenChild(Of parastari.datareport)(parastari.My.MyProject.Forms.MDIParent1.datareportButton).DataGridView1, 1)
               End Sub)
        Return listed
    End Function

    <Fact>
    Public Sub FiguresReportShowsWhatTheUserMaySee()
        ' Seeds three figure rows: two for Sina's wards 5 and 6, and one for Razi's ward 3.
        Sql("INSERT INTO partdata (pid, y, m, hn) VALUES ('5', 1402, 1, 'Sina'), ('6', 1402, 1, 'Sina'), ('3', 1402, 1, 'Razi')")
        ' admin sees every row in the order inserted.
        Assert.Equal({"5", "6", "3"}, Report("admin", "admin"))
        ' razi sees only Razi's row.
        Assert.Equal({"3"}, Report("razi", "pw"))
        ' nurse sees only ward 5, the ward that LoginTests shows nurse belongs to.
        Assert.Equal({"5"}, Report("nurse", "pw"))
    End Sub
End Class
