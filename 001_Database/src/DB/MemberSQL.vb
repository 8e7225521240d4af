' Holds the SQL for reading, writing and counting tb_Member rows, with named @ parameters that
' callers bind by name. Searches by name use LIKE, so the caller chooses the pattern.
Namespace DB
#Region " Class Comment "

Public Class MemberSQL
	Public Const SQL_GET_MEMBER As String = _
		"SELECT * " & _
		"FROM tb_Member " & _
		"WHERE memberID = @memberID"
	Public Const SQL_GET_MEMBER_ALL As String = _
		"SELECT * " & _
		"FROM tb_Member"
	Public Const SQL_GET_MEMBER_BY_STATUS As String = _
		"SELECT * " & _
		"FROM tb_Member " & _
		"WHERE status = @status"
	''' <summary>
	''' The comma join with the memberTypeID condition keeps only members whose type row exists.
	''' SELECT * returns the columns of both tables, so memberTypeID appears twice.
	''' </summary>
	Public Const SQL_GET_MEMBER_BY_MEMBERTYPENAME_ALIKE As String = _
		"SELECT * " & _
		"FROM tb_Member, tb_MemberType " & _
		"WHERE tb_Member.memberTypeID =tb_MemberType.memberTypeID " & _
		"AND tb_MemberType.typeName like @typeName"
	Public Const SQL_GET_MEMBER_BY_MEMBERNAME_ALIKE As String = _
		"SELECT * " & _
		"FROM tb_Member " & _
		"WHERE memberName like @memberName"
	Public Const SQL_GET_MEMBER_BY_STATUS_N_MEMBERTYPENAME_ALIKE As String = _
		"SELECT * " & _
		"FROM tb_Member, tb_MemberType " & _
		"WHERE status = @status " & _
		"AND tb_Member.memberTypeID =tb_MemberType.memberTypeID " & _
		"AND tb_MemberType.typeName like @typeName"
	Public Const SQL_GET_MEMBER_BY_STATUS_N_MEMBERNAME_ALIKE As String = _
		"SELECT * " & _
		"FROM tb_Member " & _
		"WHERE status = @status " & _
		"AND memberName like @memberName"
	Public Const SQL_ADD_MEMBER As String = _
		"INSERT INTO tb_Member (memberTypeID, loginName, loginPassword, memberName, gender, email, dob, telephone, occupation, status, expiryTime, lastLoginTime, createTime, modifiedTime) " & _
		"VALUES (@memberTypeID, @loginName, @loginPassword, @memberName, @gender, @email, @dob, @telephone, @occupation, @status, @expiryTime, @lastLoginTime, @createTime, @modifiedTime); " & _
		"SELECT @@IDENTITY AS 'ID'"
	''' <summary>
	''' Every column but createTime is overwritten, so unchanged fields must be passed with their
	''' current values.
	''' </summary>
	Public Const SQL_UPD_MEMBER As String = _
		"UPDATE tb_Member " & _
		"SET memberTypeID = @memberTypeID, loginName = @loginName, loginPassword = @loginPassword, memberName = @memberName, gender = @gender, email = @email, dob = @dob, telephone = @telephone, occupation = @occupation, status = @status, expiryTime = @expiryTime, lastLoginTime = @lastLoginTime, modifiedTime = @modifiedTime " & _
		"WHERE memberID = @memberID"
	Public Const SQL_DEL_MEMBER As String = _
		"DELETE FROM tb_Member " & _
		"WHERE memberID = @memberID"
	''' <summary>
	''' A row comes back only when all four values match; an empty result means no member matches.
	''' </summary>
	Public Const SQL_GET_MEMBER_BY_LOGINNAME_N_LOGINPASSWORD_N_MEMBERTYPEID_N_STATUS As String = _
		"SELECT * " & _
		"FROM tb_Member " & _
		"WHERE loginName = @loginName " & _
		"AND loginPassword = @loginPassword " & _
		"AND memberTypeID = @memberTypeID " & _
		"AND status = @status"
	Public Const SQL_GET_MEMBER_COUNT_BY_MEMBERTYPEID As String = _
		"SELECT COUNT(*) " & _
		"FROM tb_Member " & _
		"WHERE memberTypeID = @memberTypeID"
	Public Const SQL_GET_MEMBER_COUNT_BY_LOGINNAME As String = _
		"SELECT COUNT(*) " & _
		"FROM tb_Member " & _
		"WHERE loginName = @loginName"
	''' <summary>
	''' Leaving out the member being edited means a count of 0 shows that no other member already
	''' uses the loginName. SQL_GET_MEMBER_COUNT_BY_LOGINNAME counts everyone, that member included.
	''' </summary>
	Public Const SQL_GET_MEMBER_COUNT_BY_LOGINNAME_N_NOT_MEMBERID As String = _
		"SELECT COUNT(*) " & _
		"FROM tb_Member " & _
		"WHERE loginName = @loginName " & _
		"AND memberID <> @memberID"
End Class
#End Region
End Namespace
