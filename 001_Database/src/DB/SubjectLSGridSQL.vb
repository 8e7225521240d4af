' Holds the SQL for tb_SubjectLSGrid. Grids are found, updated and deleted by subjectcode, while
' an insert must supply an explicit subjectlsgridid.
Namespace DB
    Public Class SubjectLSGridSQL
        ' Start :subjectLsGridSQL
        Public Shared SQL_GET_SUBJECTLSGRID_ALL_BY_SUBJECTCODE As String = "SELECT subjectlsgridid,subjectCode,numofcolumn FROM tb_SubjectLSGrid where subjectcode=@subjectcode"
        Public Shared SQL_GET_SUBJECTLSGRID_INSERT As String = "INSERT INTO tb_SubjectLSGrid(subjectlsgridid,subjectCode,numofcolumn) VALUES(@subjectlsgridid,@subjectCode,@numofcolumn)"
        ''' <summary>
        ''' Matches on subjectcode alone, so every grid row of that subject gets the new
        ''' numofcolumn.
        ''' </summary>
        Public Shared SQL_GET_SUBJECTLSGRID_UPDATE As String = "UPDATE tb_SubjectLSGrid SET numofcolumn=@numofcolumn WHERE subjectcode=@subjectcode"
        Public Shared SQL_GET_SUBJECTLSGRID_DEL As String = "DELETE FROM tb_SubjectLSGrid WHERE subjectcode=@subjectcode"
        ''' <summary>
        ''' Returns the next id to insert: an empty table gives 0+1 = 1, and a highest id of 7 gives
        ''' 8.
        ''' </summary>
        Public Shared SQL_GET_SUBEJCTLSGRID_MAX_ID As String = "SELECT ISNULL(MAX(subjectlsgridid),0)+1 AS MAXID FROM tb_SubjectLSGrid"
        Public Shared SQL_GET_BrowseSubject_Count_BY_SUBJECTCODE As String = "SELECT COUNT(SubjectLSGridID )AS ROWSCOUNT FROM tb_SubjectLSGrid WHERE subjectcode =@subjectcode"
        'End :subjectLsGridSQL
    End Class
End Namespace
