''' <summary>
''' Holds two independent calculations, each with its own table, button and result window. Button1
''' gives n = sin i / sin r from angles in degrees in DataGridView1 and reports to Form7b. Button2
''' gives f = d d' / (d + d') from DataGridView2 and reports to Form7c, so a negative d' can yield a
''' negative f.
''' </summary>
Public Class Form7a

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim bang As Double(,) = DocBang(DataGridView1)
        If bang Is Nothing Then Exit Sub
        Dim n(bang.GetUpperBound(0)) As Double
        For i As Integer = 0 To bang.GetUpperBound(0)
            n(i) = Math.Sin(Rad(bang(i, 0))) / Math.Sin(Rad(bang(i, 1)))
        Next
        Form7b.RichTextBox1.Text = KetQua("n", n, "")
        Form7b.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim bang As Double(,) = DocBang(DataGridView2)
        If bang Is Nothing Then Exit Sub
        ' Lens formula 1/f = 1/d + 1/d', the signs typed with the distances.
        Dim f(bang.GetUpperBound(0)) As Double
        For i As Integer = 0 To bang.GetUpperBound(0)
            f(i) = bang(i, 0) * bang(i, 1) / (bang(i, 0) + bang(i, 1))
        Next
        Form7c.RichTextBox1.Text = KetQua("f", f, "m")
        Form7c.Show()
    End Sub
End Class
