''' <summary>
''' Each trial's λ is a (from TextBox1) times the row's second cell, divided by its first cell.
''' KetQua's report goes to Form11b, and unreadable input ends the click after the reader's message.
''' </summary>
Public Class Form11a

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim a As Double
        If Not DocO(TextBox1, a) Then Exit Sub
        Dim bang As Double(,) = DocBang(DataGridView1)
        If bang Is Nothing Then Exit Sub
        Dim lambda(bang.GetUpperBound(0)) As Double
        For i As Integer = 0 To bang.GetUpperBound(0)
            lambda(i) = a * bang(i, 1) / bang(i, 0)
        Next
        Form11b.RichTextBox1.Text = KetQua("λ", lambda, "m")
        Form11b.Show()
    End Sub
End Class
