''' <summary>
''' Collects one day's counts, entered in four groups of text boxes, keeps a live total for each
''' group, and saves them as a single arbaeen row. On load it fills the arbaeen, part and hospital
''' tables, narrowing part and hospital by values held in MDIParent1 and login. Each TextChanged
''' handler recomputes its group's total from every box in that group: men and women into sums, ir
''' and kh into sumn, eleven boxes into sumf, and six boxes into sume. Button1 checks through daychk
''' that no row exists yet for hn on the y/m/d date and requires the four totals to match. It then
''' inserts the row, stamped with the current time and MDIParent1.nnl.Text.
''' </summary>
Public Class addarbaeendata

    ''' <summary>
    ''' Loads the tables the form's bound controls draw from. The steps run from broadest to
    ''' narrowest, so the query that matches the user's level is the last Fill into each table.
    ''' </summary>
    Private Sub addarbaeendata_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.ArbaeenTableAdapter.Fill(Me.DataSet10.arbaeen)

        Me.PartTableAdapter.Fill(Me.DataSet2.part)
        ' When admin.Text is "admin", this repeats the unfiltered part load, so the part table
        ' stays complete.
        If MDIParent1.admin.Text = "admin" Then
            Me.PartTableAdapter.Fill(Me.DataSet2.part)
        End If
        Me.HospitalTableAdapter.Fill(Me.DataSet1.hospital)
        ' Any hosp value other than "admin" reloads both hospital and part with only the rows for
        ' the name in login.hosp.Text. The test reads MDIParent1.hosp, but the filter value comes
        ' from login.
        If MDIParent1.hosp.Text <> "admin" Then
            Me.HospitalTableAdapter.FillByhosname(Me.DataSet1.hospital, login.hosp.Text)
            Me.PartTableAdapter.FillByhospname(Me.DataSet2.part, login.hosp.Text)
        End If
        ' With neither flag set to "admin", part is narrowed once more by FillBypid, using
        ' admin.Text and partid.Text, after the hospital-level load above.
        If MDIParent1.admin.Text <> "admin" And MDIParent1.hosp.Text <> "admin" Then
            Me.PartTableAdapter.FillBypid(Me.DataSet2.part, MDIParent1.admin.Text, MDIParent1.partid.Text)
        End If

    End Sub

    Private Sub sums_TextChanged(sender As Object, e As EventArgs) Handles sums.TextChanged

    End Sub

    ''' <summary>
    ''' This handler and men_TextChanged compute the same sum, so editing either box refreshes sums
    ''' from the current text of both.
    ''' </summary>
    Private Sub women_TextChanged(sender As Object, e As EventArgs) Handles women.TextChanged
        Try
            ' Example: men "30" and women "20" give sums "50". If either box is empty or not a
            ' number, Convert.ToDecimal throws, the empty Catch swallows it, and sums keeps its
            ' previous text.
            Me.sums.Text = Convert.ToDecimal(Me.men.Text) + Convert.ToDecimal(Me.women.Text)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub men_TextChanged(sender As Object, e As EventArgs) Handles men.TextChanged
        ' Same calculation as women_TextChanged; women is read as it currently stands.
        Try
            Me.sums.Text = Convert.ToDecimal(Me.men.Text) + Convert.ToDecimal(Me.women.Text)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub sumn_TextChanged(sender As Object, e As EventArgs) Handles sumn.TextChanged

    End Sub

    ''' <summary>
    ''' Trim strips surrounding spaces before conversion. An empty or non-numeric ir or kh leaves
    ''' sumn unchanged, just as with sums.
    ''' </summary>
    Private Sub ir_TextChanged(sender As Object, e As EventArgs) Handles ir.TextChanged
        Try
            ' Example: ir "45" and kh "5" give sumn "50".
            Me.sumn.Text = Convert.ToDecimal(Me.ir.Text.Trim) + Convert.ToDecimal(Me.kh.Text.Trim)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub kh_TextChanged(sender As Object, e As EventArgs) Handles kh.TextChanged
        Try
            Me.sumn.Text = Convert.ToDecimal(Me.ir.Text.Trim) + Convert.ToDecimal(Me.kh.Text.Trim)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The sumf total needs all eleven boxes to hold numbers. Until the last one is filled, every
    ''' attempt throws and sumf is not updated. Each of the eleven handlers repeats this exact
    ''' expression, so a box added to the group must be added to all of them and to the Insert in
    ''' Button1_Click.
    ''' </summary>
    Private Sub pd_TextChanged(sender As Object, e As EventArgs) Handles pd.TextChanged
        Try
            ' Example: pd "10", pb "5" and the other nine boxes "0" give sumf "15".
            Me.sumf.Text = Convert.ToDecimal(Me.pd.Text.Trim) + Convert.ToDecimal(Me.pb.Text.Trim) + Convert.ToDecimal(Me.ps.Text.Trim) + Convert.ToDecimal(Me.pt.Text.Trim) + Convert.ToDecimal(Me.ccu.Text.Trim) + Convert.ToDecimal(Me.icu.Text.Trim) + Convert.ToDecimal(Me.op.Text.Trim) + Convert.ToDecimal(Me.ez.Text.Trim) + Convert.ToDecimal(Me.zo.Text.Trim) + Convert.ToDecimal(Me.dt.Text.Trim) + Convert.ToDecimal(Me.fot.Text.Trim)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub pb_TextChanged(sender As Object, e As EventArgs) Handles pb.TextChanged
        Try
            Me.sumf.Text = Convert.ToDecimal(Me.pd.Text.Trim) + Convert.ToDecimal(Me.pb.Text.Trim) + Convert.ToDecimal(Me.ps.Text.Trim) + Convert.ToDecimal(Me.pt.Text.Trim) + Convert.ToDecimal(Me.ccu.Text.Trim) + Convert.ToDecimal(Me.icu.Text.Trim) + Convert.ToDecimal(Me.op.Text.Trim) + Convert.ToDecimal(Me.ez.Text.Trim) + Convert.ToDecimal(Me.zo.Text.Trim) + Convert.ToDecimal(Me.dt.Text.Trim) + Convert.ToDecimal(Me.fot.Text.Trim)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ps_TextChanged(sender As Object, e As EventArgs) Handles ps.TextChanged
        Try
            Me.sumf.Text = Convert.ToDecimal(Me.pd.Text.Trim) + Convert.ToDecimal(Me.pb.Text.Trim) + Convert.ToDecimal(Me.ps.Text.Trim) + Convert.ToDecimal(Me.pt.Text.Trim) + Convert.ToDecimal(Me.ccu.Text.Trim) + Convert.ToDecimal(Me.icu.Text.Trim) + Convert.ToDecimal(Me.op.Text.Trim) + Convert.ToDecimal(Me.ez.Text.Trim) + Convert.ToDecimal(Me.zo.Text.Trim) + Convert.ToDecimal(Me.dt.Text.Trim) + Convert.ToDecimal(Me.fot.Text.Trim)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub pt_TextChanged(sender As Object, e As EventArgs) Handles pt.TextChanged
        Try
            Me.sumf.Text = Convert.ToDecimal(Me.pd.Text.Trim) + Convert.ToDecimal(Me.pb.Text.Trim) + Convert.ToDecimal(Me.ps.Text.Trim) + Convert.ToDecimal(Me.pt.Text.Trim) + Convert.ToDecimal(Me.ccu.Text.Trim) + Convert.ToDecimal(Me.icu.Text.Trim) + Convert.ToDecimal(Me.op.Text.Trim) + Convert.ToDecimal(Me.ez.Text.Trim) + Convert.ToDecimal(Me.zo.Text.Trim) + Convert.ToDecimal(Me.dt.Text.Trim) + Convert.ToDecimal(Me.fot.Text.Trim)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ccu_TextChanged(sender As Object, e As EventArgs) Handles ccu.TextChanged
        Try
            Me.sumf.Text = Convert.ToDecimal(Me.pd.Text.Trim) + Convert.ToDecimal(Me.pb.Text.Trim) + Convert.ToDecimal(Me.ps.Text.Trim) + Convert.ToDecimal(Me.pt.Text.Trim) + Convert.ToDecimal(Me.ccu.Text.Trim) + Convert.ToDecimal(Me.icu.Text.Trim) + Convert.ToDecimal(Me.op.Text.Trim) + Convert.ToDecimal(Me.ez.Text.Trim) + Convert.ToDecimal(Me.zo.Text.Trim) + Convert.ToDecimal(Me.dt.Text.Trim) + Convert.ToDecimal(Me.fot.Text.Trim)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub icu_TextChanged(sender As Object, e As EventArgs) Handles icu.TextChanged
        Try
            Me.sumf.Text = Convert.ToDecimal(Me.pd.Text.Trim) + Convert.ToDecimal(Me.pb.Text.Trim) + Convert.ToDecimal(Me.ps.Text.Trim) + Convert.ToDecimal(Me.pt.Text.Trim) + Convert.ToDecimal(Me.ccu.Text.Trim) + Convert.ToDecimal(Me.icu.Text.Trim) + Convert.ToDecimal(Me.op.Text.Trim) + Convert.ToDecimal(Me.ez.Text.Trim) + Convert.ToDecimal(Me.zo.Text.Trim) + Convert.ToDecimal(Me.dt.Text.Trim) + Convert.ToDecimal(Me.fot.Text.Trim)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub op_TextChanged(sender As Object, e As EventArgs) Handles op.TextChanged
        Try
            Me.sumf.Text = Convert.ToDecimal(Me.pd.Text.Trim) + Convert.ToDecimal(Me.pb.Text.Trim) + Convert.ToDecimal(Me.ps.Text.Trim) + Convert.ToDecimal(Me.pt.Text.Trim) + Convert.ToDecimal(Me.ccu.Text.Trim) + Convert.ToDecimal(Me.icu.Text.Trim) + Convert.ToDecimal(Me.op.Text.Trim) + Convert.ToDecimal(Me.ez.Text.Trim) + Convert.ToDecimal(Me.zo.Text.Trim) + Convert.ToDecimal(Me.dt.Text.Trim) + Convert.ToDecimal(Me.fot.Text.Trim)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ez_TextChanged(sender As Object, e As EventArgs) Handles ez.TextChanged
        Try
            Me.sumf.Text = Convert.ToDecimal(Me.pd.Text.Trim) + Convert.ToDecimal(Me.pb.Text.Trim) + Convert.ToDecimal(Me.ps.Text.Trim) + Convert.ToDecimal(Me.pt.Text.Trim) + Convert.ToDecimal(Me.ccu.Text.Trim) + Convert.ToDecimal(Me.icu.Text.Trim) + Convert.ToDecimal(Me.op.Text.Trim) + Convert.ToDecimal(Me.ez.Text.Trim) + Convert.ToDecimal(Me.zo.Text.Trim) + Convert.ToDecimal(Me.dt.Text.Trim) + Convert.ToDecimal(Me.fot.Text.Trim)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub zo_TextChanged(sender As Object, e As EventArgs) Handles zo.TextChanged
        Try
            Me.sumf.Text = Convert.ToDecimal(Me.pd.Text.Trim) + Convert.ToDecimal(Me.pb.Text.Trim) + Convert.ToDecimal(Me.ps.Text.Trim) + Convert.ToDecimal(Me.pt.Text.Trim) + Convert.ToDecimal(Me.ccu.Text.Trim) + Convert.ToDecimal(Me.icu.Text.Trim) + Convert.ToDecimal(Me.op.Text.Trim) + Convert.ToDecimal(Me.ez.Text.Trim) + Convert.ToDecimal(Me.zo.Text.Trim) + Convert.ToDecimal(Me.dt.Text.Trim) + Convert.ToDecimal(Me.fot.Text.Trim)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dt_TextChanged(sender As Object, e As EventArgs) Handles dt.TextChanged
        Try
            Me.sumf.Text = Convert.ToDecimal(Me.pd.Text.Trim) + Convert.ToDecimal(Me.pb.Text.Trim) + Convert.ToDecimal(Me.ps.Text.Trim) + Convert.ToDecimal(Me.pt.Text.Trim) + Convert.ToDecimal(Me.ccu.Text.Trim) + Convert.ToDecimal(Me.icu.Text.Trim) + Convert.ToDecimal(Me.op.Text.Trim) + Convert.ToDecimal(Me.ez.Text.Trim) + Convert.ToDecimal(Me.zo.Text.Trim) + Convert.ToDecimal(Me.dt.Text.Trim) + Convert.ToDecimal(Me.fot.Text.Trim)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' fot's handler recomputes the whole eleven-term sum, like the others; it does not just add
    ''' fot to the old total.
    ''' </summary>
    Private Sub fot_TextChanged(sender As Object, e As EventArgs) Handles fot.TextChanged
        Try
            Me.sumf.Text = Convert.ToDecimal(Me.pd.Text.Trim) + Convert.ToDecimal(Me.pb.Text.Trim) + Convert.ToDecimal(Me.ps.Text.Trim) + Convert.ToDecimal(Me.pt.Text.Trim) + Convert.ToDecimal(Me.ccu.Text.Trim) + Convert.ToDecimal(Me.icu.Text.Trim) + Convert.ToDecimal(Me.op.Text.Trim) + Convert.ToDecimal(Me.ez.Text.Trim) + Convert.ToDecimal(Me.zo.Text.Trim) + Convert.ToDecimal(Me.dt.Text.Trim) + Convert.ToDecimal(Me.fot.Text.Trim)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' sume adds six boxes: tr, mf, h, zz, tnfs and sy. Like sumf, it stays unchanged until all six
    ''' parse.
    ''' </summary>
    Private Sub tr_TextChanged(sender As Object, e As EventArgs) Handles tr.TextChanged
        Try
            ' Example: tr "20", mf "10" and h, zz, tnfs, sy each "5" give sume "50".
            Me.sume.Text = Convert.ToDecimal(Me.tr.Text.Trim) + Convert.ToDecimal(Me.mf.Text.Trim) + Convert.ToDecimal(Me.h.Text.Trim) + Convert.ToDecimal(Me.zz.Text.Trim) + Convert.ToDecimal(Me.tnfs.Text.Trim) + Convert.ToDecimal(Me.sy.Text.Trim)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub mf_TextChanged(sender As Object, e As EventArgs) Handles mf.TextChanged
        Try
            Me.sume.Text = Convert.ToDecimal(Me.tr.Text.Trim) + Convert.ToDecimal(Me.mf.Text.Trim) + Convert.ToDecimal(Me.h.Text.Trim) + Convert.ToDecimal(Me.zz.Text.Trim) + Convert.ToDecimal(Me.tnfs.Text.Trim) + Convert.ToDecimal(Me.sy.Text.Trim)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub h_TextChanged(sender As Object, e As EventArgs) Handles h.TextChanged
        Try
            Me.sume.Text = Convert.ToDecimal(Me.tr.Text.Trim) + Convert.ToDecimal(Me.mf.Text.Trim) + Convert.ToDecimal(Me.h.Text.Trim) + Convert.ToDecimal(Me.zz.Text.Trim) + Convert.ToDecimal(Me.tnfs.Text.Trim) + Convert.ToDecimal(Me.sy.Text.Trim)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub zz_TextChanged(sender As Object, e As EventArgs) Handles zz.TextChanged
        Try
            Me.sume.Text = Convert.ToDecimal(Me.tr.Text.Trim) + Convert.ToDecimal(Me.mf.Text.Trim) + Convert.ToDecimal(Me.h.Text.Trim) + Convert.ToDecimal(Me.zz.Text.Trim) + Convert.ToDecimal(Me.tnfs.Text.Trim) + Convert.ToDecimal(Me.sy.Text.Trim)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tnfs_TextChanged(sender As Object, e As EventArgs) Handles tnfs.TextChanged
        Try
            Me.sume.Text = Convert.ToDecimal(Me.tr.Text.Trim) + Convert.ToDecimal(Me.mf.Text.Trim) + Convert.ToDecimal(Me.h.Text.Trim) + Convert.ToDecimal(Me.zz.Text.Trim) + Convert.ToDecimal(Me.tnfs.Text.Trim) + Convert.ToDecimal(Me.sy.Text.Trim)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' sy's handler repeats the same six-term expression; keep all six copies identical when
    ''' changing the group.
    ''' </summary>
    Private Sub sy_TextChanged(sender As Object, e As EventArgs) Handles sy.TextChanged
        Try
            Me.sume.Text = Convert.ToDecimal(Me.tr.Text.Trim) + Convert.ToDecimal(Me.mf.Text.Trim) + Convert.ToDecimal(Me.h.Text.Trim) + Convert.ToDecimal(Me.zz.Text.Trim) + Convert.ToDecimal(Me.tnfs.Text.Trim) + Convert.ToDecimal(Me.sy.Text.Trim)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GroupBox3_Enter(sender As Object, e As EventArgs) Handles GroupBox3.Enter

    End Sub

    ''' <summary>
    ''' Saves the entry only when no row exists yet for this hn and date and all four group totals
    ''' agree. Otherwise it shows a warning and the form stays open for correction.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim c As Integer
            ' daychk returns a count for hn on the date built from y, m and d. A non-numeric y, m
            ' or d throws here and reaches the final Catch before anything is saved.
            c = Me.ArbaeenTableAdapter.daychk(Me.hn.Text, Convert.ToDecimal(Me.y.Text), Convert.ToDecimal(Me.m.Text), Convert.ToDecimal(Me.d.Text))
            If c = 0 Then
                ' Shows the count, which is 0 on this path, in a message box before continuing.
                MsgBox(c)
                ' The four totals are compared as text, not as numbers. With the examples above,
                ' all four read "50" and the row is saved, but "50" would not match "50.0". Each
                ' total is whatever its box shows, so a group left stale by a failed parse is
                ' compared by its last good value.
                If (Me.sums.Text = Me.sumn.Text) And (Me.sumn.Text = Me.sumf.Text) And (Me.sumf.Text = Me.sume.Text) Then
                    ' Arguments go in this order: hn, y, m, d, then each group followed by its
                    ' total (men, women, sums; ir, kh, sumn; the eleven boxes, sumf; the six
                    ' boxes, sume), then the current time as a string and MDIParent1.nnl.Text. Any
                    ' box that fails to convert throws before Insert runs, so nothing is inserted.
                    Me.ArbaeenTableAdapter.Insert(Me.hn.Text, Convert.ToDecimal(Me.y.Text), Convert.ToDecimal(Me.m.Text), Convert.ToDecimal(Me.d.Text), Convert.ToDecimal(Me.men.Text), Convert.ToDecimal(Me.women.Text), Convert.ToDecimal(Me.sums.Text), Convert.ToDecimal(Me.ir.Text), Convert.ToDecimal(Me.kh.Text), Convert.ToDecimal(Me.sumn.Text), Convert.ToDecimal(Me.pd.Text), Convert.ToDecimal(Me.pb.Text), Convert.ToDecimal(Me.ps.Text), Convert.ToDecimal(Me.pt.Text), Convert.ToDecimal(Me.ccu.Text), Convert.ToDecimal(Me.icu.Text), Convert.ToDecimal(Me.op.Text), Convert.ToDecimal(Me.ez.Text), Convert.ToDecimal(Me.zo.Text), Convert.ToDecimal(Me.dt.Text), Convert.ToDecimal(Me.fot.Text), Convert.ToDecimal(Me.sumf.Text), Convert.ToDecimal(Me.tr.Text), Convert.ToDecimal(Me.mf.Text), Convert.ToDecimal(Me.h.Text), Convert.ToDecimal(Me.zz.Text), Convert.ToDecimal(Me.tnfs.Text), Convert.ToDecimal(Me.sy.Text), Convert.ToDecimal(Me.sume.Text), DateTime.Now.ToString, MDIParent1.nnl.Text)
                    MsgBox("ثبت شد", MsgBoxStyle.Information, "تاییدیه")
                    ' Closing right after the insert keeps the same entry from being submitted
                    ' again from this form.
                    Me.Close()
                Else
                    MsgBox("امار ثبت شده همخوانی ندارد", MsgBoxStyle.Critical, "هشدار")
                End If
            Else
                ' A nonzero count means a row already exists for hn on that date, so nothing is
                ' saved.
                MsgBox("برای این تاریخ قبلا اطلاعات ثبت کرده اید در صورت لزوم با پشتیبانی تماس بگیرید", MsgBoxStyle.Critical, "هشدار")
            End If
        Catch ex As Exception
            ' One generic message covers every failure in the block, whether a conversion or a
            ' database call threw.
            MsgBox("در ورود اطلاعات دقت کنید", MsgBoxStyle.Critical, "هشدار")
        End Try

    End Sub
End Class
