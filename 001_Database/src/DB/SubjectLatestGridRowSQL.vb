' Holds the SQL for grid rows of up to four cells, where each row is stored once per charset under
' the same SubjectGridRowID. Every read joins the row whose charset is @charset_EN (SE) to the row
' whose charset is @charset_CH (SC) on that id, so a row present in only one charset is not
' returned. The insert and the cell updates act on one charset row. The sort update and the
' deletes act on every charset row that shares the id. New ids come from the MAXID query and are
' passed to the insert by the caller.
Namespace DB
    ''' <summary>
    ''' The first query lists a grid's rows ordered by the SE row's sortingNum and returns only the
    ''' SE row's span, so a different span on the SC row is not seen there.
    ''' </summary>
    Public Class SubjectLatestGridRowSQL
        ' BrowseSubject

        Public Shared GET_SUBJECTLATESTGRIDROW_ALL_BY_SUBJECTLSGRIDID_ENG As String = _
   " SELECT  SE.SubjectGridRowID AS SubjectGridRowID,SE.SubjectLSGridID  AS SubjectLSGridID,SE.sortingNum AS sortingNum, " & _
   " SE.CellContent1 AS CellContent1_EN,SE.Field1 AS Field1_EN,SE.SelectTable1 AS SelectTable1_EN,SE.SelectCriteria1 AS SelectCriteria1_EN,SE.isBold1 AS isBold1_EN,SE.SQLFiled1 as SQLFiled1_EN, " & _
   " SE.CellContent2 AS CellContent2_EN,SE.Field2 AS Field2_EN,SE.SelectTable2 AS SelectTable2_EN,SE.SelectCriteria2 AS SelectCriteria2_EN,SE.isBold2 AS isBold2_EN, SE.SQLFiled2 as SQLFiled2_EN, " & _
   " SE.CellContent3 AS CellContent3_EN,SE.Field3 AS Field3_EN,SE.SelectTable3 AS SelectTable3_EN,SE.SelectCriteria3 AS SelectCriteria3_EN,SE.isBold3 AS isBold3_EN, SE.SQLFiled3 as SQLFiled3_EN, " & _
   " SE.CellContent4 AS CellContent4_EN,SE.SelectField4 AS SelectField4_EN,SE.SelectTable4 AS SelectTable4_EN,SE.SelectCriteria4 AS SelectCriteria4_EN,SE.isBold4 AS isBold4_EN, SE.SQLFiled4 as SQLFiled4_EN," & _
   " SC.CellContent1 AS CellContent1_CH,SC.Field1 AS Field1_CH,SC.SelectTable1 AS SelectTable1_CH,SC.SelectCriteria1 AS SelectCriteria1_CH,SC.isBold1 AS isBold1_CH,SC.SQLFiled1 as SQLFiled1_CH, " & _
   " SC.CellContent2 AS CellContent2_CH,SC.Field2 AS Field2_CH,SC.SelectTable2 AS SelectTable2_CH,SC.SelectCriteria2 AS SelectCriteria2_CH,SC.isBold2 AS isBold2_CH, SC.SQLFiled2 as SQLFiled2_CH, " & _
   " SC.CellContent3 AS CellContent3_CH,SC.Field3 AS Field3_CH,SC.SelectTable3 AS SelectTable3_CH,SC.SelectCriteria3 AS SelectCriteria3_CH,SC.isBold3 AS isBold3_CH, " & _
   " SC.SQLFiled3 as SQLFiled3_CH, " & _
   " SC.CellContent4 AS CellContent4_CH,SC.SelectField4 AS SelectField4_CH,SC.SelectTable4 AS SelectTable4_CH,SC.SelectCriteria4 AS SelectCriteria4_CH,SC.isBold4 AS isBold4_CH, SC.SQLFiled4 as SQLFiled4_CH, SE.span as span" & _
   " FROM tb_SubjectLatestGridRow SE " & _
   " INNER JOIN (SELECT * FROM tb_SubjectLatestGridRow WHERE charset=@charset_CH) SC ON SC.SubjectGridRowID=SE.SubjectGridRowID " & _
   " where SE.SubjectLSGridID =@SubjectLSGridID and SE.charset =@charset_EN " & _
   " order by se.sortingNum "

        Public Shared GET_SUBJECTLATESTGRIDROW_ALL_BY_SUBJECTGRIDROWID As String = _
                " SELECT  SE.SubjectGridRowID AS SubjectGridRowID,SE.SubjectLSGridID  AS SubjectLSGridID,SE.sortingNum AS sortingNum, " & _
                " SE.CellContent1 AS CellContent1_EN,SE.Field1 AS Field1_EN,SE.SelectTable1 AS SelectTable1_EN,SE.SelectCriteria1 AS SelectCriteria1_EN,SE.isBold1 AS isBold1_EN," & _
                " SE.SQLFiled1 as SQLFiled1_EN," & _
                " SE.CellContent2 AS CellContent2_EN,SE.Field2 AS Field2_EN,SE.SelectTable2 AS SelectTable2_EN,SE.SelectCriteria2 AS SelectCriteria2_EN,SE.isBold2 AS isBold2_EN," & _
                " SE.SQLFiled2 as SQLFiled2_EN, " & _
                " SE.CellContent3 AS CellContent3_EN,SE.Field3 AS Field3_EN,SE.SelectTable3 AS SelectTable3_EN,SE.SelectCriteria3 AS SelectCriteria3_EN,SE.isBold3 AS isBold3_EN," & _
                " SE.SQLFiled3 as SQLFiled3_EN," & _
                " SE.CellContent4 AS CellContent4_EN,SE.SelectField4 AS SelectField4_EN,SE.SelectTable4 AS SelectTable4_EN,SE.SelectCriteria4 AS SelectCriteria4_EN,SE.isBold4 AS isBold4_EN," & _
                " SE.SQLFiled4 as SQLFiled4_EN," & _
                " SC.CellContent1 AS CellContent1_CH,SC.Field1 AS Field1_CH,SC.SelectTable1 AS SelectTable1_CH,SC.SelectCriteria1 AS SelectCriteria1_CH,SC.isBold1 AS isBold1_CH," & _
                " SC.SQLFiled1 as SQLFiled1_CH," & _
                " SC.CellContent2 AS CellContent2_CH,SC.Field2 AS Field2_CH,SC.SelectTable2 AS SelectTable2_CH,SC.SelectCriteria2 AS SelectCriteria2_CH,SC.isBold2 AS isBold2_CH,SC.SQLFiled2 as SQLFiled2_CH,  " & _
                " SC.CellContent3 AS CellContent3_CH,SC.Field3 AS Field3_CH,SC.SelectTable3 AS SelectTable3_CH,SC.SelectCriteria3 AS SelectCriteria3_CH,SC.isBold3 AS isBold3_CH, " & _
                " SC.SQLFiled3 as SQLFiled3_CH, " & _
                " SC.CellContent4 AS CellContent4_CH,SC.SelectField4 AS SelectField4_CH,SC.SelectTable4 AS SelectTable4_CH,SC.SelectCriteria4 AS SelectCriteria4_CH,SC.isBold4 AS isBold4_CH," & _
                "SC.SQLFiled4 as SQLFiled4_CH, " & _
                " SE.Span as Span_EN,SC.Span as Span_CH" & _
                " FROM tb_SubjectLatestGridRow SE " & _
                " INNER JOIN (SELECT * FROM tb_SubjectLatestGridRow WHERE charset=@charset_CH) SC ON SC.SubjectGridRowID=SE.SubjectGridRowID " & _
                " where SE.SubjectGridRowID =@SubjectGridRowID and SE.charset =@charset_EN "


        ''' <summary>
        ''' Filters by SubjectGridRowID and returns cell 1 of one row in both charsets. The cell
        ''' columns are aliased to generic names (CellContent_EN, Field_EN, SelectTable_EN and so
        ''' on), and the CEL2 to CEL4 queries use the same aliases, so the same reader code handles
        ''' any cell and only the chosen constant decides which cell is read. The row and grid ids
        ''' come back as browsesubjectrowid and BrowseSubjectID.
        ''' </summary>
        Public Shared GET_SUBJECTLATESTGRIDROW_ALL_BY_SUBJECTLSGRIDID_CEL1 As String = " SELECT SE.SubjectGridRowID AS browsesubjectrowid,SE.SubjectLSGridID  AS BrowseSubjectID," & _
                                                                                       " SE.CellContent1 AS CellContent_EN,SE.Field1 AS Field_EN,SE.SelectTable1 AS SelectTable_EN,SE.SelectCriteria1 AS SelectCriteria_EN,SE.isBold1 AS isBold_EN," & _
                                                                                       " SE.SQLFiled1 as SQLFiled_EN," & _
                                                                                       " SC.CellContent1 AS CellContent_CH,SC.Field1 AS Field_CH,SC.SelectTable1 AS SelectTable_CH,SC.SelectCriteria1 AS SelectCriteria_CH,SC.isBold1 AS isBold_CH," & _
                                                                                       " SC.SQLFiled1 as SQLFiled_CH" & _
                                                                                       " FROM tb_SubjectLatestGridRow SE " & _
                                                                                       " INNER JOIN (SELECT * FROM tb_SubjectLatestGridRow WHERE charset=@charset_CH)SC ON SC.SubjectGridRowID=SE.SubjectGridRowID " & _
                                                                                       " where  SE.charset =@charset_EN AND SE.SubjectGridRowID =@SubjectGridRowID"

        Public Shared GET_SUBJECTLATESTGRIDROW_ALL_BY_SUBJECTLSGRIDID_CEL2 As String = " SELECT SE.SubjectGridRowID AS browsesubjectrowid,SE.SubjectLSGridID  AS BrowseSubjectID, " & _
                                                                                       " SE.CellContent2 AS CellContent_EN,SE.Field2 AS Field_EN,SE.SelectTable2 AS SelectTable_EN,SE.SelectCriteria2 AS SelectCriteria_EN,SE.isBold2 AS isBold_EN," & _
                                                                                       "SE.SQLFiled2 as SQLFiled_EN, " & _
                                                                                       " SC.CellContent2 AS CellContent_CH,SC.Field2 AS Field_CH,SC.SelectTable2 AS SelectTable_CH,SC.SelectCriteria2 AS SelectCriteria_CH,SC.isBold2 AS isBold_CH,SC.SQLFiled2 as SQLFiled_CH " & _
                                                                                       " FROM tb_SubjectLatestGridRow SE " & _
                                                                                       " INNER JOIN (SELECT * FROM tb_SubjectLatestGridRow WHERE charset=@charset_CH)SC ON SC.SubjectGridRowID=SE.SubjectGridRowID " & _
                                                                                       " where  SE.charset =@charset_EN AND SE.SubjectGridRowID =@SubjectGridRowID"

        ''' <summary>
        ''' Cell 3 counterpart; it takes the same parameters and returns the same aliases as the
        ''' other per-cell reads, differing only in the numbered source columns.
        ''' </summary>
        Public Shared GET_SUBJECTLATESTGRIDROW_ALL_BY_SUBJECTLSGRIDID_CEL3 As String = " SELECT SE.SubjectGridRowID AS browsesubjectrowid,SE.SubjectLSGridID  AS BrowseSubjectID, " & _
                                                                                       " SE.CellContent3 AS CellContent_EN,SE.Field3 AS Field_EN,SE.SelectTable3 AS SelectTable_EN,SE.SelectCriteria3 AS SelectCriteria_EN,SE.isBold3 AS isBold_EN," & _
                                                                                       "SE.SQLFiled3 as SQLFiled_EN, " & _
                                                                                       " SC.CellContent3 AS CellContent_CH,SC.Field3 AS Field_CH,SC.SelectTable3 AS SelectTable_CH,SC.SelectCriteria3 AS SelectCriteria_CH,SC.isBold3 AS isBold_CH,SC.SQLFiled3 as SQLFiled_CH " & _
                                                                                       " FROM tb_SubjectLatestGridRow SE " & _
                                                                                       " INNER JOIN (SELECT * FROM tb_SubjectLatestGridRow WHERE charset=@charset_CH)SC ON SC.SubjectGridRowID=SE.SubjectGridRowID " & _
                                                                                       " where  SE.charset =@charset_EN AND SE.SubjectGridRowID =@SubjectGridRowID"

        ''' <summary>
        ''' Cell 4 counterpart; the field column here is SelectField4 rather than Field4, and it is
        ''' aliased to Field_EN and Field_CH so readers see the same name as for cells 1 to 3.
        ''' </summary>
        Public Shared GET_SUBJECTLATESTGRIDROW_ALL_BY_SUBJECTLSGRIDID_CEL4 As String = " SELECT SE.SubjectGridRowID AS browsesubjectrowid,SE.SubjectLSGridID  AS BrowseSubjectID, " & _
                                                                                       " SE.CellContent4 AS CellContent_EN,SE.SelectField4 AS Field_EN,SE.SelectTable4 AS SelectTable_EN,SE.SelectCriteria4 AS SelectCriteria_EN,SE.isBold4 AS isBold_EN," & _
                                                                                       " SE.SQLFiled4 as SQLFiled_EN," & _
                                                                                       " SC.CellContent4 AS CellContent_CH,SC.SelectField4 AS Field_CH,SC.SelectTable4 AS SelectTable_CH,SC.SelectCriteria4 AS SelectCriteria_CH,SC.isBold4 AS isBold_CH,SC.SQLFiled4 as SQLFiled_CH " & _
                                                                                       " FROM tb_SubjectLatestGridRow SE " & _
                                                                                       " INNER JOIN (SELECT * FROM tb_SubjectLatestGridRow WHERE charset=@charset_CH)SC ON SC.SubjectGridRowID=SE.SubjectGridRowID " & _
                                                                                       " where  SE.charset =@charset_EN AND SE.SubjectGridRowID =@SubjectGridRowID"


        ''' <summary>
        ''' Inserts one charset version of a row; the join reads only return the row once a second
        ''' insert exists with the same SubjectGridRowID and the other charset. Take the id from
        ''' SQL_GET_BrowseSubject_MAXID once and reuse it for both inserts: if the highest id is 7,
        ''' MAXID gives 8, but running it again after the first insert would give 9 and split the
        ''' pair. Cell 4's field is written to SelectField4, and each charset row gets its own Span.
        ''' </summary>
        Public Shared GET_SUBJECTLATESTGRIDROW_ALL_INSERT As String = " INSERT INTO tb_SubjectLatestGridRow(SubjectGridRowID,SubjectLSGridID,sortingNum,charset, " & _
                                                                      " CellContent1,Field1,SelectTable1,SelectCriteria1,isBold1, " & _
                                                                      " CellContent2,Field2,SelectTable2,SelectCriteria2,isBold2, " & _
                                                                      " CellContent3,Field3,SelectTable3,SelectCriteria3,isBold3, " & _
                                                                      " CellContent4,SelectField4,SelectTable4,SelectCriteria4,isBold4,Span,SQLFiled1,SQLFiled2,SQLFiled3,SQLFiled4) " & _
                                                                      " VALUES(@SubjectGridRowID,@SubjectLSGridID,@sortingNum,@charset, " & _
                                                                      " @CellContent1,@Field1,@SelectTable1,@SelectCriteria1,@isBold1, " & _
                                                                      " @CellContent2,@Field2,@SelectTable2,@SelectCriteria2,@isBold2, " & _
                                                                      " @CellContent3,@Field3,@SelectTable3,@SelectCriteria3,@isBold3, " & _
                                                                      " @CellContent4,@SelectField4,@SelectTable4,@SelectCriteria4,@isBold4,@Span,@SQLFiled1,@SQLFiled2,@SQLFiled3,@SQLFiled4)"


        ''' <summary>
        ''' Removes every row of a grid in all charsets, since no charset is matched; the statement
        ''' text is identical to SQL_GET_BrowseSubject_DEL_BY_SUBJECTLSGRIDID.
        ''' </summary>
        Public Shared GET_SUBJECTLATESTGRIDROW_ALL_DEL_BY_SUBJECTLSGRIDID As String = "DELETE FROM tb_SubjectLatestGridRow WHERE SubjectLSGridID =@SubjectLSGridID"

        ''' <summary>
        ''' Removes one grid row in every charset at once, because only the id is matched.
        ''' </summary>
        Public Shared GET_SUBJECTLATESTGRIDROW_ALL_DEL_BY_SUBJECTGRIDROWID As String = "DELETE FROM tb_SubjectLatestGridRow WHERE SUBJECTGRIDROWID =@SUBJECTGRIDROWID"

        ''' <summary>
        ''' Sets sortingNum and Span on every charset row with that id, which keeps the language
        ''' versions in the same position; the per-grid list orders by the SE row's sortingNum.
        ''' </summary>
        Public Shared GET_SUBJECTLATESTGRIDROW_ALL_UPDATE_SORT As String = "UPDATE tb_SubjectLatestGridRow SET sortingNum =@sortingNum,Span=@Span WHERE SubjectGridRowID =@SubjectGridRowID"

        Public Shared GET_SUBJECTLATESTGRIDROW_ALL_UPDATE_CEL1 As String = "UPDATE tb_SubjectLatestGridRow SET " & _
                                                                           "CellContent1=@CellContent,SelectTable1=@SelectTable,Field1=@Field,SelectCriteria1=@SelectCriteria," & _
                                                                           "isBold1=@isBold,SQLFiled1=@SQLFiled  WHERE SubjectGridRowID =@SubjectGridRowID AND charset=@charset"

        ''' <summary>
        ''' Cell 2 version of the charset-scoped cell update, using the same cell-neutral
        ''' parameters.
        ''' </summary>
        Public Shared GET_SUBJECTLATESTGRIDROW_ALL_UPDATE_CEL2 As String = "UPDATE tb_SubjectLatestGridRow SET " & _
                                                                           "CellContent2=@CellContent,SelectTable2=@SelectTable,Field2=@Field,SelectCriteria2=@SelectCriteria," & _
                                                                           "isBold2=@isBold ,SQLFiled2=@SQLFiled  WHERE SubjectGridRowID =@SubjectGridRowID AND charset=@charset"

        ''' <summary>
        ''' Cell 3 version; it takes the same parameters as the other cell updates.
        ''' </summary>
        Public Shared GET_SUBJECTLATESTGRIDROW_ALL_UPDATE_CEL3 As String = "UPDATE tb_SubjectLatestGridRow SET " & _
                                                                           "CellContent3=@CellContent,SelectTable3=@SelectTable,Field3=@Field,SelectCriteria3=@SelectCriteria,isBold3=@isBold,SQLFiled3=@SQLFiled  " & _
                                                                           " WHERE SubjectGridRowID =@SubjectGridRowID AND charset=@charset"

        Public Shared GET_SUBJECTLATESTGRIDROW_ALL_UPDATE_CEL4 As String = "UPDATE tb_SubjectLatestGridRow SET " & _
                                                                           "CellContent4=@CellContent,SelectTable4=@SelectTable,SelectField4=@Field,SelectCriteria4=@SelectCriteria," & _
                                                                           "isBold4=@isBold,SQLFiled4=@SQLFiled  WHERE SubjectGridRowID =@SubjectGridRowID AND charset=@charset"

        ''' <summary>
        ''' Counts the charset rows stored under one id: 2 when both language versions exist, 1 when
        ''' only one exists (the join reads skip that row), and 0 when the id is unknown.
        ''' </summary>
        Public Shared SQL_GET_BrowseSubject_Count_BY_SubjectGridRowID As String = "SELECT COUNT(SubjectGridRowID )AS ROWSCOUNT FROM tb_SubjectLatestGridRow WHERE SubjectGridRowID =@SubjectGridRowID"
        ''' <summary>
        ''' Counts charset rows, not logical rows: a grid of 3 rows stored in two charsets returns
        ''' 6.
        ''' </summary>
        Public Shared SQL_GET_BrowseSubject_Count_BY_SubjectLSGridID As String = "SELECT COUNT(SubjectGridRowID )AS ROWSCOUNT FROM tb_SubjectLatestGridRow WHERE SubjectLSGridID =@SubjectLSGridID"

        ''' <summary>
        ''' Returns the next free SubjectGridRowID across the whole table; an empty table yields 1,
        ''' because ISNULL turns the null MAX into 0.
        ''' </summary>
        Public Shared SQL_GET_BrowseSubject_MAXID As String = "SELECT ISNULL( MAX(SubjectGridRowID),0)+1 AS MAXID FROM tb_SubjectLatestGridRow"
        ''' <summary>
        ''' Same statement as GET_SUBJECTLATESTGRIDROW_ALL_DEL_BY_SUBJECTLSGRIDID; either one clears
        ''' all charset rows of a grid.
        ''' </summary>
        Public Shared SQL_GET_BrowseSubject_DEL_BY_SUBJECTLSGRIDID As String = "DELETE FROM tb_SubjectLatestGridRow WHERE SubjectLSGridID =@SubjectLSGridID"

        ' End:: Browse Subject DB
    End Class
End Namespace
