Imports System.IO
Imports Your_Processing

''' <summary>
''' The thirteen results windows are copies of one editor: each command is one theory over them.
''' </summary>
Public Class CuaSoKetQuaTest
    Inherits CuaSoTest

    ''' <summary>
    ''' Theory data holding one argument row per result window, with only the type's name in it. Mo
    ''' looks that name up again in the program's assembly under the Your_Processing namespace.
    ''' </summary>
    Public Shared ReadOnly Property CuaSo As IEnumerable(Of Object())
        Get
            Return {GetType(Form1b), GetType(Form2b), GetType(Form3b), GetType(Form4b), GetType(Form5b), GetType(Form6b), _
                    GetType(Form7b), GetType(Form7c), GetType(Form8b), GetType(Form9b), GetType(Form10b), GetType(Form10c), _
                    GetType(Form11b)}.Select(Function(t) New Object() {t.Name})
        End Get
    End Property

    ''' <summary>
    ''' Paths of the .rtf files handed out by TepMoi; Dispose deletes them once the test is over.
    ''' </summary>
    Private ReadOnly tepTam As New List(Of String)

    Public Overrides Sub Dispose()
        ' The base class closes every window first. File.Delete then passes without error over any
        ' path a test never wrote.
        MyBase.Dispose()
        For Each tep As String In tepTam
            File.Delete(tep)
        Next
    End Sub

    Private Function Mo(ByVal ten As String) As Form
        ' Creates a new instance each time rather than using a My.Forms default one, so no text or
        ' font carries over between theory cases.
        Dim f As Form = Activator.CreateInstance(GetType(Form1b).Assembly.GetType("Your_Processing." & ten))
        f.Show()
        Return f
    End Function

    Private Shared Function Hop(ByVal f As Form) As RichTextBox
        Return f.Controls("RichTextBox1")
    End Function

    Private Function TepMoi() As String
        ' A GUID name keeps the two files of one test apart.
        Dim tep As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".rtf")
        tepTam.Add(tep)
        Return tep
    End Function

    <Theory, MemberData(NameOf(CuaSo))>
    Public Sub MoiXoaVanBan(ByVal ten As String)
        Dim f As Form = Mo(ten)
        Hop(f).Text = "g = 9.8"
        Bam(f, "MớiToolStripMenuItem")
        Assert.Equal("", Hop(f).Text)
    End Sub

    <Theory, MemberData(NameOf(CuaSo))>
    Public Sub ThoatDongCuaSo(ByVal ten As String)
        Dim f As Form = Mo(ten)
        Bam(f, "ThoátToolStripMenuItem")
        ' Thoát must dispose the window, not merely hide it.
        Assert.True(f.IsDisposed)
    End Sub

    <Theory, MemberData(NameOf(CuaSo))>
    Public Sub LenhSoanThaoTacDongLenVanBan(ByVal ten As String)
        Dim f As Form = Mo(ten)
        Dim hopVanBan As RichTextBox = Hop(f)
        hopVanBan.Text = "abc"
        Bam(f, "ChọnHếtToolStripMenuItem")
        Assert.Equal("abc", hopVanBan.SelectedText)
        Bam(f, "SaoCtrlCToolStripMenuItem")
        ' Emptying the box makes the next paste prove that the copy reached the clipboard.
        hopVanBan.Text = ""
        ' Mono pastes the copied text as a paragraph, with a line break after it.
        Bam(f, "DánCtrlVToolStripMenuItem")
        Assert.Equal("abc", hopVanBan.Text.TrimEnd())
        hopVanBan.Text = "xyz"
        Bam(f, "ChọnHếtToolStripMenuItem")
        Bam(f, "CắtCtrlXToolStripMenuItem")
        Assert.Equal("", hopVanBan.Text)
        Bam(f, "HoànTácCtrlZToolStripMenuItem")
        Assert.Equal("xyz", hopVanBan.Text)
        ' Redo repeats the cut, so the box empties again while the clipboard still holds xyz for
        ' the paste below.
        Bam(f, "LàmLạiCtrlYToolStripMenuItem")
        Assert.Equal("", hopVanBan.Text)
        Bam(f, "DánCtrlVToolStripMenuItem")
        Assert.Equal("xyz", hopVanBan.Text.TrimEnd())
    End Sub

    <Theory, MemberData(NameOf(CuaSo))>
    Public Sub LuuRoiMoDocLaiVanBan(ByVal ten As String)
        Dim f As Form = Mo(ten)
        Dim luu As String = TepMoi(), luuNhu As String = TepMoi()
        Hop(f).Text = "Kết quả: g = 9.8 ± 0.1 m/s²"
        ' Each dialog gets its own file, so the byte comparison below sets Lưu như's output
        ' against Lưu's.
        KhiHopThoaiMo(Sub() Bam(f, "LưuToolStripMenuItem"), Sub(h) ChonTep(h, luu))
        KhiHopThoaiMo(Sub() Bam(f, "LưuNhưToolStripMenuItem"), Sub(h) ChonTep(h, luuNhu))
        ' Mono's file functions write UTF-8 whatever the code page, so the loss of Vietnamese letters
        ' that an ANSI Lưu như gives on Windows shows here only as a file unlike Lưu's.
        Assert.Equal(File.ReadAllBytes(luu), File.ReadAllBytes(luuNhu))
        For Each tep As String In {luu, luuNhu}
            ' Mới first empties the box, so the text checked afterwards can only have come from
            ' the reopened file.
            Bam(f, "MớiToolStripMenuItem")
            KhiHopThoaiMo(Sub() Bam(f, "MởToolStripMenuItem"), Sub(h) ChonTep(h, tep))
            Assert.Equal("Kết quả: g = 9.8 ± 0.1 m/s²", Hop(f).Text.TrimEnd())
        Next
    End Sub

    <Theory, MemberData(NameOf(CuaSo))>
    Public Sub PhongDatPhongChoVanBan(ByVal ten As String)
        Dim f As Form = Mo(ten)
        KhiHopThoaiMo(Sub() Bam(f, "PhôngToolStripMenuItem"), _
                      Sub(h)
                          ' The size list is told apart from the dialog's other lists as the one
                          ' whose current text is a number.
                          Dim co As ListBox = h.Controls.OfType(Of ListBox)().First(Function(o) IsNumeric(o.Text))
                          co.SelectedIndex = co.FindStringExact("20")
                          h.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                      End Sub)
        ' Font.Size is a Single, hence the F literal.
        Assert.Equal(20.0F, Hop(f).Font.Size)
    End Sub
End Class
