''' <summary>
''' Fills hospital and homecare data on load, then on button click checks that eight text boxes are
''' non-empty, inserts one homecare row and closes the form.
''' </summary>
Public Class addhomecare

    Private Sub addhomecare_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HospitalTableAdapter.Fill(Me.DataSet1.hospital)
        Me.HomecareTableAdapter.Fill(Me.DataSet13.homecare)
        Me.HospitalTableAdapter.Fill(Me.DataSet1.hospital)
        ' Any user other than "admin" gets the hospital table refilled through FillByhosname with
        ' login.hosp.Text.
        If MDIParent1.hosp.Text <> "admin" Then
            Me.HospitalTableAdapter.FillByhosname(Me.DataSet1.hospital, login.hosp.Text)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If d.Text = "" Or m.Text = "" Or y.Text = "" Or pn.Text = "" Or doc.Text = "" Or ta.Text = "" Or tel.Text = "" Or hn.Text = "" Then
            MsgBox(" در ورود اطلاعات دقت فرمایید")
        Else
            ' Non-numeric text in d, m or y makes Convert.ToDecimal throw, so nothing is inserted.
            ' The seventh value comes from MDIParent1.nnl.Text rather than from hn.
            Me.HomecareTableAdapter.Insert(Convert.ToDecimal(d.Text), Convert.ToDecimal(m.Text), Convert.ToDecimal(y.Text), pn.Text, doc.Text, ta.Text, MDIParent1.nnl.Text, tel.Text)
            MsgBox("ثبت شد")
            Me.Close()
        End If
    End Sub
End Class
