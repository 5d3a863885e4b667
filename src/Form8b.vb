Imports System.IO
''' <summary>
''' Result window that works as a small text editor; all menu actions act on RichTextBox1 only.
''' </summary>
Public Class Form8b

    Private Sub LưuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuToolStripMenuItem.Click
        Dim frsave As New SaveFileDialog() ' khởi tạo được trỏ để lưu file

        frsave.Filter = "Tệp văn bản (*.rtf) | *.rtf" '*.rtf là phần mở rộng của file muốn lưu

        frsave.ShowDialog() '  hiển thị hộp thoại Lưu


        ' ShowDialog's result is not checked, so Cancel is caught here because a new dialog leaves
        ' FileName empty.
        If frsave.FileName = "" Then Exit Sub '  thoát nếu không có tên file


        Try ' xử lý lỗi khi ghi file

            ' Passing False overwrites an existing file. Encoding.Unicode writes UTF-16 with a
            ' byte order mark, and only the plain Text is saved, not RTF formatting.
            Using fs1 As New StreamWriter(frsave.FileName, False, System.Text.Encoding.Unicode)  'tạo tệp frsave.FileName để ghi nội dung của RichTextBox1
                'trong đó: fs1 sử dụng để thao tác đến nội dung trên file frsave.FileName. Đồng thời cho phép đè file.
                'mã hóa văn bản là dạng hỗ trợ song ngữ   Encoding.Unicode hoặc Vitens là dạng chỉ hỗ trợ tiếng việt 

                fs1.Write(RichTextBox1.Text) 'ghi xuống từng dòng

            End Using

        Catch ex As Exception

            MsgBox("Hãy nhập tên văn bản ")

        Finally

            FileClose(1)

        End Try
    End Sub

    Private Sub MớiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MớiToolStripMenuItem.Click
        ' trở lại trang trống để nhập dữ liệu mới
        RichTextBox1.Clear()

    End Sub

    Private Sub MởToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MởToolStripMenuItem.Click
        ' mở file
        Dim FS1 As StreamReader
        Dim fs As OpenFileDialog = New OpenFileDialog()  'khai báo biến fs có kiểu truy xuất là OpenFileDialog

        fs.Filter = "Tệp văn bản (*rtf) | *.rtf"    'lọc loại file muốn mở
        'dấu "|" chỉ định Filter được đọc 2 lần, lần 1 là mô tả về loại tệp sẽ được hiển thị để người sử dụng chọn 
        'dạng Văn bản(*.rtf); là đuôi mở rộng của file đó 

        fs.ShowDialog()           'Hiển thị hộp thoại Open

        If fs.FileName = "" Then Exit Sub  '  thoát nếu không có tên file


        'Tạo một đối tượng cho phép đọc nội dung bên trong file có tên đã chọn 

        ' kiểm tra lỗi khi mở tệp 
        Try

            ' StreamReader detects the byte order mark, so UTF-16 files saved by Lưu read back
            ' correctly. Files without one are read as UTF-8.
            FS1 = New StreamReader(fs.FileName) ' tạo ra đối tượng để mở tệp đã xác định trong cửa sổ openfiledialog
            'trong đó: FS1 sử dụng để thao tác đến nội dung trên file fs.FileName

            RichTextBox1.Text = FS1.ReadToEnd() 'Đọc nội dung của File vào RichTextBox1

        Catch ex As Exception

            MsgBox("Lỗi mở file", MsgBoxStyle.OkOnly)

        Finally

            ' FS1 stays Nothing if the constructor throws, so the check avoids a null call here.
            If FS1 IsNot Nothing Then FS1.Close()

        End Try
    End Sub

    Private Sub LưuNhưToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuNhưToolStripMenuItem.Click
        'Lưu với một tên mới được nhập vào khi ta click tiếp vào Menu
        Dim fs As SaveFileDialog = New SaveFileDialog

        fs.Filter = "Text File (*.rtf) | *.rtf" '"dấu | chỉ định filter đọc 2 lần"  lần 1 là mô tả về loại tệp sẽ đc hiện thị ,ng sử dụng chọ phần này

        fs.ShowDialog()  'hiển thị hộp thoại Lưu

        If fs.FileName = "" Then Exit Sub ' hoàn thành công việc  nếu không có tên tệp 

        Try
            ' Writes UTF-16 with a byte order mark, like Lưu, so Mở reads it back unchanged.
            System.IO.File.WriteAllText(fs.FileName, RichTextBox1.Text, System.Text.Encoding.Unicode)

        Catch ex As Exception

            MsgBox("Hãy nhập tên văn bản mới")

        Finally

            FileClose(1)

        End Try
    End Sub

    Private Sub ThoátToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThoátToolStripMenuItem.Click
        Close()

    End Sub

    Private Sub HoànTácCtrlZToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoànTácCtrlZToolStripMenuItem.Click
        RichTextBox1.Undo()

    End Sub

    Private Sub LàmLạiCtrlYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LàmLạiCtrlYToolStripMenuItem.Click
        RichTextBox1.Redo()

    End Sub

    Private Sub SaoCtrlCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaoCtrlCToolStripMenuItem.Click
        RichTextBox1.Copy()

    End Sub

    Private Sub DánCtrlVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DánCtrlVToolStripMenuItem.Click
        RichTextBox1.Paste()

    End Sub

    Private Sub PhôngToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhôngToolStripMenuItem.Click
        Try

            Dim frf As New FontDialog()  'khởi tạo FontDialog 

            ' The font is applied only on OK. Cancel keeps the current font.
            If frf.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' Setting Font on the control changes all text, not just the selection.
                RichTextBox1.Font = frf.Font 'thuộc tính Font của RichTextBox1 là Font người dùng chọn trong FontDialog

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CắtCtrlXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CắtCtrlXToolStripMenuItem.Click
        RichTextBox1.Cut()

    End Sub

    Private Sub ChọnHếtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChọnHếtToolStripMenuItem.Click
        RichTextBox1.SelectAll()

    End Sub
End Class
