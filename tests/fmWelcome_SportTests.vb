''' <summary>
''' With WalkSet empty, the settings dialog opens with blank fields. Saving 60, 70 and 5 writes
''' "60%70%5" while keeping WalkRecord "r1", and Start then hands those values to fmMain_Sport's
''' public fields. Emptying the stride field and saving brings up a message, answered with OK, and
''' leaves the dialog open. The dialog is listed a second time because it becomes the top modal form
''' again once the message closes. The third step leaves through Return, and WalkSet stays as it
''' was.
''' </summary>
Public Class fmWelcome_SportTests

    <Fact>
    Public Sub SavedSettingsStandInFileAndAreHandedToStart()
        WriteWalking("", "r1")
        Dim opened As String = Nothing
        Dim handed As String = ""
        Answer(
            Sub(d)
                Dim dlg As fmWelcome_Sport = d
                opened = dlg.TextBoxWeight.Text & dlg.TextBox步幅.Text & dlg.TextBox速度.Text
                dlg.TextBoxWeight.Text = "60"
                dlg.TextBox步幅.Text = "70"
                dlg.TextBox速度.Text = "5"
                dlg.MenuItemSave.PerformClick()
            End Sub,
            Sub(d)
                Dim walk As fmMain_Sport = d
                handed = walk.MyWeight & "/" & walk.My步幅 & "/" & walk.My步行速度
                walk.MenuItemReturn.PerformClick()
            End Sub)
        Using f As New fmFirstForm
            f.Show()
            f.MenuItemSet.PerformClick()
            f.MenuItemStart.PerformClick()
        End Using
        Assert.Equal("", opened)
        Assert.Equal("60%70%5", ReadWalking()("WalkSet"))
        Assert.Equal("r1", ReadWalking()("WalkRecord"))
        Assert.Equal("60/70/5", handed)
    End Sub

    <Fact>
    Public Sub EmptyFieldIsRefusedAndNothingIsWritten()
        WriteWalking("60%70%5", "")
        Dim opened As String = ""
        Dim seen = Answer(
            Sub(d)
                Dim dlg As fmWelcome_Sport = d
                opened = dlg.TextBoxWeight.Text & "/" & dlg.TextBox步幅.Text & "/" & dlg.TextBox速度.Text
                dlg.TextBox步幅.Text = ""
                dlg.MenuItemSave.PerformClick()
            End Sub,
            OK,
            Sub(d) CType(d, fmWelcome_Sport).MenuItemReturn.PerformClick())
        Using f As New fmFirstForm
            f.Show()
            f.MenuItemSet.PerformClick()
        End Using
        Assert.Equal("60/70/5", opened)
        Assert.Equal({"fmWelcome_Sport", "MessageBoxForm", "fmWelcome_Sport"}, seen)
        Assert.Equal("60%70%5", ReadWalking()("WalkSet"))
    End Sub
End Class
