Namespace DB
#Region " Class Comment "

''' <summary>
''' SQL text for tb_HGHTMLLocalEvent, with named @ parameters that callers must bind by name.
''' </summary>
Public Class HGHTMLLocalEventSQL
	''' <summary>
	''' Reads one event by eventID; the nine-column list is the same in all three selects, so one
	''' row mapping fits each result.
	''' </summary>
	Public Const SQL_GET_EVENT As String = _
	  "SELECT eventID, siteID, param, sourcePath, targetPath, createTime, finishTime, type, status " & _
	  "FROM tb_HGHTMLLocalEvent " & _
	  "WHERE eventID = @eventID"
	''' <summary>
	''' Returns every event, in no set order.
	''' </summary>
	Public Const SQL_GET_EVENT_ALL As String = _
	  "SELECT eventID, siteID, param, sourcePath, targetPath, createTime, finishTime, type, status " & _
	  "FROM tb_HGHTMLLocalEvent"
	Public Const SQL_GET_EVENT_BY_STATUS As String = _
  "SELECT eventID, siteID, param, sourcePath, targetPath, createTime, finishTime, type, status " & _
  "FROM tb_HGHTMLLocalEvent " & _
	  "WHERE status = @status"
	''' <summary>
	''' Returns the new eventID as column ID in the same batch.
	''' </summary>
	Public Const SQL_ADD_EVENT As String = _
"INSERT INTO tb_HGHTMLLocalEvent (param, siteID, sourcePath, targetPath, createTime, finishTime, type, status) " & _
"VALUES (@param, @siteID, @sourcePath, @targetPath, @createTime, @finishTime, @type, @status);" & _
 "SELECT @@IDENTITY AS 'ID' "
	''' <summary>
	''' createTime and type are fixed at insert and never updated.
	''' </summary>
	Public Const SQL_UPD_EVENT As String = _
	"UPDATE tb_HGHTMLLocalEvent " & _
	   "SET param = @param, " & _
	   "siteID = @siteID, " & _
	   "sourcePath = @sourcePath, " & _
	   "targetPath = @targetPath, " & _
	   "finishTime = @finishTime, " & _
	   "status = @status " & _
	"WHERE eventID = @eventID "
	''' <summary>
	''' Removes one event by eventID; an unknown ID deletes nothing.
	''' </summary>
	Public Const SQL_DEL_EVENT As String = _
	   "DELETE FROM tb_HGHTMLLocalEvent " & _
	   "WHERE eventID = @eventID"

End Class
#End Region
End Namespace
