''' <summary>
''' The walking test opens fmMain_Sport through Start and invokes Timer's non-public OnTick sixty
''' times on Timer1, so one simulated minute passes without waiting. It then checks the four labels
''' against the formulas. Leaving through Return must append exactly one record after the existing
''' one, with the time, steps, distance and calories joined by "%", and leave WalkSet unchanged. A
''' WalkSet with only two "%"-separated values makes Start show a single message box instead of the
''' walking form.
''' </summary>
Public Class fmMain_SportTests

    <Fact>
    Public Sub WalkShowsFormulaValuesAndReturnAppendsOneRecord()
        WriteWalking("60%70%5", "2026-12-01 08:00%00:00:10%19%0.014%0.9")
        Dim shown As String = ""
        Answer(
            Sub(d)
                Dim walk As fmMain_Sport = d
                walk.MenuItemStart.PerformClick()
                ' Sixty ticks of the one-second timer: one minute at 5 km/h is 0.083 km,
                ' 8333 cm / 70 cm = 119 steps and 60 kg × 0.083 km × 1.036 = 5.2 kcal.
                Dim onTick = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                For i As Integer = 1 To 60
                    onTick.Invoke(walk.Timer1, {EventArgs.Empty})
                Next
                shown = walk.LabelTime.Text & walk.Label步数.Text & walk.Label距离.Text & walk.Label热量.Text
                walk.MenuItemReturn.PerformClick()
            End Sub)
        Using f As New fmFirstForm
            f.Show()
            f.MenuItemStart.PerformClick()
        End Using
        Assert.Equal("时间：00:01:00步数：119距离：0.083 公里热量：5.2 千卡", shown)
        Dim records() As String = ReadWalking()("WalkRecord").ToString.Split("#"c)
        Assert.Equal(2, records.Length)
        Assert.EndsWith("%00:01:00%119%0.083%5.2", records(1))
        Assert.Equal("60%70%5", ReadWalking()("WalkSet"))
    End Sub

    <Fact>
    Public Sub UnusableSettingsRefuseStart()
        WriteWalking("60%70", "")
        Dim seen = Answer(OK)
        Using f As New fmFirstForm
            f.Show()
            f.MenuItemStart.PerformClick()
        End Using
        Assert.Equal({"MessageBoxForm"}, seen)
    End Sub
End Class
