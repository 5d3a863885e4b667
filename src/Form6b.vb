' Works as a small plain-text editor around RichTextBox1, which holds the only document state. The
' open and save handlers move the box's Text through file dialogs, and both save paths write
' UTF-16 so the open handler reads the file back. The remaining menu handlers pass straight to the
' control's own clear, undo, redo, clipboard, select-all and font features, or close the form.
Imports System.IO

Public Class Form6b


    Private Sub LưuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuToolStripMenuItem.Click
        Dim savefile As New SaveFileDialog
        savefile.Filter = "Tệp văn bản (*.rtf) | *.rtf"
        ' The dialog result is not checked. A cancelled dialog leaves FileName empty, so the check
        ' below skips the write.
        savefile.ShowDialog()
        If savefile.FileName <> "" Then
            Try
                ' False means an existing file is overwritten rather than appended to.
                ' Encoding.Unicode writes UTF-16 with a byte order mark.
                Using mystream As IO.StreamWriter = New IO.StreamWriter(savefile.FileName, False, System.Text.Encoding.Unicode)
                    mystream.Write(RichTextBox1.Text)
                End Using
            Catch vio As Exception
                ' Any write failure, such as a bad path or denied access, ends here and only shows
                ' a message.
                MsgBox("Hãy nhập tên văn bản ")
            Finally
                FileClose(1)
            End Try
        End If
    End Sub

    Private Sub MớiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MớiToolStripMenuItem.Click
        RichTextBox1.Clear()
    End Sub

    Private Sub MởToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MởToolStripMenuItem.Click
        ' This stays Nothing if the constructor throws, which is why the Finally block checks it
        ' before closing.
        Dim myread As IO.StreamReader
        Dim openfile As New OpenFileDialog
        openfile.Filter = "Tệp văn bản (*rtf) | *.rtf"
        openfile.ShowDialog()
        If openfile.FileName <> "" Then
            Try
                myread = New IO.StreamReader(openfile.FileName)
                ' ReadToEnd loads the whole file at once. StreamReader detects the byte order mark
                ' that the save handlers write, and falls back to UTF-8 when there is none.
                RichTextBox1.Text = myread.ReadToEnd
            Catch vio As Exception
                MsgBox("Lỗi mở file")
            Finally
                If myread IsNot Nothing Then myread.Close()
            End Try
        End If
    End Sub

    Private Sub LưuNhưToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuNhưToolStripMenuItem.Click
        Dim save As New SaveFileDialog
        save.Filter = "Text File (*.rtf) | *.rtf"
        save.ShowDialog()
        ' Reaches the write only when the user picked a name, the same as the save handler above.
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
        Me.Close()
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
            Dim font As New FontDialog
            ' Only OK applies the choice. Cancel keeps the current font.
            If font.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Sets the font for the whole control, not just the selected text.
                RichTextBox1.Font = font.Font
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
