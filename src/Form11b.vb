''' <summary>
''' A small plain-text editor built around RichTextBox1. Its open handler loads a chosen .rtf file's
''' contents into the box as plain text, and its two save handlers write the box's text back out as
''' UTF-16. Other menu items clear the box or pass undo, redo, clipboard and select-all commands
''' straight to the control. The open and save handlers follow one pattern: show a file dialog, skip
''' the work when no file name comes back, and report any exception in a message box.
''' </summary>
Public Class Form11b

    Private Sub LưuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog
        sfd.Filter = "Tệp văn bản (*.rtf) | *.rtf"
        sfd.ShowDialog()
        ' Cancelling the dialog leaves FileName empty, so this test, rather than the dialog
        ' result, decides whether anything is written.
        If sfd.FileName <> "" Then
            Try
                ' False overwrites an existing file instead of appending, and Encoding.Unicode
                ' writes UTF-16 little-endian with a byte order mark.
                Using tw As New System.IO.StreamWriter(sfd.FileName, False, System.Text.Encoding.Unicode)
                    ' Text holds only the characters, so fonts and formatting are not saved.
                    tw.Write(RichTextBox1.Text)
                End Using
            Catch ex As Exception
                ' Any failure to open or write the file, such as an invalid path or denied access,
                ' ends here with this same message.
                MsgBox("Hãy nhập tên văn bản ")
            Finally
                FileClose(1)
            End Try
        End If

    End Sub

    Private Sub MớiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MớiToolStripMenuItem.Click
        ' The text is cleared without a prompt, so unsaved changes are lost.
        RichTextBox1.Clear()
    End Sub

    Private Sub MởToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MởToolStripMenuItem.Click
        Dim ofd As OpenFileDialog = New OpenFileDialog()
        ofd.Filter = "Tệp văn bản (*rtf) | *.rtf"
        ofd.ShowDialog()
        If ofd.FileName <> "" Then
            Dim sr As System.IO.StreamReader
            Try

                ' StreamReader detects the byte order mark written by the save handlers, so their
                ' UTF-16 files load correctly, and files without a mark are read as UTF-8.
                sr = New System.IO.StreamReader(ofd.FileName)

                ' Assigning Text replaces the whole content as plain text, so RTF markup in a real
                ' rich-text file appears as literal characters.
                RichTextBox1.Text = sr.ReadToEnd
            Catch ex As Exception
                MsgBox("Lỗi mở file")
            Finally
                ' sr stays Nothing when the constructor throws, for example on a missing file, so
                ' only an opened reader is closed.
                If sr IsNot Nothing Then
                    sr.Close()
                End If
            End Try
        End If

    End Sub

    Private Sub LưuNhưToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuNhưToolStripMenuItem.Click
        Dim sfd As SaveFileDialog = New SaveFileDialog()
        sfd.Filter = "Text File (*.rtf) | *.rtf"
        sfd.ShowDialog()
        If sfd.FileName <> "" Then
            Try
                ' Writes UTF-16 with a byte order mark, like Lưu, so Mở reads it back unchanged.
                System.IO.File.WriteAllText(sfd.FileName, RichTextBox1.Text, System.Text.Encoding.Unicode)
            Catch ex As Exception
                MsgBox("Hãy nhập tên văn bản mới")
            Finally
                FileClose(1)
            End Try
        End If

    End Sub

    Private Sub ThoátToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThoátToolStripMenuItem.Click
        ' Closing does not check for unsaved text.
        Me.Close()
    End Sub

    Private Sub HoànTácCtrlZToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoànTácCtrlZToolStripMenuItem.Click
        ' Undo and redo use the control's own edit history, and the form keeps none of its own.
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
            Dim fts As FontDialog = New FontDialog()
            If (fts.ShowDialog() = DialogResult.OK) Then
                ' This sets the font of the whole control, not just the selection, and the empty
                ' Catch ignores any failure, leaving the old font in place.
                RichTextBox1.Font = fts.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CắtCtrlXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CắtCtrlXToolStripMenuItem.Click
        ' Cut, copy and paste go through the system clipboard by way of the control.
        RichTextBox1.Cut()
    End Sub

    Private Sub ChọnHếtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChọnHếtToolStripMenuItem.Click
        RichTextBox1.SelectAll()
    End Sub
End Class
