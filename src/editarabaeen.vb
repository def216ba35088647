Public Class editarabaeen

      Private Sub editarabaeen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Me.ArbaeenTableAdapter.Fill(Me.DataSet10.arbaeen)

End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("آیا مطمعن هستید؟", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Try
                ' The text boxes follow the selected grid row through their bindings, so empty or
                ' non-numeric date text (no row listed) throws here and the Catch warns.
                Me.ArbaeenTableAdapter.DeleteQuery(hn.Text, Convert.ToDecimal(y.Text), Convert.ToDecimal(m.Text), Convert.ToDecimal(d.Text))
                MsgBox("حذف شد")
                Me.Close()
            Catch ex As Exception
                MsgBox("در ورود اطلاعات دقت نمایید", MsgBoxStyle.Critical, " توجه")
            End Try
        End If
    End Sub
End Class
