' Holds the SQL for utility types read by status, parent or code, the SST codes related to a
' utility code, and the per-charset workflow link. All markers are positional ?.
Namespace DB
    Public Class UtilityTypeSQL

        Public Shared SQL_GET_UTILITY_TYPE_BY_STATUS As String = "SELECT * FROM tb_UtilityType WHERE status = ? ORDER BY orderNo"
        ''' <summary>
        ''' Here the parent column is parentID and ordering uses orderNo.
        ''' </summary>
        Public Shared SQL_GET_UTILITY_TYPE_BY_PARENTID As String = "SELECT * FROM tb_UtilityType WHERE parentID = ? and status = ? ORDER BY orderNo"
        Public Shared SQL_GET_UTILITY_TYPE As String = "SELECT * FROM tb_UtilityType WHERE typeID = ?"
        Public Shared SQL_GET_UTILITY_TYPE_BY_CODE As String = "SELECT * FROM tb_UtilityType WHERE code = ?"
        Public Shared SQL_GET_ALL_LEVEL1_UTILITY_TYPE As String = "SELECT * FROM tb_UtilityType WHERE status = ? and parentID = 0"
        Public Shared SQL_GET_RELATED_SST_BY_CODE As String = "SELECT SSTCode FROM tb_UtilityTypeRelatedSST WHERE UtilityCode = ?"
        Public Shared SQL_GET_WORKFLOWID = "select workflowID from tb_WorkflowUtilityType where typeID = ? and charsetID = ? "
        ''' <summary>
        ''' Looks up the workflow by type code: the join maps the code to its typeID, then matches
        ''' the workflow row for the charset.
        ''' </summary>
        Public Shared SQL_GET_WORKFLOWID_BY_CODE = "select t1.workflowID from tb_WorkflowUtilityType AS t1, tb_UtilityType AS t2 where t2.code = ? and t1.charsetID = ? and t1.typeID = t2.typeID"
        Public Shared SQL_ADD_WORKFLOWID = "insert into tb_WorkflowUtilityType (workflowID, typeID, charsetID) values ( ?, ?, ? )"
        Public Shared SQL_UPD_WORKFLOWID = "update tb_WorkflowUtilityType set workflowID = ? where typeID = ? and charsetID = ? "
        Public Shared SQL_DEL_WORKFLOWID = "delete from tb_WorkflowUtilityType where typeID = ? and charsetID = ? "
        ''' <summary>
        ''' Sets the preview node of one type; the value comes first, then typeID.
        ''' </summary>
        Public Const SQL_UPD_PREVIEWNODEID As String = "UPDATE tb_UtilityType SET previewNodeID = ? WHERE typeID = ?"

    End Class
End Namespace
