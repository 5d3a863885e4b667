Imports Your_Processing.My

''' <summary>The calculation windows of Vật lí 12, each opened from Form1's menu.</summary>
Public Class VatLi12Test
    Inherits CuaSoTest

    <Fact>
    Public Sub ConLacDon()
        MoTuMenu("XácĐịnhChuKìDaoToolStripMenuItem")
        Dim f = MyProject.Forms.Form8a
        ' l = 1 and n = 10 turn 20 s and 20.2 s into T = 2 and 2.02. g = 4π² / T² then gives 9.870
        ' and 9.675, a mean of 9.772 with Δ 0.09724.
        f.TextBox1.Text = "1"
        f.TextBox2.Text = "10"
        f.DataGridView1.Rows.Add("20")
        f.DataGridView1.Rows.Add("20.2")
        f.Button1.PerformClick()
        Dim baoCao As String = MyProject.Forms.Form8b.RichTextBox1.Text
        Assert.True(MyProject.Forms.Form8b.Visible)
        Assert.Contains("T = 2.01 ± 0.01 s", baoCao, StringComparison.Ordinal)
        Assert.Contains("g = 9.772 ± 0.09724 m/s²", baoCao, StringComparison.Ordinal)
    End Sub

    <Fact>
    Public Sub TocDoTruyenAm()
        MoTuMenu("XácĐịnhTốcĐộTruyềnSóngÂmToolStripMenuItem")
        Dim f = MyProject.Forms.Form9a
        ' 2 · 440 · 0.38 = 334.4 and 2 · 440 · 0.39 = 343.2, giving a mean of 338.8 and Δ 4.4.
        f.TextBox1.Text = "440"
        f.DataGridView1.Rows.Add("0.19", "0.57")
        f.DataGridView1.Rows.Add("0.2", "0.59")
        f.Button1.PerformClick()
        Assert.Contains("v = 338.8 ± 4.4 m/s", MyProject.Forms.Form9b.RichTextBox1.Text, StringComparison.Ordinal)
    End Sub

    ''' <summary>Phương án 1: the red filter's table reports to Form10b, the blue one's to Form10c.</summary>
    <Theory>
    <InlineData(1, "0.0013", "0.0012", "λ = 6.25E-07 ± 2.5E-08 m")>
    <InlineData(2, "0.0009", "0.0009", "λ = 4.5E-07 ± 0 m")>
    Public Sub BuocSongHaiKinhLoc(ByVal phan As Integer, ByVal i1 As String, ByVal i2 As String, ByVal ketQua As String)
        MoTuMenu("BướcSóngÁnhSángPhươngÁn1ToolStripMenuItem")
        Dim f = MyProject.Forms.Form10a
        ' With a = 0.001 and D = 2, spacings 0.0013 and 0.0012 give 6.5E-7 and 6E-7. Two equal
        ' spacings give a zero error, which HienSo writes as 0.
        f.TextBox1.Text = "0.001"
        f.TextBox2.Text = "2"
        Dim bang As DataGridView = If(phan = 1, f.DataGridView1, f.DataGridView2)
        bang.Rows.Add(i1)
        bang.Rows.Add(i2)
        Dim nut As Button = If(phan = 1, f.Button1, f.Button2)
        nut.PerformClick()
        ' The table and button chosen decide which of Form10b and Form10c must show the report;
        ' the other must stay hidden.
        Dim hien As Form = If(phan = 1, CType(MyProject.Forms.Form10b, Form), MyProject.Forms.Form10c)
        Dim khac As Form = If(phan = 1, CType(MyProject.Forms.Form10c, Form), MyProject.Forms.Form10b)
        Assert.Contains(ketQua, hien.Controls("RichTextBox1").Text, StringComparison.Ordinal)
        Assert.False(khac.Visible)
    End Sub

    <Fact>
    Public Sub BuocSongLaze()
        MoTuMenu("BướcSóngÁnhSángPhươngÁn2ToolStripMenuItem")
        Dim f = MyProject.Forms.Form11a
        f.TextBox1.Text = "0.0005"
        ' λ = a · second cell / first cell, so 0.0005 · 0.0013 / 1 = 6.5E-7 and 0.0005 · 0.0024 /
        ' 2 = 6E-7. This is the same report as the red-filter case.
        f.DataGridView1.Rows.Add("1", "0.0013")
        f.DataGridView1.Rows.Add("2", "0.0024")
        f.Button1.PerformClick()
        Assert.Contains("λ = 6.25E-07 ± 2.5E-08 m", MyProject.Forms.Form11b.RichTextBox1.Text, StringComparison.Ordinal)
    End Sub
End Class
