''' <summary>
''' Loads the bohran and hospital tables when the form opens, then on Button1 inserts one bohran row
''' built from the text fields, a day/month/year date and the hospital value, and closes the form.
''' </summary>
Public Class bohran

    Private Sub bohran_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BohranTableAdapter.Fill(Me.DataSet14.bohran)
        Me.HospitalTableAdapter.Fill(Me.DataSet1.hospital)
        Me.HospitalTableAdapter.Fill(Me.DataSet1.hospital)
        Me.HospitalTableAdapter.Fill(Me.DataSet1.hospital)
        ' Any user other than "admin" has the hospital table refilled with only rows matching the
        ' name in login.hosp.
        If MDIParent1.hosp.Text <> "admin" Then
            Me.HospitalTableAdapter.FillByhosname(Me.DataSet1.hospital, login.hosp.Text)
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Or evaluates every field, and a single empty one blocks the insert.
        If d.Text = "" Or m.Text = "" Or y.Text = "" Or
            bmaj.Text = "" Or bmin.Text = "" Or rep.Text = "" Then
            MsgBox(" در ورود اطلاعات دقت فرمایید")
        Else
            ' Only emptiness is checked, so non-numeric day, month or year text makes
            ' Convert.ToDecimal throw before the insert.
            Me.BohranTableAdapter.Insert(bmaj.Text, bmin.Text, rep.Text, Convert.ToDecimal(d.Text), Convert.ToDecimal(m.Text), Convert.ToDecimal(y.Text), hn.Text, MDIParent1.nnl.Text)

            MsgBox("ثبت شد")
            Me.Close()

        End If

    End Sub


End Class
