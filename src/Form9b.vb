''' <summary>
''' A simple text editor form whose menu handlers move text between RichTextBox1 and files, and pass
''' editing commands to the box. Both save handlers write only the box's plain Text as UTF-16 with a
''' byte order mark, so the open handler's StreamReader can detect that mark and read the text back
''' unchanged. The undo, redo, clipboard and select-all items each make a single call on the
''' RichTextBox.
''' </summary>
Public Class Form9b

    Private Sub LưuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuToolStripMenuItem.Click
        Dim save As New SaveFileDialog
        save.Filter = "Tệp văn bản (*.rtf) | *.rtf"
        save.ShowDialog()
        ' Cancelling the dialog leaves FileName empty, so nothing is written.
        If save.FileName <> "" Then
            Try
                ' False overwrites any existing file, and Encoding.Unicode writes UTF-16 with a
                ' byte order mark.
                Using sw As New IO.StreamWriter(save.FileName, False, System.Text.Encoding.Unicode)
                    ' Only the Text property is stored, so fonts and other formatting in the box
                    ' are not saved.
                    sw.Write(RichTextBox1.Text)
                End Using
            Catch ex As Exception
                MsgBox("Hãy nhập tên văn bản ")
            Finally
                FileClose(1)
            End Try
        End If
    End Sub

    Private Sub MớiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MớiToolStripMenuItem.Click
        ' The text is cleared with no prompt, so any unsaved text is lost.
        RichTextBox1.Clear()
    End Sub

    Private Sub MởToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MởToolStripMenuItem.Click
        Dim open As New OpenFileDialog
        open.Filter = "Tệp văn bản (*rtf) | *.rtf"
        open.ShowDialog()
        If open.FileName <> "" Then
            Dim sr As IO.StreamReader = Nothing
            Try
                ' Built from a path, StreamReader checks for a byte order mark, so it decodes the
                ' UTF-16 files written by the save handlers; a file without a mark is read as
                ' UTF-8.
                sr = New IO.StreamReader(open.FileName)
                RichTextBox1.Text = sr.ReadToEnd()
            Catch ex As Exception
                MsgBox("Lỗi mở file")
            Finally
                ' sr is still Nothing if the constructor threw, so it is checked before Close.
                If sr IsNot Nothing Then sr.Close()
            End Try
        End If
    End Sub

    Private Sub LưuNhưToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuNhưToolStripMenuItem.Click
        Dim save As New SaveFileDialog
        save.Filter = "Text File (*.rtf) | *.rtf"
        save.ShowDialog()
        If save.FileName <> "" Then
            Try
                ' Writes UTF-16 with a byte order mark, like Lưu, so Mở reads it back unchanged.
                System.IO.File.WriteAllText(save.FileName, RichTextBox1.Text, System.Text.Encoding.Unicode)
            Catch ex As Exception
                MsgBox("Hãy nhập tên văn bản mới")
            Finally
                FileClose(1)
            End Try
        End If
    End Sub

    Private Sub ThoátToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThoátToolStripMenuItem.Click
        ' The form closes without checking for unsaved changes.
        Me.Close()
    End Sub

    Private Sub HoànTácCtrlZToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoànTácCtrlZToolStripMenuItem.Click
        ' Undo and Redo use the RichTextBox's own edit history.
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
            Dim fd As New FontDialog
            If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Setting Font changes the font of the whole box, not just the selection.
                RichTextBox1.Font = fd.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CắtCtrlXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CắtCtrlXToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub ChọnHếtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChọnHếtToolStripMenuItem.Click
        ' Copy and Cut then act on all of the text.
        RichTextBox1.SelectAll()
    End Sub
End Class
