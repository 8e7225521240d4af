' Names the stored procedure that writes URL log rows, and counts logged rows per NodeID and
' langno for a month, taking month then year.
Namespace DB
#Region " Class Comment "

Public Class LogURLSQL

  Public Sub New()
  End Sub

  Public Shared INSERT_LOG As String = "sp_add_logurl"


  Public Shared GET_LOG_MSG_BY_DATE_MONTH As String = " SELECT  NodeID, langno, COUNT(*) AS COUNT   FROM tb_LogURL " _
   & " where DatePart(mm,createTime) = ? AND DatePart(yyyy,createTime) = ? GROUP BY NodeID, langno"
End Class
#End Region
End Namespace
