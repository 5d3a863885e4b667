' A menu-driven plain-text editor built around one RichTextBox, whose contents are the only state
' the handlers share. The file menu clears the box, loads a chosen file into it, writes its text
' to a chosen path, or closes the form. The edit menu hands undo, redo, clipboard and select-all
' to the control itself, and the format menu sets the control's font. Both save handlers write
' UTF-16, so their output reads back through the open handler.
Imports System.IO

Public Class Form3b

    '-------------------------- Tệp ---------------------
    '-------------------- Lưu
    Private Sub LưuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuToolStripMenuItem.Click
        Dim sfilena As New SaveFileDialog

        sfilena.Filter = "Tệp văn bản (*.rtf) | *.rtf"
        sfilena.ShowDialog()
        ' The dialog result is not checked; a cancelled new dialog leaves FileName empty, so this
        ' test is what skips writing.
        If sfilena.FileName <> "" Then
            Try
                ' False overwrites any existing file instead of appending, and Using closes the
                ' writer even when Write throws.
                Using txtline As New StreamWriter(sfilena.FileName, False, System.Text.Encoding.Unicode)
                    ' Text holds only the characters, so fonts and formatting are not written.
                    txtline.Write(RichTextBox1.Text)
                End Using
            Catch ex As Exception
                ' Any exception lands here, whatever its cause, such as a denied or invalid path.
                MsgBox("Hãy nhập tên văn bản ")
            Finally
                FileClose(1)
            End Try
        End If
    End Sub
    '----------------- Mới
    Private Sub MớiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MớiToolStripMenuItem.Click
        ' Nothing is saved or confirmed first, so unsaved text is discarded.
        RichTextBox1.Clear()
    End Sub
    '---------------- Mở
    Private Sub MởToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MởToolStripMenuItem.Click
        Dim readtext As StreamReader
        Dim ofilena As New OpenFileDialog

        ofilena.Filter = "Tệp văn bản (*rtf) | *.rtf"
        ofilena.ShowDialog()
        If ofilena.FileName <> "" Then
            Try
                ' With no encoding given, StreamReader still detects a byte order mark, so UTF-16
                ' files from the save handlers decode correctly, and files without one are read as
                ' UTF-8.
                readtext = New StreamReader(ofilena.FileName)

                ' Kieu du lieu khi chay van ban:
                RichTextBox1.Text = readtext.ReadToEnd()
            Catch ex As Exception
                MsgBox("Lỗi mở file")
            Finally
                ' The check covers the case where the constructor threw, for example on a missing
                ' file, and no reader was ever created.
                If readtext IsNot Nothing Then readtext.Close()
            End Try
        End If
    End Sub
    '------------------- Lưu như
    Private Sub LưuNhưToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuNhưToolStripMenuItem.Click
        Dim sfilena As New SaveFileDialog

        sfilena.Filter = "Text File (*.rtf) | *.rtf"
        sfilena.ShowDialog()

        If sfilena.FileName <> "" Then
            Try
                ' Writes UTF-16 with a byte order mark, like Lưu, so Mở reads it back unchanged.
                System.IO.File.WriteAllText(sfilena.FileName, RichTextBox1.Text, System.Text.Encoding.Unicode)
            Catch ex As Exception
                MsgBox("Hãy nhập tên văn bản mới")
            Finally
                FileClose(1)
            End Try
        End If
    End Sub
    '------------- Thoát
    Private Sub ThoátToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThoátToolStripMenuItem.Click
        Me.Close()
    End Sub

    '--------------------  Soạn thảo ---------------------
    '------------------ Undo
    Private Sub HoànTácCtrlZToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoànTácCtrlZToolStripMenuItem.Click
        ' Undo and Redo use the control's own edit history.
        RichTextBox1.Undo()
    End Sub
    '------------------ Redo
    Private Sub LàmLạiCtrlYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LàmLạiCtrlYToolStripMenuItem.Click
        RichTextBox1.Redo()
    End Sub

    ' Cut
    Private Sub CắtCtrlXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CắtCtrlXToolStripMenuItem.Click
        ' Cut, Copy and Paste go through the system clipboard.
        RichTextBox1.Cut()
    End Sub
    '--------- Copy
    Private Sub SaoCtrlCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaoCtrlCToolStripMenuItem.Click
        RichTextBox1.Copy()
    End Sub
    '-------- Dán
    Private Sub DánCtrlVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DánCtrlVToolStripMenuItem.Click
        RichTextBox1.Paste()
    End Sub
    '------------- Chọn hết
    Private Sub ChọnHếtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChọnHếtToolStripMenuItem.Click
        RichTextBox1.SelectAll()
    End Sub

    '--------------------- Đinh dạng --------------------
    '------ Phông
    Private Sub PhôngToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhôngToolStripMenuItem.Click
        Try
            Dim fd As New FontDialog
            ' Font applies to the whole control, not just the selection; cancelling leaves it
            ' unchanged, and any exception is ignored by the empty Catch.
            If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then RichTextBox1.Font = fd.Font
        Catch ex As Exception
        End Try
    End Sub
End Class
