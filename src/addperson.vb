''' <summary>
''' A data-entry form that records a person against a hospital and ward in the person table. On load
''' it fills the lookup tables, narrowing hospitals and wards to the logged-in hospital or ward
''' unless the login is "admin". Button1 checks the required fields and asks the person table
''' adapter how many rows already hold this nid and pid. It then inserts a new row, or deletes and
''' re-inserts it after the user agrees, closes the form, and shows GroupBox1 on the MDI parent
''' again.
''' </summary>
Public Class addperson

    ''' <summary>
    ''' Setting DialogResult before Close lets a caller that opened the form with ShowDialog read
    ''' which button ended it.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs however the form goes away, so the parent's GroupBox1 comes back even when the form is
    ''' closed without saving.
    ''' </summary>
    Private Sub addperson_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        MDIParent1.GroupBox1.Visible = True
    End Sub

    Private Sub addperson_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These broad fills run first, so the hospital- and ward-limited queries below run last
        ' for the hospital and part tables.
        Me.PersonTableAdapter.Fill(Me.DataSet8.person)
        Me.EsTableAdapter.Fill(Me.DataSet7.es)
        Me.TtTableAdapter.Fill(Me.DataSet6.tt)
        Me.ReshTableAdapter.Fill(Me.DataSet4.resh)
        Me.HospitalTableAdapter.Fill(Me.DataSet1.hospital)
        ' The ward list starts filtered by the hospital name currently in hn.
        Me.PartTableAdapter.FillByhosnameandstat(Me.DataSet2.part, hn.Text)

        ' Only a non-"admin" hospital login is narrowed to its own hospital and wards; a
        ' non-"admin" user is narrowed further to the ward given by partid.
        If MDIParent1.hosp.Text <> "admin" Then
            Me.HospitalTableAdapter.FillByhosname(Me.DataSet1.hospital, login.hosp.Text)
            Me.PartTableAdapter.FillByhospname(Me.DataSet2.part, login.hosp.Text)
            If MDIParent1.admin.Text <> "admin" Then
                Me.PartTableAdapter.FillBypid(Me.DataSet2.part, MDIParent1.admin.Text, MDIParent1.partid.Text)
            End If
        End If


    End Sub

    Private Sub hn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hn.TextChanged
        ' The ward list is refetched on every change to hn, so the wards offered always belong to
        ' the hospital typed or chosen there.
        Me.PartTableAdapter.FillByhosnameandstat(Me.DataSet2.part, hn.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            ' An empty ag passes this check, but Convert.ToDecimal then throws and the catch below
            ' shows its message with nothing inserted.
            If nid.Text = "" Or n.Text = "" _
            Or ln.Text = "" Or mob.Text = "" _
            Or fn.Text = "" Or se.Text = "" Or et.Text = "" Or jm.Text = "" Then
                ' Shows a critical warning and writes nothing.
                MsgBox("لطفا اطلاعات را تکمیل کنید", MsgBoxStyle.Critical, "هشدار")
            Else
                ' A count above 0 (this nid is already in this ward) leads to the replace prompt;
                ' 0 takes the plain insert path.
                If Me.PersonTableAdapter.chkforentery(nid.Text, pid.Text) > 0 Then

                    ' Answering No leaves the existing row in place and keeps the form open.
                    If MsgBox("برای این ماه قبلا اطلاعات وارد شده ایا میخواهید جایگزین شود؟", vbYesNo + vbQuestion) = vbYes Then
                        ' Delete runs before Insert so the new row takes the place of the old one
                        ' for this nid and pid; ag and jm are converted first, so a value that is no
                        ' number stops here with nothing deleted.
                        Dim age As Decimal = Convert.ToDecimal(ag.Text), months As Decimal = Convert.ToDecimal(jm.Text)
                        Me.PersonTableAdapter.DeleteQuery(nid.Text, pid.Text)
                        ' Arguments follow the person column order of the hidden grid; ComboBox6
                        ' (degree) fills resh and resh.Text (job category) jresh, stat gets
                        ' "Active" and endw "-".
                        Me.PersonTableAdapter.Insert(nid.Text, n.Text, ln.Text, mob.Text, fn.Text, tt.Text, _
                                                     sh.Text, md.Text, ComboBox6.Text, ta.Text, phon.Text, _
                                                     pcod.Text, ad.Text, age, _
                                                     se.Text, et.Text, de.Text, months, _
                                                     post.Text, resh.Text, pid.Text, "Active", "-", hn.Text)
                        MsgBox("اطلاعات ثبت شد", vbInformation, "ثبت داده")
                        Me.Close()
                        Me.PersonTableAdapter.Fill(Me.DataSet8.person)
                        MDIParent1.GroupBox1.Visible = True

                    End If
                Else

                    ' Answering No writes nothing and keeps the form open for changes.
                    If MsgBox("آیا مطمعن هستید", vbYesNo + vbQuestion, "ثبت اطلاعات") = vbYes Then

                        ' ag and jm are converted inside the call, so a value that is not a number
                        ' throws before Insert runs and nothing is written.
                        PersonTableAdapter.Insert(nid.Text, n.Text, ln.Text, mob.Text, fn.Text, tt.Text, _
                                                     sh.Text, md.Text, ComboBox6.Text, ta.Text, phon.Text, _
                                                     pcod.Text, ad.Text, Convert.ToDecimal(ag.Text), _
                                                     se.Text, et.Text, de.Text, Convert.ToDecimal(jm.Text), _
                                                     post.Text, resh.Text, pid.Text, "Active", "-", hn.Text)
                        MsgBox("اطلاعات ثبت شد", vbInformation, "ثبت داده")
                        ' The form closes before the table is refilled, and the later GroupBox1
                        ' line repeats what the Disposed handler does.
                        Me.Close()
                        Me.PersonTableAdapter.Fill(Me.DataSet8.person)
                        MDIParent1.GroupBox1.Visible = True

                    End If
                End If
            End If

        Catch ex As Exception
            ' Every failure lands here with the same generic message, whether from a number
            ' conversion or from a database call, so the cause is not shown.
            MsgBox("در ورود اطلاعات دقت نمایید", MsgBoxStyle.Critical, " توجه")
        End Try
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub


    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged

    End Sub

    Private Sub post_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles post.SelectedIndexChanged

    End Sub


End Class
