Imports System.Text

Namespace Global.DB.Base.Crypt
    Public MustInherit Class CryptBase
        Public MustOverride Function Encode(ByVal text As String) As String
        Public MustOverride Function Decode(ByVal text As String) As String
    End Class

    ''' <summary>
    ''' dbentry 中的口令以 Base64 编码保存
    ''' </summary>
    Public Class Base64Crypt
        Inherits CryptBase

        ''' <summary>
        ''' Encode and Decode are inverses over UTF-8, so non-ASCII text such as 是 survives a round
        ''' trip.
        ''' </summary>
        Public Overrides Function Encode(ByVal text As String) As String
            Return Convert.ToBase64String(Encoding.UTF8.GetBytes(text))
        End Function

        Public Overrides Function Decode(ByVal text As String) As String
            ' Text that is not valid Base64 makes FromBase64String throw FormatException instead
            ' of returning a value.
            Return Encoding.UTF8.GetString(Convert.FromBase64String(text))
        End Function
    End Class

    Public Class CryptFactory
        Public Shared Function GetCrypt() As CryptBase
            ' Each call returns a new Base64Crypt instance.
            Return New Base64Crypt
        End Function
    End Class
End Namespace
