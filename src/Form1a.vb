''' <summary>
''' Turns a fall distance s and each row's time t into g = 2 s / t², so that s = 0.9 and t = 0.3
''' give 20, and reports all trials through KetQua in Form1b.
''' </summary>
Public Class Form1a

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim s As Double
        If Not DocO(TextBox1, s) Then Exit Sub
        Dim t As Double(,) = DocBang(DataGridView1)
        If t Is Nothing Then Exit Sub
        ' Free fall from rest: s = g t² / 2.
        Dim gi(t.GetUpperBound(0)) As Double
        For i As Integer = 0 To t.GetUpperBound(0)
            gi(i) = 2 * s / t(i, 0) ^ 2
        Next
        Form1b.RichTextBox1.Text = KetQua("g", gi, "m/s²")
        Form1b.Show()
    End Sub
End Class
