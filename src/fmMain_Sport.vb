''' <summary>
''' 开始记录：记录一次步行
''' </summary>
Public Class fmMain_Sport

    ''' <summary>
    ''' Weight in kilograms, stride in centimetres and speed in kilometres per hour are set from
    ''' outside before the form loads, since ShowWalk reads all three on Load.
    ''' </summary>
    Public MyWeight As Integer
    Public My步幅 As Integer
    Public My步行速度 As Integer

    ' Seconds walked so far; the one-second Timer1 counts them while recording.
    Private mySeconds As Integer
    Private my步数 As Integer
    Private my距离 As Double
    Private my热量 As Double

    Private Sub fmMain_Sport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ShowWalk()
    End Sub

    Private Sub MenuItemStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemStart.Click
        ' One menu item both starts and pauses the walk; mySeconds is never reset here, so a pause
        ' keeps the time walked and resuming continues from it.
        Timer1.Enabled = Not Timer1.Enabled
        If Timer1.Enabled Then
            MenuItemStart.Text = "暂停"
        Else
            MenuItemStart.Text = "开始"
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Only the second count is kept; ShowWalk derives every other figure from it again.
        mySeconds = mySeconds + 1
        Call ShowWalk()
    End Sub

    ''' <summary>
    ''' Recomputes distance, steps and calories from mySeconds alone. On Load, with mySeconds at 0,
    ''' all four labels show zero values and the time shows 00:00:00.
    ''' </summary>
    Private Sub ShowWalk()
        ' 距离(公里) = 速度(公里/小时) × 时间(小时)；步数 = 距离(厘米) / 步幅(厘米)
        my距离 = My步行速度 * mySeconds / 3600
        ' Int truncates: at 5 km/h and 70 cm after 60 s, distance is 300 / 3600 = 0.0833 km, which
        ' is 8333.3 cm, giving 119 steps.
        my步数 = Int(my距离 * 100000 / My步幅)
        ' 热量(千卡) = 体重(公斤) × 距离(公里) × 1.036
        my热量 = MyWeight * my距离 * 1.036
        ' TimeSpan prints as hours:minutes:seconds, so 60 seconds shows as 00:01:00.
        LabelTime.Text = "时间：" & TimeSpan.FromSeconds(mySeconds).ToString
        Label步数.Text = "步数：" & my步数
        Label距离.Text = "距离：" & Format(my距离, "0.000") & " 公里"
        Label热量.Text = "热量：" & Format(my热量, "0.0") & " 千卡"
    End Sub

    Private Sub MenuItemReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemReturn.Click
        ' Stopping first ensures no tick can change the figures that SaveRecord writes.
        Timer1.Enabled = False
        ' A walk that was never started, with 0 seconds, adds no record.
        If mySeconds > 0 Then
            Call SaveRecord()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the whole file, appends to the WalkRecord field of the first row of the first table,
    ''' and writes everything back. If the read fails, nothing is written.
    ''' </summary>
    Private Sub SaveRecord()
        Dim write_dataSet As New DataSet
        Dim get_dataRow As DataRow

        Try
            write_dataSet.ReadXml(PubClass.CurrentDirectory & "\Walking.xml")
        Catch ex As Exception
            MessageBox.Show("文件配置管理失败，系统读取运动记录时出现问题！", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try

        ' One record is date and time, duration, steps, distance and calories joined by "%";
        ' records are joined by "#". WalkSet stays.
        Dim Record As String = Format(Now, "yyyy-MM-dd HH:mm") & "%" & TimeSpan.FromSeconds(mySeconds).ToString & "%" & my步数 & "%" & Format(my距离, "0.000") & "%" & Format(my热量, "0.0")
        get_dataRow = write_dataSet.Tables(0).Rows(0)
        ' Without this check an empty field would get a leading "#", and a later split would show
        ' an empty record.
        If get_dataRow("WalkRecord").ToString = "" Then
            get_dataRow("WalkRecord") = Record
        Else
            get_dataRow("WalkRecord") = get_dataRow("WalkRecord").ToString & "#" & Record
        End If
        Try
            write_dataSet.WriteXml(PubClass.CurrentDirectory & "\Walking.xml")
        Catch ex As Exception
            MessageBox.Show("保存文件失败，系统保存运动记录时出现问题！", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
