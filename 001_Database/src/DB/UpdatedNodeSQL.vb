'*****************************************************************************
'
'   UpdatedNodeSQL.vb - DB.UpdatedNodeSQL class
'
'/****************************************************************************

Namespace DB
    ''' <summary>
    ''' Every statement here uses positional ? markers, so parameters bind by order rather than by
    ''' name; for example, UPDATE_RECORD takes LastModifyTime, then Flag, then nodeID.
    ''' </summary>
    Public Class UpdatedNodeSQL

        ''' <summary>
        ''' Skips rows whose Flag is -1 and the row with nodeID 1; the first ? is LastGenerateTime
        ''' and the second is Flag.
        ''' </summary>
        Public Shared UPDATEALL_RECORD As Object = "update tb_UpdatedNode set LastGenerateTime = ? , Flag = ? where (Flag <> -1) and (nodeID <> 1)"
        ''' <summary>
        ''' A node qualifies only when Flag is 1, 2 or 3, isChiUMTag is not -1, and LastGenerateTime
        ''' is earlier than LastModifyTime. A null in either time or in the tag makes the test
        ''' unknown, so that row is left out.
        ''' </summary>
        Public Shared GET_MODIFIED_NODE_CHI As Object = "select nodeID from tb_UpdatedNode where ((Flag = 1) or (Flag = 2) or (Flag = 3)) and (isChiUMTag <> -1) and (LastGenerateTime < LastModifyTime) "
        ''' <summary>
        ''' Same test as the query above, with isENGUMTag in place of isChiUMTag.
        ''' </summary>
        Public Shared GET_MODIFIED_NODE_ENG As Object = "select nodeID from tb_UpdatedNode where ((Flag = 1) or (Flag = 2) or (Flag = 3)) and (isENGUMTag <> -1) and (LastGenerateTime < LastModifyTime) "
        Public Shared GET_MODIFIED_NODE As Object = "select * from tb_UpdatedNode where ((Flag = 1) or (Flag = 2) or (Flag = 3)) and (LastGenerateTime < LastModifyTime)"
        Public Shared GET_DELETED_NODE As Object = "select nodeID from tb_UpdatedNode where (Flag = -1 ) "
        ''' <summary>
        ''' Leaves out rows with ParentID -1 as well as rows with Flag -1.
        ''' </summary>
        Public Shared GET_ALL_NODE As Object = "select nodeID from tb_UpdatedNode where (ParentID <> -1) and (Flag <> -1) "
        Public Shared INSERT_RECORD As Object = "insert into tb_UpdatedNode ( nodeID , LastModifyTime , LastGenerateTime , Flag , ParentID " & _
        ") values ( ? , ? , ? , ? , ? )"
        Public Shared GET_NODE As Object = "select * from tb_UpdatedNode where nodeID = ?"
        Public Shared UPDATE_RECORD As Object = "update tb_UpdatedNode set LastModifyTime = ? , Flag = ? where nodeID = ? "
        ''' <summary>
        ''' Same text as UPDATE_RECORD; only the Flag value the caller binds tells the two apart.
        ''' </summary>
        Public Shared UPDATE_DELETED_RECORD As Object = "update tb_UpdatedNode set LastModifyTime = ? , Flag = ? where nodeID = ? "
        Public Shared UPDATE_CONTENT_MODIFIED_RECORD_CHI As Object = "update tb_UpdatedNode set LastModifyTime = ? , Flag = ? , isChiUMTag = ? where nodeID = ? "
        Public Shared UPDATE_CONTENT_MODIFIED_RECORD_ENG As Object = "update tb_UpdatedNode set LastModifyTime = ? , Flag = ? , isEngUMTag = ? where nodeID = ? "
        ''' <summary>
        ''' Once LastGenerateTime is set at or past LastModifyTime, the node drops out of the
        ''' GET_MODIFIED_NODE queries.
        ''' </summary>
        Public Shared UPDATE_GENERATED_RECORD As Object = "update tb_UpdatedNode set LastGenerateTime = ? , Flag = ? where nodeID = ? "
        Public Shared UPDATE_ENG_N_CHI_UMTAG As Object = "update tb_UpdatedNode set isChiUMTag = ? , isEngUMTag = ? where nodeID = ? "
        Public Shared DELETE_ALL As Object = "delete from tb_UpdatedNode"
        Public Shared GET_FLAG As Object = "select Flag from tb_UpdatedNode where nodeID = ? "
        ''' <summary>
        ''' Each ? is bound separately by position, so the tag value must be given twice to search
        ''' both columns.
        ''' </summary>
        Public Shared GET_NODEID_BY_UMTAG As Object = "select nodeID from tb_UpdatedNode where (isEngUMTag = ? ) or (isChiUMTag = ? ) "
        Public Shared GET_NODEID As Object = "select nodeID from tb_Content where contentID = ? "
        Public Shared GET_CONTENTID As Object = "select contentID from tb_Content where nodeID = ? "
        Public Shared SEARCH_NODE As Object = "select nodeId, parentId from tb_SiteMapNode"

    End Class
End Namespace

'*****************************************************************************
'
'   End of UpdatedNodeSQL.vb
'
'/****************************************************************************
