<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmShowRecord_Sport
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
        Me.MenuItemReturn = New System.Windows.Forms.MenuItem()
        Me.LabelCount = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuItemReturn)
        '
        'MenuItemReturn
        '
        Me.MenuItemReturn.Text = "返回"
        '
        'LabelCount
        '
        Me.LabelCount.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelCount.Size = New System.Drawing.Size(240, 20)
        '
        'ListView1
        '
        Me.ListView1.Columns.Add("日期时间", 110)
        Me.ListView1.Columns.Add("时长", 60)
        Me.ListView1.Columns.Add("步数", 50)
        Me.ListView1.Columns.Add("距离(公里)", 70)
        Me.ListView1.Columns.Add("热量(千卡)", 70)
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.FullRowSelect = True
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'fmShowRecord_Sport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.LabelCount)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "fmShowRecord_Sport"
        Me.Text = "记录查看"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItemReturn As System.Windows.Forms.MenuItem
    Friend WithEvents LabelCount As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
End Class
