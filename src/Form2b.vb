' A simple text editor form built around RichTextBox1, which holds all of the form's state. Each
' menu handler acts directly on that box. Saving writes the box's plain Text as UTF-16 to a file
' the user picks. Opening reads a file back into Text. The remaining items clear the box, undo or
' redo, use the clipboard, change the font, select all, or close the form.
Imports System.IO
Imports System.Text

Public Class Form2b


    Private Sub LưuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuToolStripMenuItem.Click
        Dim dlg As New SaveFileDialog
        dlg.Filter = "Tệp văn bản (*.rtf) | *.rtf"
        dlg.ShowDialog()
        ' ShowDialog's result is not checked, but Cancel leaves FileName empty, so this test skips
        ' the write.
        If (dlg.FileName <> "") Then
            Try
                ' False overwrites any existing file rather than appending. Only the plain Text is
                ' written, not Rtf markup, so fonts and colours are not kept.
                Using sw As New StreamWriter(dlg.FileName, False, Encoding.Unicode)
                    sw.Write(RichTextBox1.Text)
                End Using
            Catch ex As Exception
                ' Any failure to create or write the file shows this message, whatever the cause.
                MsgBox("Hãy nhập tên văn bản ")
            Finally
                FileClose(1)
            End Try
        End If
    End Sub

    Private Sub MớiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MớiToolStripMenuItem.Click
        ' Empties the box at once, with no prompt to save first.
        RichTextBox1.Clear()

    End Sub

    Private Sub MởToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MởToolStripMenuItem.Click
        Dim dlg As New OpenFileDialog
        Dim sr As StreamReader = Nothing
        dlg.Filter = "Tệp văn bản (*rtf) | *.rtf"
        dlg.ShowDialog()
        If (dlg.FileName <> "") Then
            Try
                ' StreamReader detects the byte order mark, so UTF-16 files from Lưu decode
                ' correctly. Files without a mark are read as UTF-8.
                sr = New StreamReader(dlg.FileName)
                RichTextBox1.Text = sr.ReadToEnd()
            Catch ex As Exception
                MsgBox("Lỗi mở file")
            Finally
                ' sr stays Nothing if the constructor threw. Otherwise the file is released even
                ' when ReadToEnd fails.
                If sr IsNot Nothing Then
                    sr.Close()
                End If
            End Try
        End If
    End Sub

    Private Sub LưuNhưToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuNhưToolStripMenuItem.Click
        Dim dlg As New SaveFileDialog
        dlg.Filter = "Text File (*.rtf) | *.rtf"
        dlg.ShowDialog()
        ' Same Cancel check as in Lưu.
        If (dlg.FileName <> "") Then
            Try
                ' Writes UTF-16 with a byte order mark, like Lưu, so Mở reads it back unchanged.
                System.IO.File.WriteAllText(dlg.FileName, RichTextBox1.Text, System.Text.Encoding.Unicode)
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
            Dim dlg As New FontDialog
            ' The font changes only on OK, and it applies to the whole box, not just the
            ' selection.
            If (dlg.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                RichTextBox1.Font = dlg.Font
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
