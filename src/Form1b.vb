Imports System.IO
Public Class Form1b

    Private Sub LưuToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LưuToolStripMenuItem.Click
        Dim SaveFileDiaLog As New System.Windows.Forms.SaveFileDialog
        SaveFileDiaLog.Filter = "Tệp văn bản (*.rtf) | *.rtf"
        SaveFileDiaLog.ShowDialog()
        ' The dialog's result is not checked; cancelling leaves FileName empty, so this test is
        ' what skips the write.
        If SaveFileDiaLog.FileName <> "" Then
            Try
                ' False overwrites any existing file instead of appending, and Encoding.Unicode
                ' writes UTF-16 with a byte order mark; Using closes the writer even when Write
                ' throws.
                Using FileWriter As New System.IO.StreamWriter(SaveFileDiaLog.FileName, False, System.Text.Encoding.Unicode)
                    ' Only the plain Text property is written, so fonts and other formatting in
                    ' the box are not stored, even though the file gets an .rtf extension.
                    FileWriter.Write(RichTextBox1.Text)
                End Using
            Catch ex As Exception
                ' Every exception from opening or writing lands here and shows the same message.
                MsgBox("Hãy nhập tên văn bản ")
            Finally
                FileClose(1)
            End Try
        End If
    End Sub

    Private Sub MớiToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MớiToolStripMenuItem.Click
        RichTextBox1.Clear()
    End Sub

    Private Sub MởToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MởToolStripMenuItem.Click
        Dim fileserve As StreamReader
        Dim openFile As New System.Windows.Forms.OpenFileDialog
        openFile.Filter = "Tệp văn bản (*rtf) | *.rtf"
        openFile.ShowDialog()
        ' As with saving, a cancelled dialog leaves FileName empty, so nothing is loaded.
        If openFile.FileName <> "" Then
            Try
                ' StreamReader detects the byte order mark, so UTF-16 files written by the two
                ' save handlers decode correctly; files without a mark are read as UTF-8.
                fileserve = New StreamReader(openFile.FileName)
                ' The whole file goes into Text as plain characters, so RTF markup from other
                ' programs shows up literally.
                RichTextBox1.Text = fileserve.ReadToEnd
            Catch ex As Exception
                MsgBox("Lỗi mở file")
            Finally
                ' fileserve stays Nothing when the constructor throws, for example on a missing
                ' file, so Close is called only on a reader that was actually created.
                If fileserve IsNot Nothing Then
                    fileserve.Close()
                End If
            End Try
        End If
    End Sub

    Private Sub LưuNhưToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LưuNhưToolStripMenuItem.Click
        Dim savefile As New System.Windows.Forms.SaveFileDialog
        savefile.Filter = "Text File (*.rtf) | *.rtf"
        savefile.ShowDialog()
        If savefile.FileName <> "" Then
            Try
                ' Writes UTF-16 with a byte order mark, like Lưu, so Mở reads it back unchanged.
                System.IO.File.WriteAllText(savefile.FileName, RichTextBox1.Text, System.Text.Encoding.Unicode)
            Catch exp As Exception
                MsgBox("Hãy nhập tên văn bản mới")
            Finally
                FileClose(1)
            End Try
        End If
    End Sub

    Private Sub ThoátToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThoátToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub HoànTácCtrlZToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoànTácCtrlZToolStripMenuItem.Click
        RichTextBox1.Undo()
    End Sub
    Private Sub LàmLạiCtrlYToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LàmLạiCtrlYToolStripMenuItem.Click
        RichTextBox1.Redo()
    End Sub
    Private Sub SaoCtrlCToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaoCtrlCToolStripMenuItem.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub DánCtrlVToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DánCtrlVToolStripMenuItem.Click
        RichTextBox1.Paste()
    End Sub

    Private Sub PhôngToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PhôngToolStripMenuItem.Click
        Try
            Dim fontdia As New FontDialog
            ' The font applies to the whole control, not just the selection, and only when the
            ' user presses OK.
            If fontdia.ShowDialog = Windows.Forms.DialogResult.OK Then
                RichTextBox1.Font = fontdia.Font
            End If
        Catch exp As Exception

        End Try
    End Sub

    Private Sub CắtCtrlXToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CắtCtrlXToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub ChọnHếtToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChọnHếtToolStripMenuItem.Click
        ' Selecting everything lets the Cut and Copy handlers act on the entire text.
        RichTextBox1.SelectAll()
    End Sub

End Class
