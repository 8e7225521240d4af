' Holds the SQL for tb_UtilityTask, the workflow tasks on utility records, as constants keyed by
' taskID. The queries filter by utility code, record keys and status. All markers are positional
' ?.
Namespace DB
Public Class UtilityTaskSQL

    Public Const SQL_GET_UTILITYTASK As String = "select * from tb_UtilityTask where taskID = ? "
    Public Const SQL_GET_UTILITYTASK_ALL As String = "select * from tb_UtilityTask"
    Public Const SQL_GET_UTILITYTASK_BY_CODE As String = "select * from tb_UtilityTask WHERE utilityCode = ?"
    Public Const SQL_GET_UTILITYTASK_BY_CODE_N_STATUS As String = "select * from tb_UtilityTask where utilityCode = ? AND status = ?"
    ''' <summary>
    ''' Returns only the taskID column, for finding the task of one sub-record in a given status.
    ''' </summary>
    Public Const SQL_GET_UTILITYTASK_ID_BY_CODE_N_USUBID_N_STATUS As String = "select taskID from tb_UtilityTask where utilityCode = ? and USubID = ? and status = ?"
    Public Const SQL_GET_UTILITYTASK_ID_BY_CODE_N_UID_N_CHARSETID_N_STATUS As String = "select taskID from tb_UtilityTask where utilityCode = ? and UID = ? and charsetID = ? and status = ?"
    ''' <summary>
    ''' Returns one scalar: the number of tasks for a code and charset in the given status.
    ''' </summary>
    Public Const SQL_GET_UTILITYTASK_COUNT_BY_CODE_N_CHARSETID_N_STATUS As String = "select COUNT(*) from tb_UtilityTask where utilityCode = ? and charsetID = ? and status = ?"
    ''' <summary>
    ''' Twelve markers, bound in the listed column order. No key is returned, so the newest taskID
    ''' can be read through SQL_MAX_UTILITYTASK.
    ''' </summary>
    Public Const SQL_ADD_UTILITYTASK As String = "insert into tb_UtilityTask ( ownerID, senderID, recepientID, stepID, workflowID, UID, utilityCode, charsetID, USubID, createTime, lastModifiedTime, status ) values ( ?, ?, ?, ?, ?, ?, ?, ? ,?, ?, ?, ? )"
    ''' <summary>
    ''' Takes twelve values in the same order as the insert, then taskID as the thirteenth.
    ''' </summary>
    Public Const SQL_UPD_UTILITYTASK As String = "update tb_UtilityTask set ownerID = ? , senderID = ? , recepientID = ? , stepID = ? , workflowID = ? , UID = ? , utilityCode = ? , charsetID = ? , USubID = ? , createTime = ? , lastModifiedTime = ? , status = ? where taskID = ? "
    Public Const SQL_DEL_UTILITYTASK As String = "delete from tb_UtilityTask where taskID = ? "
    Public Const SQL_MAX_UTILITYTASK As String = "select max(taskID) from tb_UtilityTask"
    Public Const SQL_GET_UTILITYTASK_INDIVIDUAL As String = "select * from tb_UtilityTask where approverID = ?"
    Public Const SQL_GET_UTILITYTASK_OTHER As String = "select * from tb_UtilityTask where stepID = ?"

End Class
End Namespace
