' Holds SQL text for user accounts: lookups, logon and password checks, profile and password
' updates, and a user's group, manager, workflow-step and file-type links. Placeholders are
' positional, so values are bound in marker order.
Namespace DB
Public Class UserSQL

  Public Shared SQL_GET_USER = "SELECT * FROM tb_User WHERE userID = ? "
  Public Shared SQL_GET_USER_BY_USERNAME = "SELECT * FROM tb_User WHERE username = ? "
  Public Shared SQL_GET_USER_ALL = "SELECT * FROM tb_User "
  Public Shared SQL_GET_USER_STATUS = "SELECT * FROM tb_User WHERE status = ? order by firstName, LastName "
  ''' <summary>
  ''' Six values: username, password, status, a flag, eTokenID, eTokenKey. The flag must be 1 or no
  ''' row is returned; loginType 0 accounts then match on username, password and status alone, while
  ''' any other loginType also needs the token ID and key to match.
  ''' </summary>
  Public Shared SQL_GET_USER_LOGON = "SELECT * FROM tb_User WHERE (username = ? and password = ? and status = ?) and (? = 1 and ((loginType = 0) or (eTokenID = ? and eTokenKey = ?)))"
  Public Shared SQL_GET_USER_CHECK_PW = "SELECT * FROM tb_User WHERE userID = ? and password = ? and status = ?"
  Public Shared SQL_GET_USER_USERNAME = "SELECT * FROM tb_User WHERE username = ? "
  ''' <summary>
  ''' Of the update statements, only this one sets password, and it stamps pwdUpdateDate with it;
  ''' SQL_UPD_USER leaves both columns alone.
  ''' </summary>
  Public Shared SQL_UPD_USER_PW = "UPDATE tb_User SET password = ? , pwdUpdateDate = ? WHERE userID = ?"
  Public Shared SQL_UPD_USER_ETOKENID = "UPDATE tb_User SET eTokenID = ? WHERE userID =?"
  ''' <summary>
  ''' Fifteen values: the fourteen SET values in order, then userID.
  ''' </summary>
  Public Shared SQL_UPD_USER = "UPDATE tb_User SET role = ? , isAdmin = ? , username = ? , status = ? , firstName = ? , lastName = ? , email = ? , telephone = ? ,division = ? ,post = ? , loginType = ?, eTokenID = ?, eTokenKey = ?, updateDate = ? WHERE userID = ? "
  Public Shared SQL_INS_USER = "INSERT INTO tb_User (role, isAdmin, username, password, status, firstName, lastName, email, telephone, division, post, loginType, eTokenID, eTokenKey, pwdUpdateDate, createDate) values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?); SELECT @@IDENTITY AS 'ID' "
  Public Shared SQL_DEL_USER = "DELETE FROM tb_User WHERE userID = ? "

  Public Shared SQL_GET_UGL_USER = "SELECT * FROM tb_UserGroupLookup WHERE userID = ? "
  Public Shared SQL_DEL_UGL_USER = "DELETE FROM tb_UserGroupLookup WHERE userID = ? "

  Public Shared SQL_GET_USERMANAGER = "SELECT * FROM tb_UserManager WHERE userID = ? order by managerID "
  Public Shared SQL_INS_USERMANAGER = "INSERT INTO tb_UserManager (userID, managerID) values (?, ?) "
  Public Shared SQL_DEL_USERMANAGER = "DELETE FROM tb_UserManager WHERE userID = ? "
  ' Site Manager
  Public Shared SQL_CHECK_SITE_MANAGER_OWNER = "SELECT count(*) FROM tb_UserManager left join tb_Manager on tb_UserManager.managerID = tb_Manager.ID WHERE userID = ? and managerCode = 'SITE_MANAGER'"
  ' Security Manager
  Public Shared SQL_CHECK_SECURITY_MANAGER_OWNER = "SELECT count(*) FROM tb_UserManager left join tb_Manager on tb_UserManager.managerID = tb_Manager.ID WHERE userID = ? and managerCode = 'SECURITY_MANAGER_USER'"
  ' for new Content Group
  Public Shared SQL_CHECK_WORKFLOW_MANAGER_OWNER = "SELECT count(*) FROM tb_UserManager left join tb_Manager on tb_UserManager.managerID = tb_Manager.ID WHERE userID = ? and managerCode = 'WORKFLOW_MANAGER_WORKFLOW'"
  ''' <summary>
  ''' Returns a count, not rows: the user's tb_UserManager entries whose tb_Manager code is
  ''' PUBLISH_06BC; the WHERE on managerCode drops unmatched left-join rows, so no such entry gives
  ''' 0.
  ''' </summary>
  Public Shared SQL_CHECK_06BC_OWNER = "SELECT count(*) FROM tb_UserManager left join tb_Manager on tb_UserManager.managerID = tb_Manager.ID WHERE userID = ? and managerCode = 'PUBLISH_06BC'"

  Public Shared SQL_GET_WFS_USER = "SELECT * FROM tb_WorkflowStepOwner WHERE userID = ?"
  Public Shared SQL_INS_WFS_USER = "INSERT INTO tb_WorkflowStepOwner (stepID, userID, userGroupID) values (?, ?, ?) "
  ''' <summary>
  ''' Only status 'A' tasks; after workflowID and stepID the same user ID is bound three times, for
  ''' sender, recipient and owner, five values in all.
  ''' </summary>
  Public Shared SQL_GET_CONTENTTASK_USER = "SELECT  taskID, contentID, charsetID FROM tb_ContentTask where status ='A' and workflowid=? and stepid=? and (senderid=? or recepientid=? or ownerid=?) "
  Public Shared SQL_GET_UTILITYTASK_USER = "SELECT  taskID, UID, charsetID FROM tb_UtilityTask where status ='A' and workflowid=? and stepid=? and (senderid=? or recepientid=? or ownerid=?) "

  Public Shared SQL_GET_FILETYPE = "SELECT * FROM tb_UserFileType WHERE userID = ? AND userIDType = 1 "
  Public Shared SQL_INS_FILETYPE = "INSERT INTO tb_UserFileType (userIDType, userID, fileTypeID, accessCommonFolder) values (1, ?, ?, ?) "
  Public Shared SQL_DEL_FILETYPE = "DELETE FROM tb_UserFileType WHERE userID = ? AND userIDType = 1 "

  ''' <summary>
  ''' Merges the user's own file-type rows (userIDType 1) with those of each active ('A') group the
  ''' user belongs to; the user ID is bound twice. Per fileTypeID, MAX over accessCommonFolder cast
  ''' to int is 1 if any source grants it: a group row with 0 and a user row with 1 yield true.
  ''' </summary>
  Public Shared SQL_GET_FULL_FILETYPE = "SELECT fileTypeID, CAST(MAX(CAST(accessCommonFolder AS int)) AS bit) accessCommonFolder FROM tb_UserFileType WHERE (userIDType = 2 AND userID IN (SELECT tb_UserGroupLookup.userGroupID FROM tb_UserGroupLookup, tb_UserGroup WHERE tb_UserGroupLookup.userID = ? AND tb_UserGroupLookup.userGroupID = tb_UserGroup.userGroupID AND tb_UserGroup.status ='A')) OR (userIDType = 1 AND userID = ?) GROUP BY fileTypeID "


End Class

End Namespace
