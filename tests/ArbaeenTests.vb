''' <summary>
''' Drives the day-record dialog and the record-editing dialog from the main window's menu, logged
''' in as admin. The constructor seeds two hospitals and leaves arbaeen empty. Record fills one
''' day's counts and returns the texts shown on saving. Delete picks Razi in the editing dialog and
''' answers the confirmation as told.
''' </summary>
Public Class ArbaeenTests

    Public Sub New()
        Sql("DELETE FROM hospital")
        Sql("DELETE FROM part")
        Sql("DELETE FROM arbaeen")
        Sql("INSERT INTO hospital (hn, typ) VALUES ('Razi', 'general'), ('Sina', 'general')")
    End Sub

    ''' <summary>
    ''' Records day 10 of month 2 of 1403 for Sina from the main window's menu, as the administrator of
    ''' every hospital: 3 men and 2 women, 4 Iranians and 1 foreigner, pd outcomes and tr causes.
    ''' </summary>
    Private Shared Function Record(ByVal pd As String, ByVal tr As String) As List(Of String)
        Dim texts As List(Of String) = Nothing
        Dim main = parastari.My.MyProject.Forms.MDIParent1
        WithDialog(Of parastari.addarbaeendata)(Sub() main.addarbaeendataToolStripMenuItem.PerformClick(),
            Sub(form)
                Pick(form.DataGridView1, "Sina")
                form.y.Text = "1403"
                form.m.SelectedItem = "2"
                form.d.SelectedItem = "10"
                ' These 21 count boxes are all set to 0 first, so only the values set below
                ' contribute to the totals.
                For Each box In {form.men, form.women, form.ir, form.kh, form.pd, form.pb, form.ps, form.pt, form.ccu, form.icu, form.op, form.ez, form.zo, form.dt, form.fot, form.tr, form.mf, form.h, form.zz, form.tnfs, form.sy}
                    box.Text = "0"
                Next
                form.men.Text = "3"
                form.women.Text = "2"
                form.ir.Text = "4"
                form.kh.Text = "1"
                form.pd.Text = pd
                form.tr.Text = tr
                ' The totals are checked before saving: sums is men plus women, 3 + 2 = 5, and
                ' sumn is ir plus kh, 4 + 1 = 5. Because every other box is 0, sumf equals pd and
                ' sume equals tr.
                Assert.Equal({"5", "5", pd, tr}, {form.sums.Text, form.sumn.Text, form.sumf.Text, form.sume.Text})
                texts = Answering(Sub() form.Button1.PerformClick())
            End Sub)
        Return texts
    End Function

    <Fact>
    Public Sub ADayWhoseTotalsAgreeIsRecordedOnce()
        Ui.Run(Sub()
                   Assert.Empty(LogIn("admin", "admin"))
                   ' With all four totals at 5, the day is saved and the shown texts are "0"
                   ' followed by the saved notice.
                   Assert.Equal({"0", "ثبت شد"}, Record("5", "5"))
                   ' Saving the same hospital and date a second time is refused with a single
                   ' message.
                   Assert.Equal({"برای این تاریخ قبلا اطلاعات ثبت کرده اید در صورت لزوم با پشتیبانی تماس بگیرید"}, Record("5", "5"))
               End Sub)
        ' Exactly one row exists, holding the entered counts, the four totals of 5, and the
        ' logged-in user's name in usr.
        Assert.Equal("Sina|1403|2|10|3|2|5|4|1|5|5|0|5|5|0|5|Ali  Karimi", Sql("SELECT CONCAT_WS('|', hn, y, m, d, men, women, sums, ir, kh, sumn, pd, pb, sumf, tr, mf, sume, usr) FROM arbaeen"))
        ' regtim is filled in on saving even though the form has no box for it.
        Assert.NotEqual("", Sql("SELECT regtim FROM arbaeen"))
    End Sub

    <Fact>
    Public Sub TotalsThatDisagreeRecordNothing()
        Ui.Run(Sub()
                   Assert.Empty(LogIn("admin", "admin"))
                   ' pd is 4 while the other totals are 5, so the totals disagree and no row is
                   ' written.
                   Assert.Equal({"0", "امار ثبت شده همخوانی ندارد"}, Record("4", "5"))
               End Sub)
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM arbaeen"))
    End Sub

    Private Shared Function Delete(ByVal answer As DialogResult) As List(Of String)
        Dim texts As List(Of String) = Nothing
        Ui.Run(Sub()
                   Assert.Empty(LogIn("admin", "admin"))
                   WithDialog(Of parastari.editarabaeen)(Sub() parastari.My.MyProject.Forms.MDIParent1.editarabaeenToolStripMenuItem.PerformClick(),
                       Sub(form)
                           ' Razi's record is the one picked, so a confirmed delete removes only
                           ' Razi's row.
                           Pick(form.DataGridView1, "Razi")
                           texts = Answering(Sub() form.Button1.PerformClick(), answer)
                       End Sub)
               End Sub)
        Return texts
    End Function

    <Fact>
    Public Sub DeletingWhenNoRecordIsListedWarns()
        Ui.Run(Sub()
                   Assert.Empty(LogIn("admin", "admin"))
                   WithDialog(Of parastari.editarabaeen)(Sub() parastari.My.MyProject.Forms.MDIParent1.editarabaeenToolStripMenuItem.PerformClick(),
                       Sub(form) Assert.Equal({"آیا مطمعن هستید؟", "در ورود اطلاعات دقت نمایید"}, Answering(Sub() form.Button1.PerformClick(), DialogResult.Yes)))
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletingTheSelectedRecordRemovesItOnYesOnly()
        Sql("INSERT INTO arbaeen (hn, y, m, d) VALUES ('Sina', 1403, 2, 10), ('Razi', 1403, 2, 11)")
        ' Answering No leaves both rows in place, and answering Yes removes only Razi's row,
        ' leaving Sina's.
        Assert.Equal({"آیا مطمعن هستید؟"}, Delete(DialogResult.No))
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM arbaeen"))
        Assert.Equal({"آیا مطمعن هستید؟", "حذف شد"}, Delete(DialogResult.Yes))
        Assert.Equal("Sina", Sql("SELECT GROUP_CONCAT(hn) FROM arbaeen"))
    End Sub
End Class
