Option Strict On
Imports Microsoft.VisualBasic
Imports System.Data.OleDb


Namespace DB
Public Class BrowseSubjectRowSQL

    Public Shared SQL_GET_BrowseSubject_BY_BrowseSubjectRowID As String = " SELECT b1.BrowseSubjectRowID AS BrowseSubjectRowID_EN , b1. BrowseSubjectID AS BrowseSubjectID_EN, B1.sortingNum AS sortingNum_EN, B1.CellContent1 AS CellContent1_EN , B1.Field1 AS Field1_EN, B1.SelectTable1 AS SelectTable1_EN, B1.SelectCriteria1 AS SelectCriteria1_EN, B1.isBold1 AS isBold1_EN, " & _
                                                                        " B1.CellContent2 AS CellContent2_EN , B1.Field2 AS Field2_EN, B1.SelectTable2 AS SelectTable2_EN, B1.SelectCriteria2 AS SelectCriteria2_EN, B1.isBold2 AS isBold2_EN, " & _
                                                                        " B1.CellContent3 AS CellContent3_EN , B1.Field3 AS Field3_EN, B1.SelectTable3 AS SelectTable3_EN, B1.SelectCriteria3 AS SelectCriteria3_EN, B1.isBold3 AS isBold3_EN, " & _
                                                                         " B1.span as Span_EN, " & _
                                                                         " B1.SQLFiled1  as SQLFiled1_EN, " & _
                                                                         " B1.SQLFiled2  as SQLFiled2_EN, " & _
                                                                         " B1.SQLFiled3  as SQLFiled3_EN, " & _
                                                                         " B2.CellContent1 AS CellContent1_CH , B2.Field1 AS Field1_CH, B2.SelectTable1 AS SelectTable1_CH, B2.SelectCriteria1 AS SelectCriteria1_CH, B2.isBold1 AS isBold1_CH," & _
                                                                        " B2.CellContent2 AS CellContent2_CH , B2.Field2 AS Field2_CH, B2.SelectTable2 AS SelectTable2_CH, B2.SelectCriteria2 AS SelectCriteria2_CH, B2.isBold2 AS isBold2_CH, " & _
                                                                        " B2.CellContent3 AS CellContent3_CH , B2.Field3 AS Field3_CH, B2.SelectTable3 AS SelectTable3_CH, B2.SelectCriteria3 AS SelectCriteria3_CH, B2.isBold3 AS isBold3_CH,  " & _
                                                                        " B2.span as Span_CH, " & _
                                                                        " B2.SQLFiled1 as SQLFiled1_CH, " & _
                                                                        " B2.SQLFiled2  as SQLFiled2_CH, " & _
                                                                        " B2.SQLFiled3  as SQLFiled3_CH " & _
                                                                        " FROM tb_BrowseSubjectRow b1 INNER JOIN (SELECT *FROM tb_BrowseSubjectRow WHERE  charset =@charset_CH) B2 ON  B1.BrowseSubjectRowID=B2.BrowseSubjectRowID " & _
                                                                        " WHERE B1.charset=@charset_EN AND B1.BrowseSubjectRowID=@BrowseSubjectRowID "
    Public Shared SQL_GET_BrowseSubject_BY_BrowseSubjectID As String = " SELECT b1.BrowseSubjectRowID AS BrowseSubjectRowID_EN , b1. BrowseSubjectID AS BrowseSubjectID_EN, B1.sortingNum AS sortingNum_EN, B1.CellContent1 AS CellContent1_EN , B1.Field1 AS Field1_EN, B1.SelectTable1 AS SelectTable1_EN, B1.SelectCriteria1 AS SelectCriteria1_EN, B1.isBold1 AS isBold1_EN, " & _
                                                                       " B1.CellContent2 AS CellContent2_EN , B1.Field2 AS Field2_EN, B1.SelectTable2 AS SelectTable2_EN, B1.SelectCriteria2 AS SelectCriteria2_EN, B1.isBold2 AS isBold2_EN, " & _
                                                                       " B1.CellContent3 AS CellContent3_EN , B1.Field3 AS Field3_EN, B1.SelectTable3 AS SelectTable3_EN, B1.SelectCriteria3 AS SelectCriteria3_EN, B1.isBold3 AS isBold3_EN, " & _
                                                                        " B1.SQLFiled1  as SQLFiled1_EN, " & _
                                                                        " B1.SQLFiled2  as SQLFiled2_EN, " & _
                                                                        " B1.SQLFiled3  as SQLFiled3_EN, " & _
                                                                        " B1.span as span, " & _
                                                                        " B2.CellContent1 AS CellContent1_CH , B2.Field1 AS Field1_CH, B2.SelectTable1 AS SelectTable1_CH, B2.SelectCriteria1 AS SelectCriteria1_CH, B2.isBold1 AS isBold1_CH," & _
                                                                       " B2.CellContent2 AS CellContent2_CH , B2.Field2 AS Field2_CH, B2.SelectTable2 AS SelectTable2_CH, B2.SelectCriteria2 AS SelectCriteria2_CH, B2.isBold2 AS isBold2_CH, " & _
                                                                       " B2.CellContent3 AS CellContent3_CH , B2.Field3 AS Field3_CH, B2.SelectTable3 AS SelectTable3_CH, B2.SelectCriteria3 AS SelectCriteria3_CH, B2.isBold3 AS isBold3_CH,  " & _
                                                                     " B2.SQLFiled1 as SQLFiled1_CH, " & _
                                                                     " B2.SQLFiled2  as SQLFiled2_CH, " & _
                                                                     " B2.SQLFiled3  as SQLFiled3_CH " & _
                                                                       " FROM tb_BrowseSubjectRow b1 INNER JOIN (SELECT *FROM tb_BrowseSubjectRow WHERE  charset =@charset_CH) B2 ON  B1.BrowseSubjectRowID=B2.BrowseSubjectRowID " & _
                                                                       " WHERE B1.charset=@charset_EN AND B1.BrowseSubjectID=@BrowseSubjectID  " & _
                                                                        " order by B1.sortingNum  "

    Public Shared SQL_GET_BrowseSubject_Cell1_BY_BrowseSubjectRowID As String = " select b1.browsesubjectrowid as browsesubjectrowid, b1.BrowseSubjectID as BrowseSubjectID, b1.CellContent1 as CellContent_EN, b1.field1 as field_EN, b1.SelectTable1 as SelectTable_EN, b1.SelectCriteria1 as SelectCriteria_EN, b1.isBold1 as isBold_EN, b1.SQLFiled1 as SQLFiled_EN, " & _
                                                                                "b2.CellContent1 as CellContent_CH, b2.field1 as field_CH, b2.SelectTable1 as SelectTable_CH, b2.SelectCriteria1 as SelectCriteria_CH, b2.isBold1 as isBold_CH, " & _
                                                                                " b2.SQLFiled1 as SQLFiled_CH " & _
                                                                                " from tb_BrowseSubjectRow b1 inner join (select browsesubjectrowid,CellContent1,field1,SelectTable1,SelectCriteria1,isBold1,SQLFiled1  from tb_BrowseSubjectRow where charset =@charset_CH) b2 on b1.BrowseSubjectRowID =b2.BrowseSubjectRowID " & _
                                                                                "where b1.charset =@charset_EN and b1.BrowseSubjectRowID =@BrowseSubjectRowID "
    ''' <summary>
    ''' Cell 2 counterpart of the cell 1 query, with the same aliases and the same parameter order,
    ''' so only the numbered source columns differ.
    ''' </summary>
    Public Shared SQL_GET_BrowseSubject_Cell2_BY_BrowseSubjectRowID As String = " select b1.browsesubjectrowid as browsesubjectrowid, b1.BrowseSubjectID as BrowseSubjectID, b1.CellContent2 as CellContent_EN, b1.field2 as field_EN, b1.SelectTable2 as SelectTable_EN, b1.SelectCriteria2 as SelectCriteria_EN, b1.isBold2 as isBold_EN, b1.SQLFiled2 as SQLFiled_EN, " & _
                                                                                "b2.CellContent2 as CellContent_CH, b2.field2 as field_CH, b2.SelectTable2 as SelectTable_CH, b2.SelectCriteria2 as SelectCriteria_CH, b2.isBold2 as isBold_CH,  " & _
                                                                                " b2.SQLFiled2 as SQLFiled_CH " & _
                                                                                " from tb_BrowseSubjectRow b1 inner join (select  browsesubjectrowid,CellContent2,field2,SelectTable2,SelectCriteria2,isBold2,SQLFiled2  from tb_BrowseSubjectRow where charset =@charset_CH) b2 on b1.BrowseSubjectRowID =b2.BrowseSubjectRowID " & _
                                                                                "where b1.charset =@charset_EN and b1.BrowseSubjectRowID =@BrowseSubjectRowID "
    ''' <summary>
    ''' Cell 3 counterpart of the cell 1 query. Its aliases and parameter order match the other two
    ''' cell queries.
    ''' </summary>
    Public Shared SQL_GET_BrowseSubject_Cell3_BY_BrowseSubjectRowID As String = " select b1.browsesubjectrowid as browsesubjectrowid, b1.BrowseSubjectID as BrowseSubjectID, b1.CellContent3 as CellContent_EN, b1.field3 as field_EN, b1.SelectTable3 as SelectTable_EN, b1.SelectCriteria3 as SelectCriteria_EN, b1.isBold3 as isBold_EN, b1.SQLFiled3 as SQLFiled_EN, " & _
                                                                                "b2.CellContent3 as CellContent_CH, b2.field3 as field_CH, b2.SelectTable3 as SelectTable_CH, b2.SelectCriteria3 as SelectCriteria_CH, b2.isBold3 as isBold_CH,  " & _
                                                                                " b2.SQLFiled3 as SQLFiled_CH " & _
                                                                                " from tb_BrowseSubjectRow b1 inner join (select  browsesubjectrowid,CellContent3,field3,SelectTable3,SelectCriteria3,isBold3,SQLFiled3  from tb_BrowseSubjectRow where charset =@charset_CH) b2 on b1.BrowseSubjectRowID =b2.BrowseSubjectRowID " & _
                                                                                "where b1.charset =@charset_EN and b1.BrowseSubjectRowID =@BrowseSubjectRowID "
    ''' <summary>
    ''' Inserts a single language record. A full row needs one call per charset with the same
    ''' BrowseSubjectRowID, or the paired SELECTs above will not return it. There are twenty-three
    ''' parameters, bound in the listed order.
    ''' </summary>
    Public Shared SQL_GET_BrowseSubject_INSERT As String = " INSERT INTO tb_BrowseSubjectRow(BrowseSubjectRowID,BrowseSubjectID,sortingNum,charset,CellContent1,Field1,SelectTable1,SelectCriteria1,isBold1, " & _
                                                                " CellContent2,Field2,SelectTable2,SelectCriteria2,isBold2,CellContent3,Field3,SelectTable3,SelectCriteria3,isBold3,Span,SQLFiled1,SQLFiled2,SQLFiled3) " & _
                                                                " VALUES(@BrowseSubjectRowID,@BrowseSubjectID,@sortingNum,@charset,@CellContent1,@Field1,@SelectTable1,@SelectCriteria1,@isBold1, " & _
                                                                " @CellContent2,@Field2,@SelectTable2,@SelectCriteria2,@isBold2,@CellContent3,@Field3,@SelectTable3,@SelectCriteria3,@isBold3,@Span,@SQLFiled1,@SQLFiled2,@SQLFiled3) "

    Public Shared SQL_GET_BrowseSubject_UPDATE_ROW1_BY_BrowseSubjectRowID As String = "UPDATE tb_BrowseSubjectRow SET CellContent1=@CellContent,Field1=@Field,SelectTable1=@SelectTable,SelectCriteria1=@SelectCriteria,isBold1=@isBold,SQLFiled1=@SQLFiled WHERE BrowseSubjectRowID=@BrowseSubjectRowID AND charset=@charset"
    ''' <summary>
    ''' Cell 2 version of the cell update, with an identical parameter list and order.
    ''' </summary>
    Public Shared SQL_GET_BrowseSubject_UPDATE_ROW2_BY_BrowseSubjectRowID As String = "UPDATE tb_BrowseSubjectRow SET CellContent2=@CellContent,Field2=@Field,SelectTable2=@SelectTable,SelectCriteria2=@SelectCriteria,isBold2=@isBold,SQLFiled2=@SQLFiled  WHERE BrowseSubjectRowID=@BrowseSubjectRowID AND charset=@charset"
    ''' <summary>
    ''' Cell 3 version of the cell update, with an identical parameter list and order.
    ''' </summary>
    Public Shared SQL_GET_BrowseSubject_UPDATE_ROW3_BY_BrowseSubjectRowID As String = "UPDATE tb_BrowseSubjectRow SET CellContent3=@CellContent,Field3=@Field,SelectTable3=@SelectTable,SelectCriteria3=@SelectCriteria,isBold3=@isBold,SQLFiled3=@SQLFiled  WHERE BrowseSubjectRowID=@BrowseSubjectRowID AND charset=@charset"
    ''' <summary>
    ''' There is no charset filter, so sortingNum and span change on both language records at once
    ''' and stay equal.
    ''' </summary>
    Public Shared SQL_GET_BrowseSubject_UPDATE_SORT_BY_BrowseSubjectRowID As String = "UPDATE tb_BrowseSubjectRow SET sortingNum=@sortingNum,span=@span WHERE BrowseSubjectRowID=@BrowseSubjectRowID"
    ''' <summary>
    ''' Removes both language records of the row.
    ''' </summary>
    Public Shared SQL_GET_BrowseSubject_Del_BY_BrowseSubjectRowID As String = "DELETE FROM tb_BrowseSubjectRow WHERE BrowseSubjectRowID=@BrowseSubjectRowID"

    ''' <summary>
    ''' On an empty table MAX is NULL, so the new ID comes back NULL, not 1. Each ID appears once
    ''' per charset, which MAX ignores.
    ''' </summary>
    Public Shared SQL_GET_BROWSESUBJECT_MAX_BROWSESUBJECTROWID As String = "SELECT MAX(BrowseSubjectRowID)+1 AS MAXBrowseSubjectRowID FROM tb_BrowseSubjectRow "
    ''' <summary>
    ''' Counts language records, so an ID present in both charsets gives 2, not 1.
    ''' </summary>
    Public Shared SQL_GET_BrowseSubject_Count_BY_BrowseSubjectRowID As String = "SELECT COUNT( BrowseSubjectRowID) AS iCOUNT FROM tb_BrowseSubjectRow  WHERE  BrowseSubjectRowID=@BrowseSubjectRowID"

    ''' <summary>
    ''' GROUP BY folds the two language records of each row into one ID.
    ''' </summary>
    Public Shared SQL_GET_BrowseSubject_Get_All_BrowseSubjectRowID_BY_BrowseSubjectID As String = "select BrowseSubjectRowID  from tb_BrowseSubjectRow where BrowseSubjectID =@BrowseSubjectID  group by BrowseSubjectRowID "

    ''' <summary>
    ''' Deletes every row record of the subject, in both charsets, in one statement.
    ''' </summary>
    Public Shared SQL_GET_BrowseSubject_Del_BY_BrowseSubjectID As String = "delete from tb_BrowseSubjectRow  where BrowseSubjectID =@BrowseSubjectID "


End Class
End Namespace
