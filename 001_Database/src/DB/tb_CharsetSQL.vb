' Holds the SQL text that reads one charset by id, every charset, and every charset folder.
Namespace DB
Public Class CharsetSQL
	Public Shared SQL_GET_CHARSET  = "SELECT * FROM tb_Charset WHERE charsetID = ? "
	Public Shared SQL_GET_CHARSET_ALL = "select * from tb_Charset"
End Class
Public Class CharsetFolderSQL
	Public Const SQL_GET_CHARSETFOLDER_ALL = "select * from tb_CharsetFolder"
End Class
End Namespace
