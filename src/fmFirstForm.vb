' Main menu form for a walking tracker. On load it picks a picture from the primary screen's
' working-area height and calls GetManSet, which reads weight, stride and speed from Walking.xml
' into three private fields. A weight of -1 in those fields means the settings could not be read.
' The menu handlers pass the fields to the settings and main sport forms, and re-read the file
' after the settings dialog closes. Another menu item blanks the stored walk records in the same
' file and writes it back.
Imports TeleadMobileAD
Imports System.Data

Public Class fmFirstForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        bo(Me)

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    Private Sub fmFirstForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ScreenSize As Rectangle

        ScreenSize = Screen.PrimaryScreen.WorkingArea
        PubClass.ScreenHeight = CShort(ScreenSize.Height)
        If ScreenSize.Width = 480 Then
            PubClass.myPI = 2
        End If
        ' Only an exact height match picks a specific image; any other height, for example 600,
        ' falls to the Else branch and gets the same image as 294.
        If PubClass.ScreenHeight = 294 Then
            PictureBox1.Image = Media.Images.sbxGqYY9Z()
        ElseIf PubClass.ScreenHeight = 588 Then
            PictureBox1.Image = Media.Images.e87hWHYmE()
        ElseIf PubClass.ScreenHeight = 374 Then
            PictureBox1.Image = Media.Images.KhYCjBiiX()
        ElseIf PubClass.ScreenHeight = 748 Then
            PictureBox1.Image = Media.Images.l2o8dEg72()
        Else
            PictureBox1.Image = Media.Images.sbxGqYY9Z()
        End If
        Call GetManSet()
    End Sub

    ''' <summary>
    ''' Takes only the first row of the first table and splits its WalkSet text on "%"; for example
    ''' "60%70%5" gives weight 60, stride 70 and speed 5.
    ''' </summary>
    Public Sub GetManSet()
        Dim read_dataSet As New DataSet
        Dim get_dataRow As DataRow

        Try
            read_dataSet.ReadXml(PubClass.CurrentDirectory & "\Walking.xml")
        Catch ex As Exception
            MessageBox.Show("文件配置管理失败，系统加载用户设置时出现问题！", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            myWeight = -1
            Exit Sub
        End Try

        ' This access sits outside the Try, so the file must hold at least one table with one row.
        get_dataRow = read_dataSet.Tables(0).Rows(0)
        Dim GetData As String = get_dataRow.Item("WalkSet").ToString
        Dim GetDatas() As String = GetData.Split("%"c)
        ' Fewer than three parts or a non-numeric part throws here and sets weight to -1, but
        ' fields assigned before the failing part keep their new values.
        Try
            myWeight = CInt(GetDatas(0))
            My步幅 = CInt(GetDatas(1))
            My速度 = CInt(GetDatas(2))
        Catch E As Exception
            myWeight = -1
        End Try

    End Sub

    ''' <summary>
    ''' The -1 weight sentinel set by GetManSet is what the Set and Start handlers check before
    ''' using these fields.
    ''' </summary>
    Private Shadows myWeight As Integer
    Private Shadows My步幅 As Integer
    Private Shadows My速度 As Integer

    Private Sub MenuItemSet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemSet.Click
        Dim dlgUserSet As New fmWelcome_Sport
        If myWeight = -1 Then
            ' With no valid settings the jump skips the assignments, so the dialog opens without
            ' values from this form.
            GoTo dlgend
        End If
        dlgUserSet.MyWeight = myWeight
        dlgUserSet.My步幅 = My步幅
        dlgUserSet.My速度 = My速度 '将数据传到设置窗体
dlgend: dlgUserSet.ShowDialog()
        ' Re-reading after the modal dialog closes loads the file's current contents into the
        ' fields.
        Call GetManSet()
    End Sub

    Private Sub MenuItemStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemStart.Click
        Dim StartSet As fmMain_Sport
        ' The main sport form is never opened while the settings are invalid.
        If myWeight = -1 Then
            MessageBox.Show("在打开此窗体之前请进行系统配置!", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        StartSet = New fmMain_Sport
        StartSet.MyWeight = myWeight
        StartSet.My步幅 = My步幅
        StartSet.My步行速度 = My速度
        StartSet.ShowDialog()
    End Sub

    ''' <summary>
    ''' Help, record, about and exit items only open modal forms or close this one; none pass or
    ''' change the settings fields.
    ''' </summary>
    Private Sub MenuItemHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemHelp.Click
        Dim ShowHelp As New fmHelp_Sport
        ShowHelp.ShowDialog()
    End Sub

    Private Sub MenuItemReCord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemReCord.Click
        Dim ShowRecord As New fmShowRecord_Sport
        ShowRecord.ShowDialog()
    End Sub

    Private Sub MenuItemClearReCord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemClearReCord.Click
        Dim write_dataSet As New DataSet
        Dim get_dataRow As DataRow


        If MessageBox.Show("确认是否从数据库中删除全部记录(运动记录不可恢复)？", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.No Then
            Exit Sub
        End If

        Try
            write_dataSet.ReadXml(PubClass.CurrentDirectory & "\Walking.xml")
        Catch ex As Exception
            MessageBox.Show("文件配置管理失败，系统清除内存记录时出现问题！", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try

        '清空已经写入的记录数据
        get_dataRow = write_dataSet.Tables(0).Rows(0)
        ' Only WalkRecord in the first row is emptied; the other columns, including WalkSet, are
        ' written back as they were read.
        get_dataRow("WalkRecord") = ""
        Try
            write_dataSet.WriteXml(PubClass.CurrentDirectory & "\Walking.xml")
            MessageBox.Show("已成功从内存中删除全部记录！", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            MessageBox.Show("保存文件失败，系统清除内存记录时出现问题！", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try
    End Sub

    Private Sub MenuItemAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemAbout.Click
        Dim aboutsport As New fmAbout_Sport
        aboutsport.ShowDialog()
    End Sub

    Private Sub MenuItemExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemExit.Click
        '关闭窗口
        Me.Close()
    End Sub
End Class
