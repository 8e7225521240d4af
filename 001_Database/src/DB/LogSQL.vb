' Holds the SQL that writes log entries and reads them back by owner, by month, or as the list of
' years that have entries.
Namespace DB
#Region " Class Comment "

Public Class LogSQL

  Public Shared INSERT_LOG_MSG As String = "INSERT INTO tb_Log (logOwner, logMsg, logTime, manager ,logTypeID) VALUES ( @logOwner, @logMsg, @logTime, @manager, @logTypeID)"


  Public Shared GET_LOG_MSG_BY_OWNER As String = "SELECT * FROM tb_Log where logOwner = @logOwner "

  Public Shared GET_LOG_MSG_BY_DATE_MONTH As String = " SELECT tb_Log.logTime, tb_LogType.logTypeMsg, tb_Log.logMsg,tb_Log.logOwner   FROM tb_Log " _
   & "INNER JOIN  tb_LogType ON tb_Log.logTypeID = tb_LogType.logTypeID " _
   & " where DatePart(mm,tb_Log.logTime) = @month AND DatePart(yyyy,tb_Log.LogTime) = @year AND manager = @manager "

  Public Shared GET_TYPEID_BY_CODE As String = "SELECT DISTINCT logTypeID FROM tb_logType WHERE logTypeCode = @logTypeCode "
  Public Shared GET_ALL_LOG_YEARS As String = "SELECT DISTINCT YEAR(logTime) AS logYear FROM tb_Log"
End Class
#End Region
End Namespace
