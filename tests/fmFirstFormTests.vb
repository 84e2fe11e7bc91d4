''' <summary>
''' Each test prepares Walking.xml with WriteWalking, or deletes it, then queues one answer per
''' expected modal form with Answer before driving fmFirstForm's menu items, and afterwards checks
''' the sequence of forms seen and the file. Start opens fmMain_Sport and the form shows a
''' background image. Help shows text that mentions clearing records, and About carries an icon.
''' Clearing records asks first: No keeps WalkRecord, while Yes empties it, keeps WalkSet, and is
''' followed by an OK message. A missing file gives one message while the form is shown and a second
''' when Start is pressed.
''' </summary>
Public Class fmFirstFormTests

    <Fact>
    Public Sub StartShowsBackgroundAndReadsSettings()
        WriteWalking("60%70%5", "")
        Dim seen = Answer(Sub(d) CType(d, fmMain_Sport).MenuItemReturn.PerformClick())
        Using f As New fmFirstForm
            f.Show()
            Assert.NotNull(f.PictureBox1.Image)
            f.MenuItemStart.PerformClick()
        End Using
        Assert.Equal({"fmMain_Sport"}, seen)
    End Sub

    <Fact>
    Public Sub HelpShowsTextAndAboutShowsIcon()
        WriteWalking("", "")
        Dim help As String = ""
        Dim icon As Drawing.Icon = Nothing
        Dim seen = Answer(
            Sub(d)
                help = CType(d, fmHelp_Sport).TextBox1.Text
                CType(d, fmHelp_Sport).MenuItem_Exit.PerformClick()
            End Sub,
            Sub(d)
                icon = d.Icon
                CType(d, fmAbout_Sport).MenuItem_Return.PerformClick()
            End Sub)
        Using f As New fmFirstForm
            f.Show()
            f.MenuItemHelp.PerformClick()
            f.MenuItemAbout.PerformClick()
        End Using
        Assert.Contains("清除记录", help)
        Assert.NotNull(icon)
        Assert.Equal({"fmHelp_Sport", "fmAbout_Sport"}, seen)
    End Sub

    <Fact>
    Public Sub ClearRecordsKeepsSettingsAndNoKeepsAll()
        WriteWalking("60%70%5", "r1#r2")
        Dim seen = Answer(No, Yes, OK)
        Using f As New fmFirstForm
            f.Show()
            f.MenuItemClearReCord.PerformClick()
            Assert.Equal("r1#r2", ReadWalking()("WalkRecord"))
            f.MenuItemClearReCord.PerformClick()
        End Using
        Assert.Equal(3, seen.Count)
        Assert.Equal("", ReadWalking()("WalkRecord"))
        Assert.Equal("60%70%5", ReadWalking()("WalkSet"))
    End Sub

    <Fact>
    Public Sub UnreadableFileIsReportedAndStartRefuses()
        IO.File.Delete(WalkingXml)
        Dim seen = Answer(OK, OK)
        Using f As New fmFirstForm
            f.Show()
            Assert.NotNull(f.PictureBox1.Image)
            f.MenuItemStart.PerformClick()
        End Using
        Assert.Equal({"MessageBoxForm", "MessageBoxForm"}, seen)
    End Sub
End Class
