''' <summary>
''' Main window. Each handler only opens the window for one menu entry and keeps no state of its
''' own.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Each handler is tied to its menu item only by its Handles clause, so renaming or replacing
    ''' an item in the designer must keep that clause in step, or the click will stop opening
    ''' anything.
    ''' </summary>
    Private Sub XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem.Click
        ' Show opens the window without blocking, so several calculation windows and this menu can
        ' be used at the same time.
        Form1a.Show()

    End Sub

    ''' <summary>
    ''' Form2a is reached by its form name alone, which in Visual Basic uses the form's default
    ''' instance: while that window stays open, another click reaches the same window instead of
    ''' adding a copy, and after it is closed the next click gets a new instance.
    ''' </summary>
    Private Sub XácĐịnhHệSốMaSátTrượtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XácĐịnhHệSốMaSátTrượtToolStripMenuItem.Click
        Form2a.Show()
    End Sub

    ''' <summary>
    ''' Variants 1 and 2 of one entry open separate windows, Form3a here and Form4a below, so both
    ''' variants can be open side by side.
    ''' </summary>
    Private Sub HệSốCăngBềMặtPhươngÁn1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HệSốCăngBềMặtPhươngÁn1ToolStripMenuItem.Click
        Form3a.Show()
    End Sub

    Private Sub HệSốCăngBềMặtPhươngÁn2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HệSốCăngBềMặtPhươngÁn2ToolStripMenuItem.Click
        Form4a.Show()
    End Sub

    Private Sub ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem.Click
        Form5a.Show()
    End Sub

    Private Sub XácĐịnhThànhPhầnNằmNgangCủaTừTrườngTráiĐấtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XácĐịnhThànhPhầnNằmNgangCủaTừTrườngTráiĐấtToolStripMenuItem.Click
        Form6a.Show()
    End Sub

    Private Sub XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem.Click
        Form7a.Show()
    End Sub

    Private Sub XácĐịnhTốcĐộTruyềnSóngÂmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XácĐịnhTốcĐộTruyềnSóngÂmToolStripMenuItem.Click
        ' The sound-speed entry opens Form9a and the pendulum entry opens Form8a, so form numbers
        ' do not follow menu order.
        Form9a.Show()
    End Sub

    Private Sub XácĐịnhChuKìDaoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XácĐịnhChuKìDaoToolStripMenuItem.Click
        Form8a.Show()
    End Sub

    ''' <summary>
    ''' Form10a and Form11a pair up the same way as Form3a and Form4a, with one window for each
    ''' variant.
    ''' </summary>
    Private Sub BướcSóngÁnhSángPhươngÁn1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BướcSóngÁnhSángPhươngÁn1ToolStripMenuItem.Click
        Form10a.Show()
    End Sub

    Private Sub BướcSóngÁnhSángPhươngÁn2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BướcSóngÁnhSángPhươngÁn2ToolStripMenuItem.Click
        Form11a.Show()
    End Sub

    ''' <summary>
    ''' The last three entries open their windows the same non-blocking way; none of these handlers
    ''' reads sender or e, so each one behaves the same however the click was raised.
    ''' </summary>
    Private Sub QuyƯớcKíHiệuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuyƯớcKíHiệuToolStripMenuItem.Click
        Formquyuoc1.Show()
    End Sub

    Private Sub QuyƯớcĐơnVịToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuyƯớcĐơnVịToolStripMenuItem.Click
        Formquyuoc2.Show()
    End Sub

    Private Sub ThôngTinTácGiảToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThôngTinTácGiảToolStripMenuItem.Click
        Formthongtin.Show()
    End Sub
End Class
