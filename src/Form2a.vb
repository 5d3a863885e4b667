Public Class Form2a

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim alpha, s As Double
        If Not DocO(TextBox1, alpha) OrElse Not DocO(TextBox2, s) Then Exit Sub
        Dim t As Double(,) = DocBang(DataGridView1)
        If t Is Nothing Then Exit Sub
        ' Sliding from rest: s = a t² / 2, and a = g (sin α - μ cos α).
        Dim mu(t.GetUpperBound(0)) As Double
        For i As Integer = 0 To t.GetUpperBound(0)
            Dim a As Double = 2 * s / t(i, 0) ^ 2
            mu(i) = Math.Tan(Rad(alpha)) - a / (g * Math.Cos(Rad(alpha)))
        Next
        Form2b.RichTextBox1.Text = KetQua("μ", mu, "")
        Form2b.Show()
    End Sub
End Class
