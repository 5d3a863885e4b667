''' <summary>
''' A single form works as a simple text editor whose only state is the text in RichTextBox1, which
''' every menu handler reads or changes. The save and save-as items write the plain text as UTF-16
''' to a file the user picks, and the open item reads a chosen file back into the control. The edit
''' items hand off to the control's built-in clipboard, undo and selection methods, and the font
''' item restyles the control.
''' </summary>
Public Class Form10c

    Private Sub LưuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuToolStripMenuItem.Click
        Dim save As New SaveFileDialog
        save.Filter = "Tệp văn bản (*.rtf) | *.rtf"
        save.ShowDialog()
        ' A new dialog starts with an empty FileName and cancelling leaves it empty, so this test
        ' is what skips writing on cancel.
        If (save.FileName <> "") Then
            Try
                ' Append is False, so an existing file is overwritten; Encoding.Unicode writes
                ' UTF-16 with a byte order mark.
                Using sw As New System.IO.StreamWriter(save.FileName, False, System.Text.Encoding.Unicode)
                    ' Only the plain Text is written, so fonts and formatting are not kept.
                    sw.Write(RichTextBox1.Text)
                End Using
            Catch exc As Exception
                ' Any exception from creating or writing the file ends here with a message box.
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
        Dim open As New OpenFileDialog
        open.Filter = "Tệp văn bản (*rtf) | *.rtf"
        open.ShowDialog()
        ' As in the save handlers, an empty FileName means the dialog was cancelled and nothing is
        ' loaded.
        If (open.FileName <> "") Then
            Dim Myreader As System.IO.StreamReader = Nothing
            Try
                ' StreamReader detects the byte order mark, so UTF-16 files from the save handlers
                ' read back correctly; files without a mark are read as UTF-8.
                Myreader = New System.IO.StreamReader(open.FileName)
                ' Assigning Text replaces the whole content, and since only plain text was saved,
                ' no formatting comes back.
                RichTextBox1.Text = Myreader.ReadToEnd()
            Catch exc As Exception
                MsgBox("Lỗi mở file")
            Finally
                ' The constructor can throw before Myreader is assigned, so this check keeps
                ' Finally from calling Close on Nothing.
                If Myreader IsNot Nothing Then
                    Myreader.Close()
                End If
            End Try
        End If
    End Sub

    Private Sub LưuNhưToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuNhưToolStripMenuItem.Click
        Dim save As New SaveFileDialog
        save.Filter = "Text File (*.rtf) | *.rtf"
        save.ShowDialog()
        If (save.FileName <> "") Then
            Try
                'write data into myfile
                System.IO.File.WriteAllText(save.FileName, RichTextBox1.Text, System.Text.Encoding.Unicode)
            Catch exc As Exception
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
        ' Undo and Redo use the control's own edit history; this form keeps none.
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
            ' The font changes only when the user confirms with OK, and it applies to the whole
            ' control.
            If (font.ShowDialog = Windows.Forms.DialogResult.OK) Then
                RichTextBox1.Font = font.Font
            End If
        Catch exc As Exception
        End Try
    End Sub

    Private Sub CắtCtrlXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CắtCtrlXToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub ChọnHếtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChọnHếtToolStripMenuItem.Click
        RichTextBox1.SelectAll()
    End Sub
End Class
