' Holds SQL text for user groups: reading, inserting, updating and deleting tb_UserGroup rows,
' listing a group's members through tb_UserGroupLookup, and managing a group's file-type rows.
' Each ? is a positional placeholder, so callers must add parameters in the order the markers
' appear.
Namespace DB
Public Class UserGroupSQL

  Public Shared SQL_GET_UG = "SELECT * FROM tb_UserGroup WHERE userGroupID = ? "
  Public Shared SQL_GET_UG_ALL = "SELECT * FROM tb_UserGroup "
  Public Shared SQL_GET_UG_STATUS = "SELECT * FROM tb_UserGroup WHERE status = ? "
  Public Shared SQL_GET_UG_USER_ALL = "SELECT * FROM tb_User u, tb_UserGroupLookup ugl WHERE ugl.userGroupID = ? and ugl.userID = u.userID order by u.firstName, u.LastName"
  Public Shared SQL_GET_UG_USER_STATUS = "SELECT * FROM tb_User u, tb_UserGroupLookup ugl WHERE ugl.userGroupID = ? and ugl.userID = u.userID and u.status =? order by u.firstName, u.LastName"

  Public Shared SQL_UPD_UG = "UPDATE tb_UserGroup SET groupName = ? , status = ? , updateDate = ? WHERE userGroupID = ? "
  Public Shared SQL_INS_UG = "INSERT INTO tb_UserGroup (groupName, status, createDate) values (?, ?, ?); SELECT @@IDENTITY AS 'ID' "
  Public Shared SQL_INS_UG_USER = "INSERT INTO tb_UserGroupLookup (userGroupID, userID, createDate) values (?, ?, ?) "

  Public Shared SQL_DEL_UG = "DELETE FROM tb_UserGroup WHERE userGroupID = ? "
  Public Shared SQL_DEL_UGL = "DELETE FROM tb_UserGroupLookup WHERE userGroupID = ? "

  Public Shared SQL_GET_UGL_USERGROUP = "SELECT * FROM tb_UserGroupLookup WHERE userGroupID = ?"
  Public Shared SQL_GET_WFS_USERGROUP = "SELECT * FROM tb_WorkflowStepOwner WHERE userGroupID = ?"

  ''' <summary>
  ''' In tb_UserFileType, userIDType 2 marks rows whose userID column holds a userGroupID; user rows
  ''' use 1.
  ''' </summary>
  Public Shared SQL_GET_FILETYPE = "SELECT * FROM tb_UserFileType WHERE userID = ? AND userIDType = 2 "
  Public Shared SQL_INS_FILETYPE = "INSERT INTO tb_UserFileType (userIDType, userID, fileTypeID, accessCommonFolder) values (2, ?, ?, ?) "
  Public Shared SQL_DEL_FILETYPE = "DELETE FROM tb_UserFileType WHERE userID = ? AND userIDType = 2 "

End Class
End Namespace
