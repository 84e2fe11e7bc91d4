''' <summary>
''' 用户设置
''' </summary>
Public Class fmWelcome_Sport

    ' -1 means no stored settings were handed in, and the fields open empty.
    Public MyWeight As Integer = -1
    ''' <summary>
    ''' Stride in centimetres and speed in kilometres per hour are handed in together with MyWeight.
    ''' </summary>
    Public My步幅 As Integer
    Public My速度 As Integer

    Private Sub fmWelcome_Sport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The text boxes keep their designer contents, so a first-time user starts from blank
        ' fields.
        If MyWeight = -1 Then
            Exit Sub
        End If
        TextBoxWeight.Text = MyWeight.ToString
        TextBox步幅.Text = My步幅.ToString
        TextBox速度.Text = My速度.ToString
    End Sub

    Private Sub MenuItemSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSave.Click
        Dim write_dataSet As New DataSet

        ' Uses And rather than AndAlso, so all three boxes are tested. IsNumeric also accepts
        ' decimals, which CInt then rounds: for example, a stride of "70.4" is saved as 70. On
        ' refusal, nothing is read or written and the form stays open.
        If Not (IsNumeric(TextBoxWeight.Text) And IsNumeric(TextBox步幅.Text) And IsNumeric(TextBox速度.Text)) Then
            MessageBox.Show("体重、步幅和速度都必须填写数字！", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Try
            ' Reading the existing file first is what lets WalkRecord survive the write; if the
            ' read fails, the settings are not saved and the form stays open.
            write_dataSet.ReadXml(PubClass.CurrentDirectory & "\Walking.xml")
        Catch ex As Exception
            MessageBox.Show("文件配置管理失败，系统读取用户设置时出现问题！", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try

        ' WalkSet is stored as weight%stride%speed, the form GetManSet reads. WalkRecord stays.
        write_dataSet.Tables(0).Rows(0)("WalkSet") = CInt(TextBoxWeight.Text) & "%" & CInt(TextBox步幅.Text) & "%" & CInt(TextBox速度.Text)
        Try
            write_dataSet.WriteXml(PubClass.CurrentDirectory & "\Walking.xml")
        Catch ex As Exception
            MessageBox.Show("保存文件失败，系统保存用户设置时出现问题！", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try
        ' The form closes only after a successful write; after a failed write it stays open with
        ' the entered values.
        Me.Close()
    End Sub

    Private Sub MenuItemReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemReturn.Click
        Me.Close()
    End Sub
End Class
