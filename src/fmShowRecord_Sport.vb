''' <summary>
''' 记录查看
''' </summary>
Public Class fmShowRecord_Sport

    ''' <summary>
    ''' Each record becomes one ListViewItem in saved order: its first field, the date and time, is
    ''' the item text, and the remaining fields are its subitems.
    ''' </summary>
    Private Sub fmShowRecord_Sport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim read_dataSet As New DataSet

        Try
            read_dataSet.ReadXml(PubClass.CurrentDirectory & "\Walking.xml")
        Catch ex As Exception
            MessageBox.Show("文件配置管理失败，系统读取运动记录时出现问题！", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try

        ' Records are joined by "#", and the fields of one record by "%", as fmMain_Sport saves them.
        Dim GetData As String = read_dataSet.Tables(0).Rows(0).Item("WalkRecord").ToString
        ' Splitting an empty string still yields one empty element, which would be listed as one
        ' blank record.
        If GetData = "" Then
            LabelCount.Text = "没有运动记录"
            Exit Sub
        End If
        For Each Record As String In GetData.Split("#"c)
            ListView1.Items.Add(New ListViewItem(Record.Split("%"c)))
        Next
        ' Counts the rows added, which is one per "#"-separated record.
        LabelCount.Text = "共 " & ListView1.Items.Count & " 条运动记录"
    End Sub

    Private Sub MenuItemReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemReturn.Click
        Me.Close()
    End Sub
End Class
