Imports Your_Processing.My

Public Class Form1Test
    Inherits CuaSoTest

    ''' <summary>
    ''' Each row gives a main-menu entry, the name of the window it must open, and whether that
    ''' window carries a background image.
    ''' </summary>
    <Theory>
    <InlineData("XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem", "Form1a", False)>
    <InlineData("XácĐịnhHệSốMaSátTrượtToolStripMenuItem", "Form2a", False)>
    <InlineData("HệSốCăngBềMặtPhươngÁn1ToolStripMenuItem", "Form3a", False)>
    <InlineData("HệSốCăngBềMặtPhươngÁn2ToolStripMenuItem", "Form4a", False)>
    <InlineData("ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem", "Form5a", False)>
    <InlineData("XácĐịnhThànhPhầnNằmNgangCủaTừTrườngTráiĐấtToolStripMenuItem", "Form6a", False)>
    <InlineData("XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem", "Form7a", False)>
    <InlineData("XácĐịnhChuKìDaoToolStripMenuItem", "Form8a", False)>
    <InlineData("XácĐịnhTốcĐộTruyềnSóngÂmToolStripMenuItem", "Form9a", False)>
    <InlineData("BướcSóngÁnhSángPhươngÁn1ToolStripMenuItem", "Form10a", False)>
    <InlineData("BướcSóngÁnhSángPhươngÁn2ToolStripMenuItem", "Form11a", False)>
    <InlineData("QuyƯớcKíHiệuToolStripMenuItem", "Formquyuoc1", True)>
    <InlineData("QuyƯớcĐơnVịToolStripMenuItem", "Formquyuoc2", True)>
    <InlineData("ThôngTinTácGiảToolStripMenuItem", "Formthongtin", True)>
    Public Sub MucMenuMoCuaSoCuaNo(ByVal mucMenu As String, ByVal cuaSo As String, ByVal coHinh As Boolean)
        MoTuMenu(mucMenu)
        ' Opening through the menu shows Form1 first, and its own background image must be set
        ' too.
        Assert.NotNull(MyProject.Forms.Form1.BackgroundImage)
        ' OpenForms is indexed by the window's Name. A window that did not open gives Nothing, and
        ' reading Visible then fails the test.
        Dim mo As Form = Application.OpenForms(cuaSo)
        Assert.True(mo.Visible)
        ' Only the last three rows expect an image; every calculation window must show none.
        Assert.Equal(coHinh, mo.BackgroundImage IsNot Nothing)
    End Sub
End Class
