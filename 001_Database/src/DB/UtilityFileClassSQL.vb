' Holds the SQL text for reading, adding, updating and deleting rows of tb_UtilityFile, where
' files and folders share one table and form a tree through parentID. Every statement uses named @
' parameters, so values bind by name rather than by position. Callers pick the query whose WHERE
' clause matches the filters they have.
Imports Setting
Namespace DB
Public Class UtilityFileClassSQL
    Public Shared SQL_GET_FILE As String = "SELECT * FROM tb_UtilityFile WHERE fileID = @fileID "
    Public Shared SQL_GET_FILE_ALL As String = "SELECT * FROM tb_UtilityFile "
    Public Shared SQL_GET_FILE_BY_TYPE As String = "SELECT * FROM tb_UtilityFile WHERE type = @type "
    Public Shared SQL_GET_FILE_BY_ISFOLDER As String = "SELECT * FROM tb_UtilityFile WHERE isFolder = @isFolder "
    Public Shared SQL_GET_FILE_BY_PARENTID As String = "SELECT * FROM tb_UtilityFile WHERE parentID = @parentID "
    Public Shared SQL_GET_FILE_BY_TYPE_N_PARENTID As String = "SELECT * FROM tb_UtilityFile WHERE type = @type AND parentID = @parentID "
    Public Shared SQL_GET_FILE_BY_ISFOLDER_N_PARENTID As String = "SELECT * FROM tb_UtilityFile WHERE isFolder = @isFolder AND parentID = @parentID "
    Public Shared SQL_GET_FILE_BY_TYPE_N_ISFOLDER_N_PARENTID As String = "SELECT * FROM tb_UtilityFile WHERE type = @type AND isFolder = @isFolder AND parentID = @parentID "
    ''' <summary>
    ''' Matches rows by exact name within one parent, with the folder flag also required to match.
    ''' </summary>
    Public Shared SQL_GET_FILE_BY_NAME_N_ISFOLDER_N_PARENTID As String = "SELECT * FROM tb_UtilityFile WHERE name = @name AND isFolder = @isFolder AND parentID = @parentID "
    Public Shared SQL_ADD_FILE As String = "INSERT INTO tb_UtilityFile (parentID, name, type, altText, isFolder, fileSize, userID, createTime, lastModified) VALUES (@parentID, @name, @type, @altText, @isFolder, @fileSize, @userID, @createTime, @lastModified); SELECT @@IDENTITY AS 'ID' "
    ''' <summary>
    ''' createTime is not in the SET list, so an update keeps the original creation time while
    ''' lastModified changes.
    ''' </summary>
    Public Shared SQL_UPD_FILE As String = "UPDATE tb_UtilityFile SET parentID = @parentID, name = @name, type = @type, altText = @altText, isFolder = @isFolder, fileSize = @fileSize, userID = @userID, lastModified = @lastModified WHERE fileID = @fileID "
    Public Shared SQL_DEL_FILE As String = "DELETE FROM tb_UtilityFile WHERE fileID = @fileID "
End Class
End Namespace
