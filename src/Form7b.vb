' A menu-driven text editor built around one RichTextBox. The file menu handlers clear the box,
' load a file's text into it, or write its Text to a chosen file. The edit handlers pass straight
' to the box's own undo, redo, clipboard and select-all methods. Both save handlers write UTF-16
' with a byte order mark, and the open handler reads through StreamReader, which detects that
' mark. Only the plain Text is saved or loaded, so the font picked through Phông is not stored in
' the file.
Imports System.IO
Public Class Form7b

    Private Sub LưuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuToolStripMenuItem.Click
        Dim Save As New SaveFileDialog

        Save.Filter = "Tệp văn bản (*.rtf) | *.rtf"
        ' The dialog result is not checked: cancelling leaves FileName empty on this new dialog,
        ' and the test below then skips writing.
        Save.ShowDialog()
        If Save.FileName <> "" Then
            Try
                ' Passing False overwrites any existing file rather than appending to it.
                Using SW As New StreamWriter(Save.FileName, False, System.Text.Encoding.Unicode)
                    SW.Write(RichTextBox1.Text)
                End Using
            Catch Ex As Exception
                ' Any failure to create or write the file, such as a denied path, ends up here.
                MsgBox("Hãy nhập tên văn bản ")

            Finally
                FileClose(1)
            End Try
        End If
    End Sub

    Private Sub MớiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MớiToolStripMenuItem.Click
        ' Clear empties the text but keeps the font set through Phông.
        RichTextBox1.Clear()
    End Sub

    Private Sub MởToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MởToolStripMenuItem.Click
        Dim SR As StreamReader
        Dim open As New OpenFileDialog

        open.Filter = "Tệp văn bản (*rtf) | *.rtf"
        open.ShowDialog()
        If open.FileName <> "" Then
            Try
                ' With no encoding given, StreamReader falls back to UTF-8 but honours a byte
                ' order mark, so files from either save handler decode correctly.
                SR = New StreamReader(open.FileName)
                RichTextBox1.Text = SR.ReadToEnd
            Catch ex As Exception
                MsgBox("Lỗi mở file")
            Finally
                ' SR is still Nothing if the constructor threw, and this check stops Close from
                ' being called on it.
                If SR IsNot Nothing Then
                    SR.Close()
                End If
            End Try
        End If
    End Sub

    Private Sub LưuNhưToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LưuNhưToolStripMenuItem.Click
        Dim sv As New SaveFileDialog

        sv.Filter = "Text File (*.rtf) | *.rtf"
        sv.ShowDialog()
        If sv.FileName <> "" Then
            Try
                ' Writes UTF-16 with a byte order mark, like Lưu, so Mở reads it back unchanged.
                System.IO.File.WriteAllText(sv.FileName, RichTextBox1.Text, System.Text.Encoding.Unicode)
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
        ' Copy, Cut and Paste work on the current selection through the system clipboard.
        RichTextBox1.Copy()
    End Sub

    Private Sub DánCtrlVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DánCtrlVToolStripMenuItem.Click
        RichTextBox1.Paste()
    End Sub

    Private Sub PhôngToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhôngToolStripMenuItem.Click
        Try
            Dim fd As New FontDialog

            ' The font changes only on OK; cancelling keeps the current one.
            If fd.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Setting Font restyles the whole box, not just the selection.
                RichTextBox1.Font = fd.Font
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
