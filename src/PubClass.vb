''' <summary>
''' 全局设置：屏幕高度、分辨率倍数和程序所在目录
''' </summary>
Public Class PubClass
    Public Shared ScreenHeight As Short
    Public Shared myPI As Integer = 1
    ''' <summary>
    ''' The program's folder, where Walking.xml lies.
    ''' </summary>
    Public Shared CurrentDirectory As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("\"c, "/"c)
End Class
