' A text editor form where every menu item acts on the single RichTextBox, which is the only state
' the handlers share. Open loads a chosen file's text into the box, and Save and Save As write the
' box's text back out as UTF-16. New clears the box, and the edit items pass straight to the
' control's own undo, redo, clipboard and select-all methods. The font item restyles the whole
' box.
Imports System.IO

Public Class Form7c
   
    Private Sub LưuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuToolStripMenuItem.Click
        Dim savefile As New SaveFileDialog
        savefile.Filter = "Tệp văn bản (*.rtf) | *.rtf"
        savefile.ShowDialog()
        ' If the user cancels, the new dialog's FileName stays empty, so nothing is written.
        If savefile.FileName <> "" Then
            Try
                ' False overwrites an existing file; Unicode writes UTF-16 with a byte order mark.
                Using sfile As New StreamWriter(savefile.FileName, False, System.Text.Encoding.Unicode)
                    ' Only the Text property is saved, so formatting is dropped and the .rtf file
                    ' holds plain text.
                    sfile.Write(RichTextBox1.Text)
                End Using
            Catch ex As Exception
                ' Any failure during the write, such as a denied path, ends up at this message.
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
        Dim openfile As New OpenFileDialog
        openfile.Filter = "Tệp văn bản (*rtf) | *.rtf"
        openfile.ShowDialog()
        If openfile.FileName <> "" Then
            Dim sfile As StreamReader = Nothing
            Try
                ' StreamReader detects the byte order mark that the save handlers write, so UTF-16
                ' files decode correctly. Files without a mark are read as UTF-8.
                sfile = New StreamReader(openfile.FileName)
                ' Assigning Text shows the content literally, so a real RTF file would display its
                ' markup.
                RichTextBox1.Text = sfile.ReadToEnd
            Catch ex As Exception
                MsgBox("Lỗi mở file")
            Finally
                ' The check is needed because sfile stays Nothing if the constructor throws.
                If sfile IsNot Nothing Then sfile.Close()
            End Try
        End If

    End Sub

    Private Sub LưuNhưToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuNhưToolStripMenuItem.Click
        Dim savefile As New SaveFileDialog
        savefile.Filter = "Text File (*.rtf) | *.rtf"
        savefile.ShowDialog()

        ' Save As behaves like Save apart from its filter caption and error message.
        If savefile.FileName <> "" Then
            Try
                ' Writes UTF-16 with a byte order mark, like Lưu, so Mở reads it back unchanged.
                System.IO.File.WriteAllText(savefile.FileName, RichTextBox1.Text, System.Text.Encoding.Unicode)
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
            Dim Dialogfont As New FontDialog
            ' Cancelling the dialog leaves the current font in place. The chosen font applies to
            ' the whole control, not to the selection.
            If Dialogfont.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Nếu RichTextBox chưa có gì thì mặc định là Timer new Roman,Size 14, Style Regular, ta sẽ sửa font bất kì
                RichTextBox1.Font = Dialogfont.Font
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
