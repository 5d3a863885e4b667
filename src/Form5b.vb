Imports System.IO
Public Class Form5b
    ''' <summary>
    ''' Asks for a path with a new dialog on each click and writes the box's plain text as UTF-16,
    ''' replacing any file already at that path because the append flag is False.
    ''' </summary>
    Private Sub LưuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuToolStripMenuItem.Click
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Filter = "Tệp văn bản (*.rtf) | *.rtf"
        SaveFileDialog1.ShowDialog()
        ' Cancelling the dialog leaves FileName empty, so nothing is written in that case.
        If SaveFileDialog1.FileName <> "" Then
            Try
                ' Using closes the writer even when Write throws, so the file handle is released
                ' before the Catch runs.
                Using outf As New StreamWriter(SaveFileDialog1.FileName, False, System.Text.Encoding.Unicode)
                    ' Text holds characters only, so fonts are not saved.
                    outf.Write(RichTextBox1.Text)
                End Using
            Catch ex As Exception
                ' Any exception from creating or writing the file lands here, whatever its cause,
                ' and only this message is shown.
                MsgBox("Hãy nhập tên văn bản ")
            Finally
                FileClose(1)
            End Try
        End If
    End Sub

  
    Private Sub MớiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MớiToolStripMenuItem.Click
        ' Clear empties only the box; no file on disk is touched.
        RichTextBox1.Clear()
    End Sub

    Private Sub MởToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MởToolStripMenuItem.Click
        ' Declared outside Try so Finally can reach it; it stays Nothing if opening the file
        ' throws, which the check before Close allows for.
        Dim inf As System.IO.StreamReader = Nothing
        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1.Filter = "Tệp văn bản (*rtf) | *.rtf"

        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName <> "" Then

            Try
                ' The reader picks the encoding from the byte order mark, so a file from Save
                ' loads back as the same characters.
                inf = New StreamReader(OpenFileDialog1.FileName)
                ' ReadToEnd loads the whole file at once, and setting Text shows it as plain
                ' characters, so RTF markup written by another program appears as literal text.
                RichTextBox1.Text = inf.ReadToEnd
            Catch ex As Exception
                MsgBox("Lỗi mở file")
            Finally
                If inf IsNot Nothing Then
                    inf.Close()
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as Lưu, but File.WriteAllText opens, writes and closes the file in one
    ''' call, so no writer object is kept.
    ''' </summary>
    Private Sub LưuNhưToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuNhưToolStripMenuItem.Click
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Filter = "Text File (*.rtf) | *.rtf"
        SaveFileDialog1.ShowDialog()
        If SaveFileDialog1.FileName <> "" Then
            Try
                ' Writes UTF-16 with a byte order mark, like Lưu, so Mở reads it back unchanged.
                System.IO.File.WriteAllText(SaveFileDialog1.FileName, RichTextBox1.Text, System.Text.Encoding.Unicode)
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
        ' Undo and Redo use the RichTextBox's own edit history, so this form keeps no edit state
        ' of its own.
        RichTextBox1.Undo()
    End Sub

    Private Sub LàmLạiCtrlYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LàmLạiCtrlYToolStripMenuItem.Click
        RichTextBox1.Redo()
    End Sub

    Private Sub SaoCtrlCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaoCtrlCToolStripMenuItem.Click
        ' Copy, Cut and Paste go through the system clipboard, and Copy and Cut act only on the
        ' current selection.
        RichTextBox1.Copy()
    End Sub

    Private Sub DánCtrlVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DánCtrlVToolStripMenuItem.Click
        RichTextBox1.Paste()
    End Sub

    Private Sub PhôngToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhôngToolStripMenuItem.Click
        Try
            Dim FontDialog1 As New FontDialog
            ' Only an OK result changes the font, so cancelling keeps the current one.
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Setting Font on the control restyles all the text, not only the selection.
                RichTextBox1.Font = FontDialog1.Font
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CắtCtrlXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CắtCtrlXToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub ChọnHếtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChọnHếtToolStripMenuItem.Click
        ' Selecting everything lets a later Copy or Cut act on the whole text.
        RichTextBox1.SelectAll()
    End Sub
End Class
