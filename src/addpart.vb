' Adds rows to the part table and switches an existing part between Active and Deactive, through
' typed table adapters that are filled when the form loads. Typing in hn narrows the part list to
' that hospital name. Button2 inserts a new row and closes the form. Button1 and Button3 update
' the status of the row matched by hn and Label4, then refill the list so the change shows.
Imports System.Data.SqlClient
Public Class addpart

    ''' <summary>
    ''' This handler also runs after Me.Close in Button2, so the parent group box reappears however
    ''' the form ends.
    ''' </summary>
    Private Sub addpart_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        MDIParent1.GroupBox1.Visible = True
    End Sub

    Private Sub addpart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PARTTYPTableAdapter.Fill(Me.DataSet12.PARTTYP)
        Me.PartTableAdapter.Fill(Me.DataSet2.part)
        Me.HospitalTableAdapter.Fill(Me.DataSet1.hospital)

    End Sub

    Private Sub hn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hn.TextChanged

        ' This runs on every keystroke, so each typed character queries the part table again with
        ' the partial name.
        PartTableAdapter.FillByhospname(Me.DataSet2.part, hn.Text)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' PTYP is not checked here, so a new row can be inserted with an empty type.
            If hn.Text = "" Or pn.Text = "" Or stat.Text = "" Then
                MsgBox("لطفا اطلاعات را تکمیل کنید", MsgBoxStyle.Critical, "هشدار")
                Exit Sub
            End If

            If MsgBox("آیا مطمعن هستید", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ثبت اطلاعات") = MsgBoxResult.Yes Then
                ' The id comes from makeid just before the insert; any exception goes to the Catch
                ' below, and the form stays open.
                PartTableAdapter.Insert(PartTableAdapter.makeid.ToString, hn.Text, pn.Text, stat.Text, PTYP.Text)
                MsgBox("اطلاعات ثبت شد", MsgBoxStyle.Information, "ثبت داده")
                Me.Close()
                MDIParent1.GroupBox1.Visible = True
            End If
        Catch ex As Exception
            MsgBox("در ورود اطلاعات دقت نمایید", MsgBoxStyle.Critical, " توجه")
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If hn.Text = "" Then
            MsgBox("لطفا اطلاعات را تکمیل کنید", MsgBoxStyle.Critical, "هشدار")
            Exit Sub
        End If

        If MsgBox("آیا مطمعن هستید", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ثبت اطلاعات") = MsgBoxResult.Yes Then
            ' The row is chosen by hn and Label4 together, and the list is reloaded afterwards to
            ' show the new status.
            PartTableAdapter.updateStat("Deactive", hn.Text, Label4.Text)
            MsgBox("اطلاعات ثبت شد", MsgBoxStyle.Information, "ثبت داده")
            PartTableAdapter.FillByhospname(Me.DataSet2.part, hn.Text)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If hn.Text = "" Then
            MsgBox("لطفا اطلاعات را تکمیل کنید", MsgBoxStyle.Critical, "هشدار")
            Exit Sub
        End If

        If MsgBox("آیا مطمعن هستید", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ثبت اطلاعات") = MsgBoxResult.Yes Then
            PartTableAdapter.updateStat("Active", hn.Text, Label4.Text)
            MsgBox("اطلاعات ثبت شد", MsgBoxStyle.Information, "ثبت داده")
            PartTableAdapter.FillByhospname(Me.DataSet2.part, hn.Text)
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
