Imports Your_Processing.My

''' <summary>The calculation windows of Vật lí 11, each opened from Form1's menu.</summary>
Public Class VatLi11Test
    Inherits CuaSoTest

    <Fact>
    Public Sub SuatDienDongVaDienTroTrong()
        MoTuMenu("ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem")
        Dim f = MyProject.Forms.Form5a
        f.TextBox1.Text = "2"
        ' The three points lie exactly on U = 1.5 - 2.5 I, so the fit is exact: E = 1.5 and r =
        ' 2.5 - R0 = 0.5.
        f.DataGridView1.Rows.Add("0.1", "1.25")
        f.DataGridView1.Rows.Add("0.2", "1")
        f.DataGridView1.Rows.Add("0.3", "0.75")
        f.Button1.PerformClick()
        Dim baoCao As String = MyProject.Forms.Form5b.RichTextBox1.Text
        Assert.True(MyProject.Forms.Form5b.Visible)
        Assert.Contains("E = 1.5 V", baoCao, StringComparison.Ordinal)
        Assert.Contains("r = 0.5 Ω", baoCao, StringComparison.Ordinal)
    End Sub

    ''' <summary>A line needs two trials at two different currents.</summary>
    <Theory>
    <InlineData("0.1")>
    <InlineData("0.1 0.1 0.1")>
    Public Sub SuatDienDongCanHaiDongDienKhacNhau(ByVal dong As String)
        MoTuMenu("ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem")
        Dim f = MyProject.Forms.Form5a
        f.TextBox1.Text = "2"
        ' Adds one row per current, all at 0.1, so both the single-row case and the
        ' repeated-current case meet the refusal before any report.
        For Each I As String In dong.Split(" "c)
            f.DataGridView1.Rows.Add(I, "1.25")
        Next
        Dim hop As Form = KhiHopThoaiMo(Sub() f.Button1.PerformClick(), Sub(h) h.Close())
        Assert.Equal("MessageBoxForm", hop.GetType().Name)
        ' An empty report shows the handler left before writing to Form5b.
        Assert.Equal("", MyProject.Forms.Form5b.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub TuTruongTraiDat()
        MoTuMenu("XácĐịnhThànhPhầnNằmNgangCủaTừTrườngTráiĐấtToolStripMenuItem")
        Dim f = MyProject.Forms.Form6a
        f.TextBox1.Text = "100"
        f.TextBox2.Text = "0.1"
        ' 4π·10⁻⁷ · 100 = 1.2566E-4. Row 1 gives 1.2566E-4 · 0.1 / (0.1 · tan 45°) = 1.2566E-4,
        ' and row 2 gives 2.5133E-5 / (0.1 · 1.732) = 1.4510E-4. The mean is 1.354E-4 with Δ
        ' 9.72E-6, which G4 writes with an exponent.
        f.DataGridView1.Rows.Add("0.1", "45")
        f.DataGridView1.Rows.Add("0.2", "60")
        f.Button1.PerformClick()
        Assert.Contains("B = 0.0001354 ± 9.72E-06 T", MyProject.Forms.Form6b.RichTextBox1.Text, StringComparison.Ordinal)
    End Sub

    <Fact>
    Public Sub ChietSuatCuaNuoc()
        MoTuMenu("XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem")
        Dim f = MyProject.Forms.Form7a
        ' sin 30° / sin 22° = 1.3347 and sin 45° / sin 32° = 1.3344, so the mean rounds to 1.335
        ' and the mean deviation is about 1.8E-4.
        f.DataGridView1.Rows.Add("30", "22")
        f.DataGridView1.Rows.Add("45", "32")
        f.Button1.PerformClick()
        Assert.Contains("n = 1.335 ± 0.0001833" & vbLf, MyProject.Forms.Form7b.RichTextBox1.Text, StringComparison.Ordinal)
        ' Button1 shows only its own window.
        Assert.False(MyProject.Forms.Form7c.Visible)
    End Sub

    <Fact>
    Public Sub TieuCuThauKinhPhanKi()
        MoTuMenu("XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem")
        Dim f = MyProject.Forms.Form7a
        ' Uses negative image distances: 0.2 · -0.1 / 0.1 = -0.2 and 0.3 · -0.15 / 0.15 = -0.3,
        ' giving a mean of -0.25 and Δ 0.05.
        f.DataGridView2.Rows.Add("0.2", "-0.1")
        f.DataGridView2.Rows.Add("0.3", "-0.15")
        f.Button2.PerformClick()
        Assert.Contains("f = -0.25 ± 0.05 m", MyProject.Forms.Form7c.RichTextBox1.Text, StringComparison.Ordinal)
        Assert.False(MyProject.Forms.Form7b.Visible)
    End Sub
End Class
