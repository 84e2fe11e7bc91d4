Namespace Media
    ''' <summary>
    ''' Background images embedded in the program, one for each working-area height. Each is a
    ''' blank placeholder.
    ''' </summary>
    Public Class Images
        Public Shared Function sbxGqYY9Z() As Image
            Return Embedded("sbxGqYY9Z")
        End Function

        Public Shared Function e87hWHYmE() As Image
            Return Embedded("e87hWHYmE")
        End Function

        Public Shared Function KhYCjBiiX() As Image
            Return Embedded("KhYCjBiiX")
        End Function

        Public Shared Function l2o8dEg72() As Image
            Return Embedded("l2o8dEg72")
        End Function

        Private Shared Function Embedded(ByVal name As String) As Image
            Return New Bitmap(GetType(Images).Assembly.GetManifestResourceStream(name & ".png"))
        End Function
    End Class
End Namespace
