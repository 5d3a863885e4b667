''' <summary>
''' Data processing shared by the calculation windows: reading the measurements and writing each
''' result with its mean, absolute error and relative error.
''' </summary>
Module XuLiSoLieu
    Public Const g As Double = 9.8

    ''' <summary>
    ''' Reads a number typed once; False after the message when the box is empty or not a number.
    ''' </summary>
    Public Function DocO(ByVal o As TextBox, ByRef x As Double) As Boolean
        If Not IsNumeric(o.Text) Then
            MsgBox("Ô nhập liệu còn trống hoặc không phải là số")
            Return False
        End If
        x = CDbl(o.Text)
        Return True
    End Function

    ''' <summary>
    ''' Reads the table, a row a trial and the new-row line skipped; Nothing after the message when
    ''' a cell is empty or not a number, or when there is no trial.
    ''' </summary>
    Public Function DocBang(ByVal bang As DataGridView) As Double(,)
        Dim n As Integer = 0
        For Each hang As DataGridViewRow In bang.Rows
            If Not hang.IsNewRow Then n += 1
        Next
        If n = 0 Then
            MsgBox("Bảng chưa có số liệu của lần đo nào")
            Return Nothing
        End If
        Dim so(n - 1, bang.ColumnCount - 1) As Double
        For i As Integer = 0 To n - 1
            For j As Integer = 0 To bang.ColumnCount - 1
                Dim o As Object = bang.Rows(i).Cells(j).Value
                If Not IsNumeric(o) Then
                    MsgBox("Ô ở lần đo " & (i + 1) & " còn trống hoặc không phải là số")
                    Return Nothing
                End If
                so(i, j) = CDbl(o)
            Next
        Next
        Return so
    End Function

    Public Function Rad(ByVal doDo As Double) As Double
        Return doDo * Math.PI / 180
    End Function

    Public Function HienSo(ByVal x As Double) As String
        Return x.ToString("G4")
    End Function

    ''' <summary>
    ''' The report of one result from its value in every trial: mean, absolute error (the mean of
    ''' the deviations), relative error in percent, and the result line.
    ''' </summary>
    Public Function KetQua(ByVal ten As String, ByVal x() As Double, ByVal donVi As String) As String
        Dim tb As Double = 0
        For Each xi As Double In x
            tb += xi
        Next
        tb /= x.Length
        Dim sai As Double = 0
        For Each xi As Double In x
            sai += Math.Abs(xi - tb)
        Next
        sai /= x.Length
        If donVi <> "" Then donVi = " " & donVi
        Return "Giá trị trung bình: " & ten & ChrW(&H304) & " = " & HienSo(tb) & donVi & vbLf & _
            "Sai số tuyệt đối: Δ" & ten & " = " & HienSo(sai) & donVi & vbLf & _
            "Sai số tỉ đối: δ" & ten & " = " & HienSo(sai / Math.Abs(tb) * 100) & " %" & vbLf & _
            "Kết quả: " & ten & " = " & HienSo(tb) & " ± " & HienSo(sai) & donVi & vbLf
    End Function
End Module
