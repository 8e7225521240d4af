' Holds the SQL for reading, adding, changing and deleting tb_MemberType rows by memberTypeID.
Namespace DB
#Region " Class Comment "

Public Class MemberTypeSQL
	Public Const SQL_GET_MEMBERTYPE As String = _
		"SELECT * " & _
		"FROM tb_MemberType " & _
		"WHERE memberTypeID = @memberTypeID"
	Public Const SQL_GET_MEMBERTYPE_ALL As String = _
	 "SELECT * " &
	 "FROM tb_MemberType"
	Public Const SQL_ADD_MEMBERTYPE As String = _
		"INSERT INTO tb_MemberType (typeName, requiredField, adminUserIDs, adminUserGroupIDs, createTime, modifiedTime) " & _
		"VALUES (@typeName, @requiredField, @adminUserIDs, @adminUserGroupIDs, @createTime, @modifiedTime); " & _
		"SELECT @@IDENTITY AS 'ID'"
	''' <summary>
	''' createTime is not in the SET list, so it keeps the value written at insert while
	''' modifiedTime is replaced.
	''' </summary>
	Public Const SQL_UPD_MEMBERTYPE As String = _
		"UPDATE tb_MemberType " & _
		"SET typeName = @typeName, requiredField = @requiredField, adminUserIDs = @adminUserIDs, adminUserGroupIDs = @adminUserGroupIDs, modifiedTime = @modifiedTime " & _
		"WHERE memberTypeID = @memberTypeID"
	Public Const SQL_DEL_MEMBERTYPE As String = _
		"DELETE FROM tb_MemberType " & _
		"WHERE memberTypeID = @memberTypeID"
End Class
#End Region
End Namespace
