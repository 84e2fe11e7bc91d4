''' <summary>
''' The same list step answers both openings of the record view. It reads each row's item text,
''' which is the date and time, and SubItems(4), the calories, which is the fifth saved field. Two
''' saved records appear as two rows in saved order. After clearing, answered with Yes and then OK,
''' reopening the view adds no rows and the count label reports that there are no records.
''' </summary>
Public Class fmShowRecord_SportTests

    <Fact>
    Public Sub SavedWalksShowAsRowsAndNoneAfterClear()
        WriteWalking("60%70%5", "2026-12-01 08:00%00:00:10%19%0.014%0.9#2026-12-02 09:30%00:01:00%119%0.083%5.2")
        Dim rows As New List(Of String)
        Dim count As String = ""
        Dim list As Action(Of Form) =
            Sub(d)
                Dim view As fmShowRecord_Sport = d
                For Each row As ListViewItem In view.ListView1.Items
                    rows.Add(row.Text & "|" & row.SubItems(4).Text)
                Next
                count = view.LabelCount.Text
                view.MenuItemReturn.PerformClick()
            End Sub
        Answer(list, Yes, OK, list)
        Using f As New fmFirstForm
            f.Show()
            f.MenuItemReCord.PerformClick()
            Assert.Equal({"2026-12-01 08:00|0.9", "2026-12-02 09:30|5.2"}, rows)
            rows.Clear()
            f.MenuItemClearReCord.PerformClick()
            f.MenuItemReCord.PerformClick()
        End Using
        Assert.Empty(rows)
        Assert.Equal("没有运动记录", count)
    End Sub
End Class
