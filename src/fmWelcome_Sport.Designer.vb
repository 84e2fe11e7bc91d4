<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmWelcome_Sport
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
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItemSave = New System.Windows.Forms.MenuItem()
        Me.MenuItemReturn = New System.Windows.Forms.MenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxWeight = New System.Windows.Forms.TextBox()
        Me.TextBox步幅 = New System.Windows.Forms.TextBox()
        Me.TextBox速度 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuItemSave)
        Me.MainMenu1.MenuItems.Add(Me.MenuItemReturn)
        '
        'MenuItemSave
        '
        Me.MenuItemSave.Text = "保存"
        '
        'MenuItemReturn
        '
        Me.MenuItemReturn.Text = "返回"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 30)
        Me.Label1.Text = "体重(kg)："
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 70)
        Me.Label2.Text = "步幅(cm)："
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 110)
        Me.Label3.Text = "速度(km/h)："
        '
        'TextBoxWeight
        '
        Me.TextBoxWeight.Location = New System.Drawing.Point(120, 28)
        Me.TextBoxWeight.TabIndex = 0
        '
        'TextBox步幅
        '
        Me.TextBox步幅.Location = New System.Drawing.Point(120, 68)
        Me.TextBox步幅.TabIndex = 1
        '
        'TextBox速度
        '
        Me.TextBox速度.Location = New System.Drawing.Point(120, 108)
        Me.TextBox速度.TabIndex = 2
        '
        'fmWelcome_Sport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxWeight)
        Me.Controls.Add(Me.TextBox步幅)
        Me.Controls.Add(Me.TextBox速度)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "fmWelcome_Sport"
        Me.Text = "用户设置"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItemSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemReturn As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWeight As System.Windows.Forms.TextBox
    Friend WithEvents TextBox步幅 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox速度 As System.Windows.Forms.TextBox
End Class
