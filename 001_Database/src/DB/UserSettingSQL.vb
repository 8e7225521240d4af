' Reads or updates a tb_UserSetting row by ID: name and password length limits, password expiry
' days, login attempt maximum.
Namespace DB
Public Class UserSettingSQL

  Public Shared SQL_GET_USERSETTING = "SELECT * FROM tb_UserSetting WHERE ID = ? "
  Public Shared SQL_UPD_USERSETTING = "UPDATE tb_UserSetting SET usernameLengthMin = ? , usernameLengthMax = ? , passwordLengthMin = ? , passwordLengthMax = ? , passwordExpDay = ? , loginAttemptMax = ? WHERE ID = ? "

End Class
End Namespace
