' Holds the query that fetches the stored error message for one error code.
Namespace DB
#Region " Class Comment "

Public Class SiteErrorSQL


  Public Shared SQL_GET_ERROR_MSG As Object = "SELECT errorMsg " _
     & "FROM tb_ErrorMsg " _
     & "WHERE errorCode = ? "


End Class
#End Region
End Namespace
