' Holds the SQL for tb_HGSiteMapNodeGenInfo, whose rows are read and deleted either by ID or by
' the pair of nodeID and charsetID, and which carry prod and test columns side by side.
Namespace DB
#Region " Class Comment "

Public Class HGSiteMapNodeGenInfoSQL
	Public Const SQL_GET_INFO_BY_NODEID_N_CHARSETID As String = _
	  "SELECT ID, nodeID, charsetID, contentTextID, createTime, updated, prodIsAuto, prodLastGenerated , testIsAuto, testLastGenerated " & _
	  "FROM tb_HGSiteMapNodeGenInfo " & _
	  "WHERE nodeID = @nodeID " & _
	  "AND charsetID = @charsetID"
	Public Const SQL_GET_INFO_ALL As String = _
	  "SELECT ID, nodeID, charsetID, contentTextID, createTime, updated, prodIsAuto, prodLastGenerated , testIsAuto, testLastGenerated " & _
	  "FROM tb_HGSiteMapNodeGenInfo"
	Public Const SQL_ADD_INFO As String = _
	"INSERT INTO tb_HGSiteMapNodeGenInfo (nodeID, charsetID, contentTextID, updated, prodIsAuto, prodLastGenerated , testIsAuto, testLastGenerated, createTime) " & _
	"VALUES (@nodeID, @charsetID, @contentTextID, @updated, @prodIsAuto, @prodLastGenerated , @testIsAuto, @testLastGenerated, @createTime);" & _
	  "SELECT @@IDENTITY AS 'ID' "
	''' <summary>
	''' Rewrites every column except createTime, so the caller must pass all current values, not
	''' only the changed ones.
	''' </summary>
	Public Const SQL_UPD_INFO As String = _
	"UPDATE tb_HGSiteMapNodeGenInfo " & _
	   "SET nodeID = @nodeID, " & _
	   "charsetID = @charsetID, " & _
	   "contentTextID = @contentTextID, " & _
	   "updated = @updated, " & _
	   "prodIsAuto = @prodIsAuto, " & _
	   "prodLastGenerated = @prodLastGenerated, " & _
	   "testIsAuto = @testIsAuto, " & _
	   "testLastGenerated = @testLastGenerated " & _
	"WHERE ID = @ID"
	Public Const SQL_DEL_INFO As String = _
		"DELETE FROM tb_HGSiteMapNodeGenInfo " & _
		"WHERE ID = @ID"
	Public Const SQL_DEL_INFO_BY_NODEID_N_CHARSETID As String = _
		"DELETE FROM tb_HGSiteMapNodeGenInfo " & _
		"WHERE nodeID = @nodeID " & _
		"AND charsetID = @charsetID"

End Class
#End Region
End Namespace
