Public Class fmHelp_Sport

    ''' <summary>
    ''' Runs when the Exit menu command is chosen and closes this help screen.
    ''' </summary>
    Private Sub MenuItem_Exit_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles MenuItem_Exit.Click
        Me.Close()
    End Sub
End Class
