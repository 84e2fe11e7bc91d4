' Stand-in for the TeleadMobileAD advertising SDK, which is an outside ad service and is not
' rebuilt here. It holds only the members that Walking calls, shows no ads and opens no connection.
Namespace TeleadMobileAD
    ''' <summary>
    ''' The ad strip that the forms dock at their bottom. It stays blank.
    ''' </summary>
    Public Class CommonADView
        Inherits Control

        ''' <summary>
        ''' Takes the application's ad ID.
        ''' </summary>
        Public Sub s(ByVal appId As String)
        End Sub

        ''' <summary>
        ''' Takes the ad refresh interval in milliseconds.
        ''' </summary>
        Public Sub w(ByVal interval As Integer)
        End Sub
    End Class

    Public Module ADStarter
        ''' <summary>
        ''' Registers a form with the ad service.
        ''' </summary>
        Public Sub bo(ByVal form As Form)
        End Sub
    End Module
End Namespace
