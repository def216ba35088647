''' <summary>
''' Drives addpart through the main window's button and checks the messages it shows and the part
''' rows it writes. The constructor clears and reseeds hospital, part and PARTTYP, so every test
''' starts from the same two hospitals, two ward types and two wards.
''' </summary>
Public Class AddpartTests

    Private Const Incomplete As String = "لطفا اطلاعات را تکمیل کنید"
    Private Const Sure As String = "آیا مطمعن هستید"
    Private Const Saved As String = "اطلاعات ثبت شد"

    Public Sub New()
        Sql("DELETE FROM hospital")
        Sql("DELETE FROM part")
        Sql("DELETE FROM PARTTYP")
        Sql("INSERT INTO hospital (hn, typ) VALUES ('Razi', 'general'), ('Sina', 'general')")
        Sql("INSERT INTO PARTTYP (PTYP) VALUES ('General'), ('ICU')")
        ' The largest seeded pid is 7, which the saving tests build on, and the Razi ward is there
        ' to show that only the picked hospital's wards are listed.
        Sql("INSERT INTO part (pid, hn, pn, stat, ptyp) VALUES ('7', 'Sina', 'Old', 'Active', 'General'), ('3', 'Razi', 'Lab', 'Active', 'General')")
    End Sub

    ''' <summary>Opens addpart from the main window's button, as a user would, on the hospital Sina.</summary>
    Private Shared Function OpenOnSina() As parastari.addpart
        Dim form = OpenChild(Of parastari.addpart)(parastari.My.MyProject.Forms.MDIParent1.addpartButton)
        Pick(form.DataGridView1, "Sina")
        Return form
    End Function

    Private Shared Sub AddWard(ByVal pn As String, ByVal listed() As String)
        Dim form = OpenOnSina()
        ' The second grid lists only Sina's wards, in order, so Razi's Lab never appears, and each
        ' new ward is appended after the earlier ones.
        Assert.Equal(listed, Column(form.DataGridView2, 1))
        form.pn.Text = pn
        form.stat.SelectedItem = "Active"
        Pick(form.DataGridView3, "ICU")
        ' Answering Yes to the confirmation gives the confirmation text followed by the saved
        ' notice.
        Assert.Equal({Sure, Saved}, Answering(Sub() form.Button2.PerformClick(), DialogResult.Yes))
        ' A successful save disposes the form, and the main window shows GroupBox1 again.
        Assert.True(form.IsDisposed)
        Assert.True(parastari.My.MyProject.Forms.MDIParent1.GroupBox1.Visible)
    End Sub

    <Fact>
    Public Sub AddingTwoWardsSavesThemUnderTheNextIds()
        Ui.Run(Sub()
                   AddWard("ICU 1", {"Old"})
                   AddWard("ICU 2", {"Old", "ICU 1"})
               End Sub)
        ' Each new ward takes the next pid above the largest one present: 7 + 1 = 8 for ICU 1,
        ' then 9 for ICU 2.
        Assert.Equal("8|Sina|ICU 1|Active|ICU", Sql("SELECT CONCAT_WS('|', pid, hn, pn, stat, ptyp) FROM part WHERE pn = 'ICU 1'"))
        Assert.Equal("9", Sql("SELECT pid FROM part WHERE pn = 'ICU 2'"))
    End Sub

    <Fact>
    Public Sub AnEmptyWardNameSavesNothing()
        Ui.Run(Sub()
                   Dim form = OpenOnSina()
                   form.stat.SelectedItem = "Active"
                   ' No answer is supplied because the missing name is reported before any
                   ' confirmation, and the form stays open for correction.
                   Assert.Equal({Incomplete}, Answering(Sub() form.Button2.PerformClick()))
                   Assert.False(form.IsDisposed)
               End Sub)
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM part"))
    End Sub

    <Fact>
    Public Sub DeactivatingAndActivatingTheSelectedWardUpdatesItsStat()
        ' Adds a third ward for Sina with pid 8, so the grid lists Old and then Surgery.
        Sql("INSERT INTO part (pid, hn, pn, stat, ptyp) VALUES ('8', 'Sina', 'Surgery', 'Active', 'General')")
        Ui.Run(Sub()
                   Dim form = OpenOnSina()
                   Pick(form.DataGridView2, "Surgery")
                   Assert.Equal({Sure, Saved}, Answering(Sub() form.Button1.PerformClick(), DialogResult.Yes))
                   Assert.Equal("Deactive", Sql("SELECT stat FROM part WHERE pn = 'Surgery'"))
                   ' Column 2 holds stat, and the grid is refreshed after the update, so only
                   ' Surgery shows Deactive.
                   Assert.Equal({"Active", "Deactive"}, Column(form.DataGridView2, 2))
                   Pick(form.DataGridView2, "Surgery")
                   Assert.Equal({Sure, Saved}, Answering(Sub() form.Button3.PerformClick(), DialogResult.Yes))
                   Assert.Equal({"Active", "Active"}, Column(form.DataGridView2, 2))
               End Sub)
        ' Only the picked ward's stat changes, and Old stays Active through both updates.
        Assert.Equal("Active", Sql("SELECT stat FROM part WHERE pn = 'Old'"))
    End Sub
End Class
