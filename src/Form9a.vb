Public Class Form9a

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim f As Double
        If Not DocO(TextBox1, f) Then Exit Sub
        Dim l As Double(,) = DocBang(DataGridView1)
        If l Is Nothing Then Exit Sub
        ' Two neighbouring resonances lie half a wavelength apart: λ = 2 (l2 - l1), v = λ f.
        Dim v(l.GetUpperBound(0)) As Double
        For i As Integer = 0 To l.GetUpperBound(0)
            v(i) = 2 * f * (l(i, 1) - l(i, 0))
        Next
        Form9b.RichTextBox1.Text = KetQua("v", v, "m/s")
        Form9b.Show()
    End Sub
End Class
