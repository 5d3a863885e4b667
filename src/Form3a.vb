Public Class Form3a

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim DNgoai, dTrong As Double
        If Not DocO(TextBox1, DNgoai) OrElse Not DocO(TextBox2, dTrong) Then Exit Sub
        Dim bang As Double(,) = DocBang(DataGridView1)
        If bang Is Nothing Then Exit Sub
        ' The surface tension acts along both rims of the ring: F - P = σ π (D + d).
        Dim sigma(bang.GetUpperBound(0)) As Double
        For i As Integer = 0 To bang.GetUpperBound(0)
            sigma(i) = (bang(i, 1) - bang(i, 0)) / (Math.PI * (DNgoai + dTrong))
        Next
        Form3b.RichTextBox1.Text = KetQua("σ", sigma, "N/m")
        Form3b.Show()
    End Sub
End Class
