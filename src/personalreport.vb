''' <summary>
''' Loads person rows into DataSet8 when the form opens, choosing the fill query by the text of the
''' parent form's admin and hosp fields. Once the form is disposed, the parent's GroupBox1 is shown
''' again.
''' </summary>
Public Class personalreport

    Private Sub personalreport_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        MDIParent1.GroupBox1.Visible = True

    End Sub

    Private Sub personalreport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.PersonTableAdapter.FillByfull(Me.DataSet8.person)
        If MDIParent1.admin.Text = "admin" Then
            Me.PersonTableAdapter.FillByfull(Me.DataSet8.person)
        End If
        ' This test reads MDIParent1.hosp, but the query values come from login.hosp. When both
        ' hosp and admin differ from "admin", the hospital-and-partid fill runs last.
        If MDIParent1.hosp.Text <> "admin" Then
            Me.PersonTableAdapter.FillByhospname(Me.DataSet8.person, login.hosp.Text)
            If MDIParent1.admin.Text <> "admin" Then
                Me.PersonTableAdapter.FillByhospandpaid(Me.DataSet8.person, login.hosp.Text, MDIParent1.partid.Text)
            End If

        End If
    End Sub

End Class
