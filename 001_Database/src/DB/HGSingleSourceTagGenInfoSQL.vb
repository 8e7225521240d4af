' Holds the SQL text for reading, adding, changing and removing rows of
' tb_HGSingleSourceTagGenInfo. Values are passed as named @ parameters, and the names the caller
' adds must match them.
Namespace DB
#Region " Class Comment "

Public Class HGSingleSourceTagGenInfoSQL
	Public Const SQL_GET_INFO_BY_SSTCODE As String = _
	 "SELECT ID, SSTCode, updated, createTime, lastModified " & _
	 "FROM tb_HGSingleSourceTagGenInfo " & _
	 "WHERE SSTCode = @SSTCode"
	Public Const SQL_GET_INFO_ALL As String = _
	  "SELECT ID, SSTCode, updated, createTime, lastModified " & _
	  "FROM tb_HGSingleSourceTagGenInfo"
	Public Const SQL_GET_INFO_BY_UPDATED As String = _
	 "SELECT ID, SSTCode, updated, createTime, lastModified " & _
	 "FROM tb_HGSingleSourceTagGenInfo " & _
	 "WHERE updated = @updated"
	Public Const SQL_ADD_INFO As String = _
	"INSERT INTO tb_HGSingleSourceTagGenInfo (SSTCode, updated, createTime, lastModified) " & _
	"VALUES (@SSTCode, @updated, @createTime, @lastModified)"
	''' <summary>
	''' Leaves createTime as it was first written; only lastModified is refreshed here.
	''' </summary>
	Public Const SQL_UPD_INFO As String = _
	"UPDATE tb_HGSingleSourceTagGenInfo " & _
	   "SET SSTCode = @SSTCode, " & _
	   "updated = @updated, " & _
	   "lastModified = @lastModified " & _
	"WHERE ID = @ID"
	''' <summary>
	''' Two parameter names are needed because one carries the new updated value and the other
	''' selects rows by their old one, so every matching row changes in one statement.
	''' </summary>
	Public Const SQL_UPD_INFO_BY_UPDATED As String = _
	"UPDATE tb_HGSingleSourceTagGenInfo " & _
	 "SET updated = @updated1, " & _
	 "lastModified = @lastModified " & _
	 "WHERE updated = @updated2"

	Public Const SQL_DEL_INFO As String = _
		"DELETE FROM tb_HGSingleSourceTagGenInfo " & _
		"WHERE ID = @ID"
	Public Const SQL_DEL_INFO_BY_SSTCODE As String = _
	 "DELETE FROM tb_HGSingleSourceTagGenInfo " & _
	 "WHERE SSTCode = @SSTCode"
End Class
#End Region
End Namespace
