''' <summary>
''' Loads part records into DataSet3.partdata when the form opens, narrowing them by hospital and
''' part id according to MDIParent1's admin and hosp labels, and makes MDIParent1's GroupBox1
''' visible again once the form is disposed.
''' </summary>
Public Class datareport

    Private Sub datareport_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        MDIParent1.GroupBox1.Visible = True
    End Sub

    Private Sub datareport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.PartdataTableAdapter.Fill(Me.DataSet3.partdata)
        If MDIParent1.admin.Text = "admin" Then
            Me.PartdataTableAdapter.Fill(Me.DataSet3.partdata)
        End If
        ' The condition tests MDIParent1.hosp, but the hospital value passed to both narrowed
        ' fills comes from login.hosp.
        If MDIParent1.hosp.Text <> "admin" Then
            Me.PartdataTableAdapter.FillByhospname(Me.DataSet3.partdata, login.hosp.Text)
            ' Only when both the hosp and admin labels differ from "admin" does the query also
            ' filter by MDIParent1.partid.
            If MDIParent1.admin.Text <> "admin" Then
                Me.PartdataTableAdapter.FillByhospandpid(Me.DataSet3.partdata, login.hosp.Text, MDIParent1.partid.Text)
            End If
        End If
    End Sub
End Class
