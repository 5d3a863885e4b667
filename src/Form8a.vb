''' <summary>
''' Divides each row's time by the count n from TextBox2 to get a period T, then computes g = 4π² l
''' / T² with l from TextBox1. Form8b shows T's report above g's. For example, l = 1, n = 10 and 20
''' s give T = 2 and g ≈ 9.87.
''' </summary>
Public Class Form8a

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim l, n As Double
        If Not DocO(TextBox1, l) OrElse Not DocO(TextBox2, n) Then Exit Sub
        Dim bang As Double(,) = DocBang(DataGridView1)
        If bang Is Nothing Then Exit Sub
        ' T = 2π √(l / g), so g = 4π² l / T².
        Dim T(bang.GetUpperBound(0)), gi(bang.GetUpperBound(0)) As Double
        For i As Integer = 0 To bang.GetUpperBound(0)
            T(i) = bang(i, 0) / n
            gi(i) = 4 * Math.PI ^ 2 * l / T(i) ^ 2
        Next
        Form8b.RichTextBox1.Text = KetQua("T", T, "s") & vbLf & KetQua("g", gi, "m/s²")
        Form8b.Show()
    End Sub
End Class
