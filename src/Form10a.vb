''' <summary>
''' Computes a wavelength λ = a i / D for each trial, with a and D from TextBox1 and TextBox2 and
''' each i from the first cell of a table row. BuocSong serves both buttons. Button1 passes it
''' DataGridView1 and writes a red-light report to Form10b, while Button2 passes it DataGridView2
''' and writes a blue-light report to Form10c. When DocO or DocBang has already shown its message,
''' BuocSong returns Nothing and the click ends without touching either result window.
''' </summary>
Public Class Form10a

    ''' <summary>
    ''' λ = a i / D for each fringe spacing in the table; Nothing after the message when an entry
    ''' is missing.
    ''' </summary>
    Private Function BuocSong(ByVal bang As DataGridView) As Double()
        Dim a, D As Double
        If Not DocO(TextBox1, a) OrElse Not DocO(TextBox2, D) Then Return Nothing
        Dim i As Double(,) = DocBang(bang)
        If i Is Nothing Then Return Nothing
        Dim lambda(i.GetUpperBound(0)) As Double
        For k As Integer = 0 To i.GetUpperBound(0)
            lambda(k) = a * i(k, 0) / D
        Next
        Return lambda
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim lambda As Double() = BuocSong(DataGridView1)
        If lambda Is Nothing Then Exit Sub
        Form10b.RichTextBox1.Text = "Ánh sáng đỏ" & vbLf & KetQua("λ", lambda, "m")
        Form10b.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim lambda As Double() = BuocSong(DataGridView2)
        If lambda Is Nothing Then Exit Sub
        Form10c.RichTextBox1.Text = "Ánh sáng xanh" & vbLf & KetQua("λ", lambda, "m")
        Form10c.Show()
    End Sub
End Class
