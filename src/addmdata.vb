''' <summary>
''' Records one ward's monthly figures for a year and month and shows the figures already stored for
''' it. Load fills three typed datasets for the ward, hospital and figures, then narrows them by the
''' role values on MDIParent1 and the hospital name from login. Button1_Click checks the fields,
''' asks the user to confirm, and either inserts a row or replaces the row already stored for that
''' month. Closing the form makes MDIParent1's GroupBox1 visible again.
''' </summary>
Public Class addmdata

    ''' <summary>
    ''' This runs on every disposal, so GroupBox1 comes back even when the form is closed without
    ''' saving.
    ''' </summary>
    Private Sub addmdata_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        MDIParent1.GroupBox1.Visible = True
    End Sub

    ''' <summary>
    ''' Later fills of the same table replace earlier ones, so what the grids finally show depends
    ''' on the role checks below.
    ''' </summary>
    Private Sub addmdata_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.PartdataTableAdapter.FillBypart(Me.DataSet3.partdata, pid.Text)
        Me.PartTableAdapter.Fill(Me.DataSet2.part)
        If (MDIParent1.admin.Text = "admin") Then
            Me.PartTableAdapter.Fill(Me.DataSet2.part)

        End If
        Me.HospitalTableAdapter.Fill(Me.DataSet1.hospital)
        Me.PartdataTableAdapter.FillBypart(Me.DataSet3.partdata, pid.Text)

        ' When hosp is not "admin", the hospital and part tables keep only the hospital named in
        ' login.
        If (MDIParent1.hosp.Text <> "admin") Then
            Me.HospitalTableAdapter.FillByhosname(Me.DataSet1.hospital, login.hosp.Text)
            Me.PartTableAdapter.FillByhospname(Me.DataSet2.part, login.hosp.Text)
        End If
        ' Only when both role values differ from "admin" is the part table narrowed again, to the
        ' one ward given by admin and partid.
        If (MDIParent1.admin.Text <> "admin") And (MDIParent1.hosp.Text <> "admin") Then
            Me.PartTableAdapter.FillBypid(Me.DataSet2.part, MDIParent1.admin.Text, MDIParent1.partid.Text)
        End If


    End Sub


    Private Sub hn_TextChanged(sender As System.Object, e As System.EventArgs) Handles hn.TextChanged
        ' This refills the part table on every keystroke, using the current hospital name as the
        ' filter.
        Me.PartTableAdapter.FillByhosnameandstat(Me.DataSet2.part, hn.Text)

    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub pid_TextChanged(sender As System.Object, e As System.EventArgs) Handles pid.TextChanged

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            ' Only these eight fields are checked here. An empty tsayer, tmoj, tsor, topr or
            ' tlaber fails later in Convert.ToDecimal and ends up in the Catch.
            If y.Text = "" Or m.Text = "" Or tf.Text = "" Or tm.Text = "" Or zm.Text = "" Or gm.Text = "" Or pc.Text = "" Or hpc.Text = "" Then
                MsgBox("لطفا اطلاعات را تکمیل کنید", MsgBoxStyle.Critical, "هشدار")
                Exit Sub
            End If
            If MsgBox("آیا مطمعن هستید", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "ثبت اطلاعات") = MsgBoxResult.Yes Then
                ' A count above zero means this ward already has figures for this month. For
                ' example, if y is 1400 and m is 5 and that month is stored, the user is asked
                ' whether to replace it. Answering No writes nothing and leaves the form open.
                If PartdataTableAdapter.chkforrepeat(pid.Text, Convert.ToDecimal(y.Text), Convert.ToDecimal(m.Text)) > 0 Then
                    If MsgBox("برای این ماه قبلا اطلاعات وارد شده ایا میخواهید جایگزین شود؟", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                        ' Deleting this ward's rows for the year and month first leaves only the
                        ' newly inserted row; the figures are converted before, so one that is no
                        ' number stops here with nothing deleted.
                        Dim figures() As Decimal = {Convert.ToDecimal(tf.Text), Convert.ToDecimal(tm.Text), Convert.ToDecimal(zm.Text), Convert.ToDecimal(gm.Text), Convert.ToDecimal(pc.Text), Convert.ToDecimal(hpc.Text), Convert.ToDecimal(tsayer.Text), Convert.ToDecimal(tmoj.Text), Convert.ToDecimal(tsor.Text), Convert.ToDecimal(topr.Text), Convert.ToDecimal(tlaber.Text)}
                        PartdataTableAdapter.DeleteQuery(pid.Text, Convert.ToDecimal(y.Text), Convert.ToDecimal(m.Text))
                        PartdataTableAdapter.Insert(pid.Text, Convert.ToDecimal(y.Text), Convert.ToDecimal(m.Text), figures(0), figures(1), figures(2), figures(3), figures(4), figures(5), figures(6), figures(7), figures(8), figures(9), figures(10), hn.Text)
                        MsgBox("اطلاعات جایگزین شد", MsgBoxStyle.Information, "ثبت داده")
                        Me.Close()
                        Me.PartdataTableAdapter.FillBypart(Me.DataSet3.partdata, pid.Text)
                        MDIParent1.GroupBox1.Visible = True

                    End If
                Else
                    ' The conversions run while the arguments are built, so any non-numeric figure
                    ' throws before Insert and no row is written.
                    Me.PartdataTableAdapter.Insert(pid.Text, Convert.ToDecimal(y.Text), Convert.ToDecimal(m.Text), Convert.ToDecimal(tf.Text), Convert.ToDecimal(tm.Text), Convert.ToDecimal(zm.Text), Convert.ToDecimal(gm.Text), Convert.ToDecimal(pc.Text), Convert.ToDecimal(hpc.Text), Convert.ToDecimal(tsayer.Text), Convert.ToDecimal(tmoj.Text), Convert.ToDecimal(tsor.Text), Convert.ToDecimal(topr.Text), Convert.ToDecimal(tlaber.Text), hn.Text)
                    MsgBox("اطلاعات ثبت شد", MsgBoxStyle.Information, "ثبت داده")
                    Me.Close()
                    MDIParent1.GroupBox1.Visible = True
                    Me.PartdataTableAdapter.FillBypart(Me.DataSet3.partdata, pid.Text)

                End If
            End If


        Catch ex As Exception
            ' Any exception, whether a bad number or a database error, shows this one message and
            ' leaves the form open.
            MsgBox("در ورود اطلاعات دقت نمایید", MsgBoxStyle.Critical, " توجه")

        End Try
    End Sub
End Class
