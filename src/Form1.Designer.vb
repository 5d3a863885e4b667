<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.CácBàiThựcHànhToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhHệSốMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhHệSốCăngBềMặtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhươngÁn1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhươngÁn2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhThànhPhầnNằmNgangCủaTừTrườngTráiĐấtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VậtLí12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhChuKìDaoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhTốcĐộTruyềnSóngÂmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhBướcSóngÁnhSángToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhươngÁn1ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PhươngÁn2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.QuyƯớcĐơnVịToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ĐạiLượngKhôngĐôToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuyƯớcĐơnVịToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ThôngTinTácGiảToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.CHL
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CácBàiThựcHànhToolStripMenuItem, Me.QuyƯớcĐơnVịToolStripMenuItem, Me.ThôngTinTácGiảToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(731, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'CácBàiThựcHànhToolStripMenuItem
        '
        Me.CácBàiThựcHànhToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CácBàiThựcHànhToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem, Me.XácToolStripMenuItem, Me.VậtLí12ToolStripMenuItem})
        Me.CácBàiThựcHànhToolStripMenuItem.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CácBàiThựcHànhToolStripMenuItem.ForeColor = System.Drawing.SystemColors.Desktop
        Me.CácBàiThựcHànhToolStripMenuItem.Name = "CácBàiThựcHànhToolStripMenuItem"
        Me.CácBàiThựcHànhToolStripMenuItem.Size = New System.Drawing.Size(119, 20)
        Me.CácBàiThựcHànhToolStripMenuItem.Text = "BÀI THỰC HÀNH"
        '
        'XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem
        '
        Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem1, Me.XácĐịnhHệSốMToolStripMenuItem, Me.XácĐịnhHệSốCăngBềMặtToolStripMenuItem})
        Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem.Name = "XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem"
        Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem.Text = "Vật Lí 10"
        '
        'XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem1
        '
        Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem1.Name = "XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem1"
        Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem1.Size = New System.Drawing.Size(284, 22)
        Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem1.Text = "Xác định gia tốc rơi tự do(Phương án 1)"
        '
        'XácĐịnhHệSốMToolStripMenuItem
        '
        Me.XácĐịnhHệSốMToolStripMenuItem.Name = "XácĐịnhHệSốMToolStripMenuItem"
        Me.XácĐịnhHệSốMToolStripMenuItem.Size = New System.Drawing.Size(284, 22)
        Me.XácĐịnhHệSốMToolStripMenuItem.Text = "Xác định hệ số ma sát trượt"
        '
        'XácĐịnhHệSốCăngBềMặtToolStripMenuItem
        '
        Me.XácĐịnhHệSốCăngBềMặtToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PhươngÁn1ToolStripMenuItem, Me.PhươngÁn2ToolStripMenuItem})
        Me.XácĐịnhHệSốCăngBềMặtToolStripMenuItem.Name = "XácĐịnhHệSốCăngBềMặtToolStripMenuItem"
        Me.XácĐịnhHệSốCăngBềMặtToolStripMenuItem.Size = New System.Drawing.Size(284, 22)
        Me.XácĐịnhHệSốCăngBềMặtToolStripMenuItem.Text = "Xác định hệ số căng bề mặt"
        '
        'PhươngÁn1ToolStripMenuItem
        '
        Me.PhươngÁn1ToolStripMenuItem.Name = "PhươngÁn1ToolStripMenuItem"
        Me.PhươngÁn1ToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.PhươngÁn1ToolStripMenuItem.Text = "Phương án 1"
        '
        'PhươngÁn2ToolStripMenuItem
        '
        Me.PhươngÁn2ToolStripMenuItem.Name = "PhươngÁn2ToolStripMenuItem"
        Me.PhươngÁn2ToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.PhươngÁn2ToolStripMenuItem.Text = "Phương án 2"
        '
        'XácToolStripMenuItem
        '
        Me.XácToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem, Me.XácĐịnhThànhPhầnNằmNgangCủaTừTrườngTráiĐấtToolStripMenuItem, Me.XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem})
        Me.XácToolStripMenuItem.Name = "XácToolStripMenuItem"
        Me.XácToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.XácToolStripMenuItem.Text = "Vật Lí 11"
        '
        'ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem
        '
        Me.ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem.Name = "ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem"
        Me.ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem.Size = New System.Drawing.Size(426, 22)
        Me.ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem.Text = "Đo suất điện động và điện trở trong của nguồn điện(Phương án 1)"
        '
        'XácĐịnhThànhPhầnNằmNgangCủaTừTrườngTráiĐấtToolStripMenuItem
        '
        Me.XácĐịnhThànhPhầnNằmNgangCủaTừTrườngTráiĐấtToolStripMenuItem.Name = "XácĐịnhThànhPhầnNằmNgangCủaTừTrườngTráiĐấtToolStripMenuItem"
        Me.XácĐịnhThànhPhầnNằmNgangCủaTừTrườngTráiĐấtToolStripMenuItem.Size = New System.Drawing.Size(426, 22)
        Me.XácĐịnhThànhPhầnNằmNgangCủaTừTrườngTráiĐấtToolStripMenuItem.Text = "Xác định thành phần nằm ngang của từ trường Trái Đất"
        '
        'XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem
        '
        Me.XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem.Name = "XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem"
        Me.XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem.Size = New System.Drawing.Size(426, 22)
        Me.XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem.Text = "Xác định chiết suất của nước và tiêu cự của thấu kính phân kì"
        '
        'VậtLí12ToolStripMenuItem
        '
        Me.VậtLí12ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.XácĐịnhChuKìDaoToolStripMenuItem, Me.XácĐịnhTốcĐộTruyềnSóngÂmToolStripMenuItem, Me.XácĐịnhBướcSóngÁnhSángToolStripMenuItem})
        Me.VậtLí12ToolStripMenuItem.Name = "VậtLí12ToolStripMenuItem"
        Me.VậtLí12ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.VậtLí12ToolStripMenuItem.Text = "Vật Lí 12"
        '
        'XácĐịnhChuKìDaoToolStripMenuItem
        '
        Me.XácĐịnhChuKìDaoToolStripMenuItem.Name = "XácĐịnhChuKìDaoToolStripMenuItem"
        Me.XácĐịnhChuKìDaoToolStripMenuItem.Size = New System.Drawing.Size(427, 22)
        Me.XácĐịnhChuKìDaoToolStripMenuItem.Text = "Xác định chu kì dao động của con lắc đơn và gia tốc trọng trường "
        '
        'XácĐịnhTốcĐộTruyềnSóngÂmToolStripMenuItem
        '
        Me.XácĐịnhTốcĐộTruyềnSóngÂmToolStripMenuItem.Name = "XácĐịnhTốcĐộTruyềnSóngÂmToolStripMenuItem"
        Me.XácĐịnhTốcĐộTruyềnSóngÂmToolStripMenuItem.Size = New System.Drawing.Size(427, 22)
        Me.XácĐịnhTốcĐộTruyềnSóngÂmToolStripMenuItem.Text = "Xác định tốc độ truyền sóng âm"
        '
        'XácĐịnhBướcSóngÁnhSángToolStripMenuItem
        '
        Me.XácĐịnhBướcSóngÁnhSángToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PhươngÁn1ToolStripMenuItem1, Me.PhươngÁn2ToolStripMenuItem1})
        Me.XácĐịnhBướcSóngÁnhSángToolStripMenuItem.Name = "XácĐịnhBướcSóngÁnhSángToolStripMenuItem"
        Me.XácĐịnhBướcSóngÁnhSángToolStripMenuItem.Size = New System.Drawing.Size(427, 22)
        Me.XácĐịnhBướcSóngÁnhSángToolStripMenuItem.Text = "Xác định bước sóng ánh sáng"
        '
        'PhươngÁn1ToolStripMenuItem1
        '
        Me.PhươngÁn1ToolStripMenuItem1.Name = "PhươngÁn1ToolStripMenuItem1"
        Me.PhươngÁn1ToolStripMenuItem1.Size = New System.Drawing.Size(144, 22)
        Me.PhươngÁn1ToolStripMenuItem1.Text = "Phương án 1"
        '
        'PhươngÁn2ToolStripMenuItem1
        '
        Me.PhươngÁn2ToolStripMenuItem1.Name = "PhươngÁn2ToolStripMenuItem1"
        Me.PhươngÁn2ToolStripMenuItem1.Size = New System.Drawing.Size(144, 22)
        Me.PhươngÁn2ToolStripMenuItem1.Text = "Phương án 2 "
        '
        'QuyƯớcĐơnVịToolStripMenuItem
        '
        Me.QuyƯớcĐơnVịToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.QuyƯớcĐơnVịToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ĐạiLượngKhôngĐôToolStripMenuItem, Me.QuyƯớcĐơnVịToolStripMenuItem1})
        Me.QuyƯớcĐơnVịToolStripMenuItem.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuyƯớcĐơnVịToolStripMenuItem.Name = "QuyƯớcĐơnVịToolStripMenuItem"
        Me.QuyƯớcĐơnVịToolStripMenuItem.Size = New System.Drawing.Size(135, 20)
        Me.QuyƯớcĐơnVịToolStripMenuItem.Text = "THÔNG SỐ CỐ ĐỊNH"
        '
        'ĐạiLượngKhôngĐôToolStripMenuItem
        '
        Me.ĐạiLượngKhôngĐôToolStripMenuItem.Name = "ĐạiLượngKhôngĐôToolStripMenuItem"
        Me.ĐạiLượngKhôngĐôToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ĐạiLượngKhôngĐôToolStripMenuItem.Text = "Quy ước kí hiệu"
        '
        'QuyƯớcĐơnVịToolStripMenuItem1
        '
        Me.QuyƯớcĐơnVịToolStripMenuItem1.Name = "QuyƯớcĐơnVịToolStripMenuItem1"
        Me.QuyƯớcĐơnVịToolStripMenuItem1.Size = New System.Drawing.Size(158, 22)
        Me.QuyƯớcĐơnVịToolStripMenuItem1.Text = "Quy ước đơn vị"
        '
        'ThôngTinTácGiảToolStripMenuItem
        '
        Me.ThôngTinTácGiảToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ThôngTinTácGiảToolStripMenuItem.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThôngTinTácGiảToolStripMenuItem.Name = "ThôngTinTácGiảToolStripMenuItem"
        Me.ThôngTinTácGiảToolStripMenuItem.Size = New System.Drawing.Size(140, 20)
        Me.ThôngTinTácGiảToolStripMenuItem.Text = "THÔNG TIN TÁC GIẢ"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.CHL1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(731, 370)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Phần mềm xử lí số liệu trong các bài thực hành Vật Lí THPT - Your Processing!"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents CácBàiThựcHànhToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VậtLí12ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuyƯớcĐơnVịToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThôngTinTácGiảToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhHệSốMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhHệSốCăngBềMặtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhThànhPhầnNằmNgangCủaTừTrườngTráiĐấtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhChuKìDaoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhươngÁn1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhươngÁn2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhTốcĐộTruyềnSóngÂmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhBướcSóngÁnhSángToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ĐạiLượngKhôngĐôToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuyƯớcĐơnVịToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhươngÁn1ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhươngÁn2ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem


End Class
