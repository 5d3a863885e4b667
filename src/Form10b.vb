' A simple text editor form: menu commands create, open, save, edit and restyle the text in
' RichTextBox1. Open and both save commands each build a fresh file dialog, and an empty FileName
' after the dialog stands for no choice. The save commands write the control's plain Text as
' UTF-16, which the open command decodes by its byte order mark.
Imports System.IO

Public Class Form10b

 
    Private Sub LưuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuToolStripMenuItem.Click
        Dim Luu As New SaveFileDialog
        With Luu
            .Filter = "Tệp văn bản (*.rtf) | *.rtf"
            .ShowDialog()
        End With
        ' The ShowDialog result is ignored, so cancelling leaves the new dialog's FileName empty
        ' and this check is what skips the write.
        If Luu.FileName <> "" Then
            Try
                ' False overwrites any existing file. Only the plain Text is written, so font and
                ' formatting are not kept in the file.
                Using objWriter As New System.IO.StreamWriter(Luu.FileName, False, System.Text.Encoding.Unicode)
                    objWriter.Write(RichTextBox1.Text)
                End Using
            Catch ex As Exception
                ' Any exception from creating or writing the file ends here with this same
                ' message.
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
        Dim dieumokhac As New OpenFileDialog
        With dieumokhac
            .Filter = "Tệp văn bản (*rtf) | *.rtf"
            .ShowDialog()
        End With

        If dieumokhac.FileName <> "" Then
            Dim file As System.IO.StreamReader = Nothing
            Try
                ' Without an explicit encoding, StreamReader detects the byte order mark, so the
                ' UTF-16 files written by the save commands decode correctly. The whole file
                ' replaces the current text.
                file = New System.IO.StreamReader(dieumokhac.FileName)
                RichTextBox1.Text = file.ReadToEnd
            Catch ex As Exception
                MsgBox("Lỗi mở file")
            Finally
                ' file stays Nothing when the constructor throws, for example on a missing or
                ' locked file, so Close is guarded.
                If file IsNot Nothing Then
                    file.Close()
                End If
            End Try
        End If
    End Sub

    Private Sub LưuNhưToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuNhưToolStripMenuItem.Click
        Dim dieudactao As New SaveFileDialog
        With dieudactao
            .Filter = "Text File (*.rtf) | *.rtf"
            .ShowDialog()
        End With
        ' As in Lưu, an empty FileName means the dialog was cancelled.
        If dieudactao.FileName <> "" Then
            Try
                ' Writes UTF-16 with a byte order mark, like Lưu, so Mở reads it back unchanged.
                System.IO.File.WriteAllText(dieudactao.FileName, RichTextBox1.Text, System.Text.Encoding.Unicode)
            Catch ex As Exception
                MsgBox("Hãy nhập tên văn bản mới")
            Finally
                FileClose(1)
            End Try
        End If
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
        ' Any error from the dialog or font assignment is swallowed without a message.
        Try
            Dim font As New FontDialog()
            If font.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Setting Font rather than SelectionFont restyles the entire control, not just the
                ' selection.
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
