Public Class fmHelp_Sport

    ''' <summary>
    ''' Handles needs the designer half's WithEvents declaration of MenuItem_Exit.
    ''' </summary>
    Private Sub MenuItem_Exit_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles MenuItem_Exit.Click
        Me.Close()
    End Sub
End Class
