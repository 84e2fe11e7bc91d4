<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmFirstForm
    Inherits System.Windows.Forms.Form

    '窗体重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemClearReCord As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAbout As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemExit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSet As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStart As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemReCord As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents CommonADView1 As TeleadMobileAD.CommonADView

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItemStart = New System.Windows.Forms.MenuItem
        Me.MenuItemSet = New System.Windows.Forms.MenuItem
        Me.MenuItemClearReCord = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItemHelp = New System.Windows.Forms.MenuItem
        Me.MenuItemReCord = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItemAbout = New System.Windows.Forms.MenuItem
        Me.MenuItemExit = New System.Windows.Forms.MenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.CommonADView1 = New TeleadMobileAD.CommonADView
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.MainMenu1.MenuItems.Add(Me.MenuItemExit)
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.MenuItemStart)
        Me.MenuItem1.MenuItems.Add(Me.MenuItemSet)
        Me.MenuItem1.MenuItems.Add(Me.MenuItemClearReCord)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.MenuItems.Add(Me.MenuItemHelp)
        Me.MenuItem1.MenuItems.Add(Me.MenuItemReCord)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem4)
        Me.MenuItem1.MenuItems.Add(Me.MenuItemAbout)
        Me.MenuItem1.Text = "系统管理"
        '
        'MenuItemStart
        '
        Me.MenuItemStart.Text = "开始记录"
        '
        'MenuItemSet
        '
        Me.MenuItemSet.Text = "用户设置"
        '
        'MenuItemClearReCord
        '
        Me.MenuItemClearReCord.Text = "清除记录"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = ""
        '
        'MenuItemHelp
        '
        Me.MenuItemHelp.Text = "帮助主题"
        '
        'MenuItemReCord
        '
        Me.MenuItemReCord.Text = "记录查看"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "统计查询"
        '
        'MenuItemAbout
        '
        Me.MenuItemAbout.Text = "关于"
        '
        'MenuItemExit
        '
        Me.MenuItemExit.Text = "退出"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(240, 268)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'CommonADView1
        '
        Me.CommonADView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CommonADView1.Location = New System.Drawing.Point(0, 220)
        Me.CommonADView1.Name = "CommonADView1"
        Me.CommonADView1.s("YOUR_AD_APP_ID")
        Me.CommonADView1.Size = New System.Drawing.Size(240, 48)
        Me.CommonADView1.w(20000)
        Me.CommonADView1.TabIndex = 11
        '
        'fmFirstForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.CommonADView1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "Walk"
        Me.Text = ""
        Me.ResumeLayout(False)

    End Sub
End Class
