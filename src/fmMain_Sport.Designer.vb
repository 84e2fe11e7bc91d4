<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmMain_Sport
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItemStart = New System.Windows.Forms.MenuItem()
        Me.MenuItemReturn = New System.Windows.Forms.MenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LabelTime = New System.Windows.Forms.Label()
        Me.Label步数 = New System.Windows.Forms.Label()
        Me.Label距离 = New System.Windows.Forms.Label()
        Me.Label热量 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuItemStart)
        Me.MainMenu1.MenuItems.Add(Me.MenuItemReturn)
        '
        'MenuItemStart
        '
        Me.MenuItemStart.Text = "开始"
        '
        'MenuItemReturn
        '
        Me.MenuItemReturn.Text = "返回"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'LabelTime
        '
        Me.LabelTime.Location = New System.Drawing.Point(20, 30)
        Me.LabelTime.Size = New System.Drawing.Size(200, 24)
        '
        'Label步数
        '
        Me.Label步数.Location = New System.Drawing.Point(20, 70)
        Me.Label步数.Size = New System.Drawing.Size(200, 24)
        '
        'Label距离
        '
        Me.Label距离.Location = New System.Drawing.Point(20, 110)
        Me.Label距离.Size = New System.Drawing.Size(200, 24)
        '
        'Label热量
        '
        Me.Label热量.Location = New System.Drawing.Point(20, 150)
        Me.Label热量.Size = New System.Drawing.Size(200, 24)
        '
        'fmMain_Sport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.LabelTime)
        Me.Controls.Add(Me.Label步数)
        Me.Controls.Add(Me.Label距离)
        Me.Controls.Add(Me.Label热量)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "fmMain_Sport"
        Me.Text = "开始记录"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItemStart As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemReturn As System.Windows.Forms.MenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LabelTime As System.Windows.Forms.Label
    Friend WithEvents Label步数 As System.Windows.Forms.Label
    Friend WithEvents Label距离 As System.Windows.Forms.Label
    Friend WithEvents Label热量 As System.Windows.Forms.Label
End Class
