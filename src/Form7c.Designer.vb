<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7c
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7c))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.TệpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MớiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MởToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LưuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LưuNhưToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ThoátToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SoạnThảoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HoànTácCtrlZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LàmLạiCtrlYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CắtCtrlXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaoCtrlCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DánCtrlVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ChọnHếtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ĐịnhDạngToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhôngToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 25)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(653, 398)
        Me.RichTextBox1.TabIndex = 17
        Me.RichTextBox1.Text = ""
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TệpToolStripMenuItem, Me.SoạnThảoToolStripMenuItem, Me.ĐịnhDạngToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(10, 3, 0, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(653, 25)
        Me.MenuStrip1.TabIndex = 16
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TệpToolStripMenuItem
        '
        Me.TệpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MớiToolStripMenuItem, Me.MởToolStripMenuItem, Me.LưuToolStripMenuItem, Me.LưuNhưToolStripMenuItem, Me.ToolStripSeparator1, Me.ThoátToolStripMenuItem})
        Me.TệpToolStripMenuItem.Name = "TệpToolStripMenuItem"
        Me.TệpToolStripMenuItem.Size = New System.Drawing.Size(39, 19)
        Me.TệpToolStripMenuItem.Text = "Tệp"
        '
        'MớiToolStripMenuItem
        '
        Me.MớiToolStripMenuItem.Name = "MớiToolStripMenuItem"
        Me.MớiToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.MớiToolStripMenuItem.Text = "Mới"
        '
        'MởToolStripMenuItem
        '
        Me.MởToolStripMenuItem.Name = "MởToolStripMenuItem"
        Me.MởToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.MởToolStripMenuItem.Text = "Mở"
        '
        'LưuToolStripMenuItem
        '
        Me.LưuToolStripMenuItem.Name = "LưuToolStripMenuItem"
        Me.LưuToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.LưuToolStripMenuItem.Text = "Lưu"
        '
        'LưuNhưToolStripMenuItem
        '
        Me.LưuNhưToolStripMenuItem.Name = "LưuNhưToolStripMenuItem"
        Me.LưuNhưToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.LưuNhưToolStripMenuItem.Text = "Lưu như"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(115, 6)
        '
        'ThoátToolStripMenuItem
        '
        Me.ThoátToolStripMenuItem.Name = "ThoátToolStripMenuItem"
        Me.ThoátToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.ThoátToolStripMenuItem.Text = "Thoát"
        '
        'SoạnThảoToolStripMenuItem
        '
        Me.SoạnThảoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HoànTácCtrlZToolStripMenuItem, Me.LàmLạiCtrlYToolStripMenuItem, Me.ToolStripSeparator2, Me.CắtCtrlXToolStripMenuItem, Me.SaoCtrlCToolStripMenuItem, Me.DánCtrlVToolStripMenuItem, Me.ToolStripSeparator3, Me.ChọnHếtToolStripMenuItem})
        Me.SoạnThảoToolStripMenuItem.Name = "SoạnThảoToolStripMenuItem"
        Me.SoạnThảoToolStripMenuItem.Size = New System.Drawing.Size(72, 19)
        Me.SoạnThảoToolStripMenuItem.Text = "Soạn thảo"
        '
        'HoànTácCtrlZToolStripMenuItem
        '
        Me.HoànTácCtrlZToolStripMenuItem.Name = "HoànTácCtrlZToolStripMenuItem"
        Me.HoànTácCtrlZToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.HoànTácCtrlZToolStripMenuItem.Text = "Hoàn tác Ctrl+Z"
        '
        'LàmLạiCtrlYToolStripMenuItem
        '
        Me.LàmLạiCtrlYToolStripMenuItem.Name = "LàmLạiCtrlYToolStripMenuItem"
        Me.LàmLạiCtrlYToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.LàmLạiCtrlYToolStripMenuItem.Text = "Làm lại Ctrl+Y"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(158, 6)
        '
        'CắtCtrlXToolStripMenuItem
        '
        Me.CắtCtrlXToolStripMenuItem.Name = "CắtCtrlXToolStripMenuItem"
        Me.CắtCtrlXToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.CắtCtrlXToolStripMenuItem.Text = "Cắt Ctrl+X"
        '
        'SaoCtrlCToolStripMenuItem
        '
        Me.SaoCtrlCToolStripMenuItem.Name = "SaoCtrlCToolStripMenuItem"
        Me.SaoCtrlCToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.SaoCtrlCToolStripMenuItem.Text = "Sao Ctrl+C"
        '
        'DánCtrlVToolStripMenuItem
        '
        Me.DánCtrlVToolStripMenuItem.Name = "DánCtrlVToolStripMenuItem"
        Me.DánCtrlVToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.DánCtrlVToolStripMenuItem.Text = "Dán Ctrl+V"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(158, 6)
        '
        'ChọnHếtToolStripMenuItem
        '
        Me.ChọnHếtToolStripMenuItem.Name = "ChọnHếtToolStripMenuItem"
        Me.ChọnHếtToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ChọnHếtToolStripMenuItem.Text = "Chọn hết Ctrl+A"
        '
        'ĐịnhDạngToolStripMenuItem
        '
        Me.ĐịnhDạngToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PhôngToolStripMenuItem})
        Me.ĐịnhDạngToolStripMenuItem.Name = "ĐịnhDạngToolStripMenuItem"
        Me.ĐịnhDạngToolStripMenuItem.Size = New System.Drawing.Size(77, 19)
        Me.ĐịnhDạngToolStripMenuItem.Text = "Định dạng "
        '
        'PhôngToolStripMenuItem
        '
        Me.PhôngToolStripMenuItem.Name = "PhôngToolStripMenuItem"
        Me.PhôngToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.PhôngToolStripMenuItem.Text = "Phông"
        '
        'Form7c
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(653, 423)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.Name = "Form7c"
        Me.Text = "Xác định tiêu cự thấu kính phân kì - Hiện kết quả"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TệpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MớiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MởToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LưuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LưuNhưToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ThoátToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoạnThảoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HoànTácCtrlZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LàmLạiCtrlYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CắtCtrlXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaoCtrlCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DánCtrlVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChọnHếtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ĐịnhDạngToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhôngToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
