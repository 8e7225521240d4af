' Holds the SQL for utility types, utility records in tb_Utility, and the workflow assigned to
' each type per charset. All markers are positional ?.
Namespace DB
Public Class UtilitySQL
    Public Shared SQL_GET_ALL_UTILITY_TYPE As String = "SELECT * FROM tb_UtilityType WHERE status = 'A' ORDER BY utilityOrder" ' order by type order, similar to sql server 2000
    Public Shared SQL_GET_SUB_UTILITY_TYPE As String = "SELECT * FROM tb_UtilityType WHERE parentType=? and status = 'A' ORDER BY utilityOrder" ' order by type order, similar to sql server 2000
    Public Shared SQL_GET_UTILITY_TYPE As String = "SELECT * FROM tb_UtilityType WHERE typeID = ?"
    ''' <summary>
    ''' Top-level types are the rows whose parentType is 0.
    ''' </summary>
    Public Shared SQL_GET_ALL_LEVEL1_UTILITY_TYPE As String = "SELECT * FROM tb_UtilityType WHERE status = 'A' and parentType = 0"

    ''' <summary>
    ''' Fields declared without an As clause, like this one, are typed Object even though they hold
    ''' strings.
    ''' </summary>
    Public Shared SQL_GET_UTILITY_BY_TYPE = "select * from tb_Utility where typeID = ? "
    Public Shared SQL_GET_UID_BY_TYPE = "select UID from tb_Utility where typeID = ? "
    Public Shared SQL_GET_UTILITY = "select * from tb_Utility where UID = ? "
    ''' <summary>
    ''' The insert returns no key; the highest UID can be read through SQL_MAX_UTILITY.
    ''' </summary>
    Public Shared SQL_ADD_UTILITY = "insert into tb_Utility (typeID, createTime) values ( ? , ? )"
    Public Shared SQL_UPD_UTILITY = "update tb_Utility set  TypeID = ? where UID = ? "
    Public Shared SQL_MAX_UTILITY = "select max(UID) from tb_Utility"
    Public Shared SQL_DEL_UTILITY = "delete from tb_Utility where UID = ? "

    ''' <summary>
    ''' There is one workflow row per type and charset pair, so the get, update and delete
    ''' statements all key on both values.
    ''' </summary>
    Public Shared SQL_GET_WORKFLOWID = "select workflowID from tb_WorkflowUtilityType where typeID = ? and charsetID = ? "
    Public Shared SQL_ADD_WORKFLOWID = "insert into tb_WorkflowUtilityType (workflowID, typeID, charsetID) values ( ?, ?, ? )"
    Public Shared SQL_UPD_WORKFLOWID = "update tb_WorkflowUtilityType set workflowID = ? where typeID = ? and charsetID = ? "
    Public Shared SQL_DEL_WORKFLOWID = "delete from tb_WorkflowUtilityType where typeID = ? and charsetID = ? "
End Class
End Namespace
