Imports Your_Processing.My

''' <summary>The calculation windows of Vật lí 10, each opened from Form1's menu.</summary>
Public Class VatLi10Test
    Inherits CuaSoTest

    <Fact>
    Public Sub RoiTuDo()
        MoTuMenu("XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem")
        Dim f = MyProject.Forms.Form1a
        ' s = 0.9 with t = 0.3 and 0.6 gives g = 20 and 5. The mean is 12.5 and both deviations
        ' are 7.5, so Δg = 7.5 and δg = 7.5 / 12.5 = 60 %.
        f.TextBox1.Text = "0.9"
        f.DataGridView1.Rows.Add("0.3")
        f.DataGridView1.Rows.Add("0.6")
        f.Button1.PerformClick()
        Dim baoCao As String = MyProject.Forms.Form1b.RichTextBox1.Text
        Assert.True(MyProject.Forms.Form1b.Visible)
        Assert.Contains("Δg = 7.5 m/s²", baoCao, StringComparison.Ordinal)
        Assert.Contains("δg = 60 %", baoCao, StringComparison.Ordinal)
        Assert.Contains("g = 12.5 ± 7.5 m/s²", baoCao, StringComparison.Ordinal)
    End Sub

    <Fact>
    Public Sub MaSatTruot()
        MoTuMenu("XácĐịnhHệSốMaSátTrượtToolStripMenuItem")
        Dim f = MyProject.Forms.Form2a
        ' With α = 60° and s = 2.45, t = 1 gives a = 4.9 and μ = 1.732 - 1 = 0.732, and t = 2
        ' gives a = 1.225 and μ = 1.482. The mean is 1.107 and the deviation 0.375.
        f.TextBox1.Text = "60"
        f.TextBox2.Text = "2.45"
        f.DataGridView1.Rows.Add("1")
        f.DataGridView1.Rows.Add("2")
        f.Button1.PerformClick()
        Assert.Contains("μ = 1.107 ± 0.375" & vbLf, MyProject.Forms.Form2b.RichTextBox1.Text, StringComparison.Ordinal)
    End Sub

    <Fact>
    Public Sub CangBeMatPhuongAn1()
        MoTuMenu("HệSốCăngBềMặtPhươngÁn1ToolStripMenuItem")
        Dim f = MyProject.Forms.Form3a
        f.TextBox1.Text = "0.05"
        f.TextBox2.Text = "0.03"
        ' F - P is 0.0182 and 0.0202, each divided by π · 0.08 = 0.2513, giving 0.07242 and
        ' 0.08037.
        f.DataGridView1.Rows.Add("0.01", "0.0282")
        f.DataGridView1.Rows.Add("0.01", "0.0302")
        f.Button1.PerformClick()
        Assert.Contains("σ = 0.07639 ± 0.003979 N/m", MyProject.Forms.Form3b.RichTextBox1.Text, StringComparison.Ordinal)
    End Sub

    <Fact>
    Public Sub CangBeMatPhuongAn2()
        MoTuMenu("HệSốCăngBềMặtPhươngÁn2ToolStripMenuItem")
        Dim f = MyProject.Forms.Form4a
        f.TextBox1.Text = "0.002"
        ' 0.001 · 9.8 / (20 π · 0.002) = 0.07799 and 0.0013 · 9.8 / (25 π · 0.002) = 0.08111.
        f.DataGridView1.Rows.Add("20", "0.001")
        f.DataGridView1.Rows.Add("25", "0.0013")
        f.Button1.PerformClick()
        Assert.Contains("σ = 0.07955 ± 0.00156 N/m", MyProject.Forms.Form4b.RichTextBox1.Text, StringComparison.Ordinal)
    End Sub

    ''' <summary>
    ''' The check that every window shares: an empty box, a cell that is no number, or a table
    ''' without a trial gives a message and no report.
    ''' </summary>
    <Theory>
    <InlineData("", "0.3")>
    <InlineData("0.9", "ba")>
    <InlineData("0.9", Nothing)>
    Public Sub SoLieuThieuChoThongBaoVaKhongBaoCao(ByVal s As String, ByVal t As String)
        MoTuMenu("XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem")
        Dim f = MyProject.Forms.Form1a
        f.TextBox1.Text = s
        If t IsNot Nothing Then f.DataGridView1.Rows.Add(t)
        ' The click blocks inside the message box until the timer closes it. hop is that box,
        ' which shows the click stopped at a reader's message.
        Dim hop As Form = KhiHopThoaiMo(Sub() f.Button1.PerformClick(), Sub(h) h.Close())
        Assert.Equal("MessageBoxForm", hop.GetType().Name)
        ' No result window appears and its text stays empty, so KetQua was never reached.
        Assert.False(MyProject.Forms.Form1b.Visible)
        Assert.Equal("", MyProject.Forms.Form1b.RichTextBox1.Text)
    End Sub
End Class
