Public Class Form6a

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim N, d As Double
        If Not DocO(TextBox1, N) OrElse Not DocO(TextBox2, d) Then Exit Sub
        Dim bang As Double(,) = DocBang(DataGridView1)
        If bang Is Nothing Then Exit Sub
        ' The needle turns by α where the coil's field 4π·10⁻⁷ N I / d equals B tan α.
        Dim B(bang.GetUpperBound(0)) As Double
        For i As Integer = 0 To bang.GetUpperBound(0)
            B(i) = 4 * Math.PI * 0.0000001 * N * bang(i, 0) / (d * Math.Tan(Rad(bang(i, 1))))
        Next
        Form6b.RichTextBox1.Text = KetQua("B", B, "T")
        Form6b.Show()
    End Sub
End Class
