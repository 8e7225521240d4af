Imports System.Configuration

Namespace Global.DB.Base.Config
    ''' <summary>
    ''' 程序配置文件 appSettings
    ''' </summary>
    Public Class KFAppConfig
        Public Shared Function AppSetting(ByVal key As String) As String
            ' Appending "" turns a missing key's Nothing into "", so callers never receive
            ' Nothing.
            Return ConfigurationManager.AppSettings(key) & ""
        End Function
    End Class
End Namespace
