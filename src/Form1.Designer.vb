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
        Me.VậtLí10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhHệSốMaSátTrượtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhHệSốCăngBềMặtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HệSốCăngBềMặtPhươngÁn1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HệSốCăngBềMặtPhươngÁn2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VậtLí11ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhThànhPhầnNằmNgangCủaTừTrườngTráiĐấtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VậtLí12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhChuKìDaoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhTốcĐộTruyềnSóngÂmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XácĐịnhBướcSóngÁnhSángToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BướcSóngÁnhSángPhươngÁn1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BướcSóngÁnhSángPhươngÁn2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ThôngSốCốĐịnhToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuyƯớcKíHiệuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuyƯớcĐơnVịToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ThôngTinTácGiảToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.CHL
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CácBàiThựcHànhToolStripMenuItem, Me.ThôngSốCốĐịnhToolStripMenuItem, Me.ThôngTinTácGiảToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(731, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'CácBàiThựcHànhToolStripMenuItem
        '
        Me.CácBàiThựcHànhToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CácBàiThựcHànhToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VậtLí10ToolStripMenuItem, Me.VậtLí11ToolStripMenuItem, Me.VậtLí12ToolStripMenuItem})
        Me.CácBàiThựcHànhToolStripMenuItem.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CácBàiThựcHànhToolStripMenuItem.ForeColor = System.Drawing.SystemColors.Desktop
        Me.CácBàiThựcHànhToolStripMenuItem.Name = "CácBàiThựcHànhToolStripMenuItem"
        Me.CácBàiThựcHànhToolStripMenuItem.Size = New System.Drawing.Size(119, 20)
        Me.CácBàiThựcHànhToolStripMenuItem.Text = "BÀI THỰC HÀNH"
        '
        'VậtLí10ToolStripMenuItem
        '
        Me.VậtLí10ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem, Me.XácĐịnhHệSốMaSátTrượtToolStripMenuItem, Me.XácĐịnhHệSốCăngBềMặtToolStripMenuItem})
        Me.VậtLí10ToolStripMenuItem.Name = "VậtLí10ToolStripMenuItem"
        Me.VậtLí10ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.VậtLí10ToolStripMenuItem.Text = "Vật Lí 10"
        '
        'XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem
        '
        Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem.Name = "XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem"
        Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem.Size = New System.Drawing.Size(284, 22)
        Me.XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem.Text = "Xác định gia tốc rơi tự do(Phương án 1)"
        '
        'XácĐịnhHệSốMaSátTrượtToolStripMenuItem
        '
        Me.XácĐịnhHệSốMaSátTrượtToolStripMenuItem.Name = "XácĐịnhHệSốMaSátTrượtToolStripMenuItem"
        Me.XácĐịnhHệSốMaSátTrượtToolStripMenuItem.Size = New System.Drawing.Size(284, 22)
        Me.XácĐịnhHệSốMaSátTrượtToolStripMenuItem.Text = "Xác định hệ số ma sát trượt"
        '
        'XácĐịnhHệSốCăngBềMặtToolStripMenuItem
        '
        Me.XácĐịnhHệSốCăngBềMặtToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HệSốCăngBềMặtPhươngÁn1ToolStripMenuItem, Me.HệSốCăngBềMặtPhươngÁn2ToolStripMenuItem})
        Me.XácĐịnhHệSốCăngBềMặtToolStripMenuItem.Name = "XácĐịnhHệSốCăngBềMặtToolStripMenuItem"
        Me.XácĐịnhHệSốCăngBềMặtToolStripMenuItem.Size = New System.Drawing.Size(284, 22)
        Me.XácĐịnhHệSốCăngBềMặtToolStripMenuItem.Text = "Xác định hệ số căng bề mặt"
        '
        'HệSốCăngBềMặtPhươngÁn1ToolStripMenuItem
        '
        Me.HệSốCăngBềMặtPhươngÁn1ToolStripMenuItem.Name = "HệSốCăngBềMặtPhươngÁn1ToolStripMenuItem"
        Me.HệSốCăngBềMặtPhươngÁn1ToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.HệSốCăngBềMặtPhươngÁn1ToolStripMenuItem.Text = "Phương án 1"
        '
        'HệSốCăngBềMặtPhươngÁn2ToolStripMenuItem
        '
        Me.HệSốCăngBềMặtPhươngÁn2ToolStripMenuItem.Name = "HệSốCăngBềMặtPhươngÁn2ToolStripMenuItem"
        Me.HệSốCăngBềMặtPhươngÁn2ToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.HệSốCăngBềMặtPhươngÁn2ToolStripMenuItem.Text = "Phương án 2"
        '
        'VậtLí11ToolStripMenuItem
        '
        Me.VậtLí11ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem, Me.XácĐịnhThànhPhầnNằmNgangCủaTừTrườngTráiĐấtToolStripMenuItem, Me.XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem})
        Me.VậtLí11ToolStripMenuItem.Name = "VậtLí11ToolStripMenuItem"
        Me.VậtLí11ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.VậtLí11ToolStripMenuItem.Text = "Vật Lí 11"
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
        Me.XácĐịnhBướcSóngÁnhSángToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BướcSóngÁnhSángPhươngÁn1ToolStripMenuItem, Me.BướcSóngÁnhSángPhươngÁn2ToolStripMenuItem})
        Me.XácĐịnhBướcSóngÁnhSángToolStripMenuItem.Name = "XácĐịnhBướcSóngÁnhSángToolStripMenuItem"
        Me.XácĐịnhBướcSóngÁnhSángToolStripMenuItem.Size = New System.Drawing.Size(427, 22)
        Me.XácĐịnhBướcSóngÁnhSángToolStripMenuItem.Text = "Xác định bước sóng ánh sáng"
        '
        'BướcSóngÁnhSángPhươngÁn1ToolStripMenuItem
        '
        Me.BướcSóngÁnhSángPhươngÁn1ToolStripMenuItem.Name = "BướcSóngÁnhSángPhươngÁn1ToolStripMenuItem"
        Me.BướcSóngÁnhSángPhươngÁn1ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.BướcSóngÁnhSángPhươngÁn1ToolStripMenuItem.Text = "Phương án 1"
        '
        'BướcSóngÁnhSángPhươngÁn2ToolStripMenuItem
        '
        Me.BướcSóngÁnhSángPhươngÁn2ToolStripMenuItem.Name = "BướcSóngÁnhSángPhươngÁn2ToolStripMenuItem"
        Me.BướcSóngÁnhSángPhươngÁn2ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.BướcSóngÁnhSángPhươngÁn2ToolStripMenuItem.Text = "Phương án 2 "
        '
        'ThôngSốCốĐịnhToolStripMenuItem
        '
        Me.ThôngSốCốĐịnhToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ThôngSốCốĐịnhToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuyƯớcKíHiệuToolStripMenuItem, Me.QuyƯớcĐơnVịToolStripMenuItem})
        Me.ThôngSốCốĐịnhToolStripMenuItem.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThôngSốCốĐịnhToolStripMenuItem.Name = "ThôngSốCốĐịnhToolStripMenuItem"
        Me.ThôngSốCốĐịnhToolStripMenuItem.Size = New System.Drawing.Size(135, 20)
        Me.ThôngSốCốĐịnhToolStripMenuItem.Text = "THÔNG SỐ CỐ ĐỊNH"
        '
        'QuyƯớcKíHiệuToolStripMenuItem
        '
        Me.QuyƯớcKíHiệuToolStripMenuItem.Name = "QuyƯớcKíHiệuToolStripMenuItem"
        Me.QuyƯớcKíHiệuToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.QuyƯớcKíHiệuToolStripMenuItem.Text = "Quy ước kí hiệu"
        '
        'QuyƯớcĐơnVịToolStripMenuItem
        '
        Me.QuyƯớcĐơnVịToolStripMenuItem.Name = "QuyƯớcĐơnVịToolStripMenuItem"
        Me.QuyƯớcĐơnVịToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.QuyƯớcĐơnVịToolStripMenuItem.Text = "Quy ước đơn vị"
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
    Friend WithEvents VậtLí10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhGiaTốcRơiTựDoPhươngÁn1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VậtLí11ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VậtLí12ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThôngSốCốĐịnhToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThôngTinTácGiảToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhHệSốMaSátTrượtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhHệSốCăngBềMặtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ĐoSuấtĐiệnĐộngVàĐiệnTrởTrongCủaNguồnĐiệnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhThànhPhầnNằmNgangCủaTừTrườngTráiĐấtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhChiếtSuấtCủaNướcVàTiêuCựCủaThấuKínhPhânKìToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhChuKìDaoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HệSốCăngBềMặtPhươngÁn1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HệSốCăngBềMặtPhươngÁn2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhTốcĐộTruyềnSóngÂmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XácĐịnhBướcSóngÁnhSángToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuyƯớcKíHiệuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuyƯớcĐơnVịToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BướcSóngÁnhSángPhươngÁn1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BướcSóngÁnhSángPhươngÁn2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem


End Class
