''' <summary>
''' A plain-text editor form built around RichTextBox1, driven by menu items. Save and save-as write
''' the box's Text as UTF-16 with a byte order mark, and open reads a file's whole content back into
''' Text. Only the plain text passes through files, so formatting is not kept even though the
''' dialogs offer .rtf. The editing items rely on the control's own undo history, selection and
''' clipboard support, and the font item restyles the whole box.
''' </summary>
Public Class Form4b

    Private Sub LưuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuToolStripMenuItem.Click
        Dim x As New SaveFileDialog
        x.Filter = "Tệp văn bản (*.rtf) | *.rtf"
        x.ShowDialog()
        ' The dialog result is ignored, so this check on an empty name is what skips the write
        ' when the user cancels.
        If x.FileName <> "" Then
            Try
                ' False overwrites rather than appends, and Using closes the stream even if Write
                ' throws.
                Using luuvanban As New System.IO.StreamWriter(x.FileName, False, System.Text.Encoding.Unicode)
                    luuvanban.Write(RichTextBox1.Text)
                End Using
            Catch ex As Exception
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
        Dim x As New OpenFileDialog
        x.Filter = "Tệp văn bản (*rtf) | *.rtf"
        x.ShowDialog()
        If x.FileName <> "" Then
            Dim mofile As IO.StreamReader
            Try
                ' This constructor detects a byte order mark, so UTF-16 files written by either
                ' save handler are decoded correctly.
                mofile = New  _
                IO.StreamReader(x.FileName)
                ' Any RTF markup in the file is shown as literal characters, because Text is
                ' assigned rather than Rtf.
                RichTextBox1.Text = mofile.ReadToEnd
            Catch ex As Exception
                MsgBox("Lỗi mở file")
            Finally
                ' mofile stays Nothing when the constructor throws, for example on a missing file,
                ' so the check avoids a second exception here.
                If mofile IsNot Nothing Then mofile.Close()
            End Try
        End If
    End Sub

    Private Sub LưuNhưToolStripMenuItem_Click(ByVal sender As Object, ByVal e As  _
    System.EventArgs) Handles LưuNhưToolStripMenuItem.Click
        Dim x As New SaveFileDialog
        x.Filter = "Text File (*.rtf) | *.rtf"
        x.ShowDialog()
        If x.FileName <> "" Then
            Try
                ' Writes UTF-16 with a byte order mark, like Lưu, so Mở reads it back unchanged.
                System.IO.File.WriteAllText(x.FileName, RichTextBox1.Text, System.Text.Encoding.Unicode)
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
            Dim phong As New FontDialog
            ' Setting Font rather than SelectionFont restyles all the text, and cancelling the
            ' dialog leaves the font unchanged.
            If phong.ShowDialog = Windows.Forms.DialogResult.OK Then RichTextBox1.Font = phong.Font
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CắtCtrlXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CắtCtrlXToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub ChọnHếtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChọnHếtToolStripMenuItem.Click
        ' After this, Copy or Cut act on the entire text.
        RichTextBox1.SelectAll()
    End Sub
End Class
