Public Class Form4a

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim d As Double
        If Not DocO(TextBox1, d) Then Exit Sub
        Dim bang As Double(,) = DocBang(DataGridView1)
        If bang Is Nothing Then Exit Sub
        ' A drop falls when its weight m g / n equals the tension σ π d along the tube's rim.
        Dim sigma(bang.GetUpperBound(0)) As Double
        For i As Integer = 0 To bang.GetUpperBound(0)
            sigma(i) = bang(i, 1) * g / (bang(i, 0) * Math.PI * d)
        Next
        Form4b.RichTextBox1.Text = KetQua("σ", sigma, "N/m")
        Form4b.Show()
    End Sub
End Class
