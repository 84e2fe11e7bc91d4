''' <summary>
''' 帮助
''' </summary>
Public Class fmAbout_Sport

    ''' <summary>
    ''' Clicking the return menu item closes this form; nothing else happens here.
    ''' </summary>
    Private Sub MenuItem_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem_Return.Click
        Me.Close()
    End Sub
End Class
