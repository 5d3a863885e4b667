''' <summary>
''' Fits U = E - I (R0 + r) to the (I, U) rows by least squares, with R0 from TextBox1. Because the
''' slope divides by Sxx, a table whose currents all equal the first row's, a single row included,
''' is refused with a message first. E is the intercept Utb - slope · Itb, and r is -slope - R0.
''' Rows (0.1, 1.25), (0.2, 1), (0.3, 0.75) give slope -2.5 and E = 1.5, and with R0 = 2 they give r
''' = 0.5. Form5b gets these two numbers alone, with no error figures.
''' </summary>
Public Class Form5a

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim R0 As Double
        If Not DocO(TextBox1, R0) Then Exit Sub
        Dim bang As Double(,) = DocBang(DataGridView1)
        If bang Is Nothing Then Exit Sub
        ' U = E - I (R0 + r) is fitted over the trials by least squares, which needs two trials at
        ' two different currents.
        Dim n As Integer = bang.GetLength(0)
        Dim dongKhacNhau As Boolean = False
        For i As Integer = 1 To n - 1
            If bang(i, 0) <> bang(0, 0) Then dongKhacNhau = True
        Next
        If Not dongKhacNhau Then
            MsgBox("Cần ít nhất hai lần đo với cường độ dòng điện khác nhau")
            Exit Sub
        End If
        Dim Itb, Utb As Double
        For i As Integer = 0 To n - 1
            Itb += bang(i, 0) / n
            Utb += bang(i, 1) / n
        Next
        Dim Sxy, Sxx As Double
        For i As Integer = 0 To n - 1
            Sxy += (bang(i, 0) - Itb) * (bang(i, 1) - Utb)
            Sxx += (bang(i, 0) - Itb) ^ 2
        Next
        Dim suatDienDong As Double = Utb - Sxy / Sxx * Itb
        Dim dienTroTrong As Double = -Sxy / Sxx - R0
        Form5b.RichTextBox1.Text = "Suất điện động: E = " & HienSo(suatDienDong) & " V" & vbLf & _
            "Điện trở trong: r = " & HienSo(dienTroTrong) & " Ω" & vbLf
        Form5b.Show()
    End Sub
End Class
