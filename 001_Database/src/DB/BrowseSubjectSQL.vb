Option Strict On
Imports Microsoft.VisualBasic
Imports System.Data.OleDb

Namespace DB
''' <summary>
''' Holds the SQL text for tb_BrowseSubject, which ties a SubjectEntryID to a Subject_Code and a
''' sortingNum. The reads join tb_Subject to fetch the subject name in the requested Char_Set.
''' </summary>
Public Class BrowseSubjectSQL
    ''' <summary>
    ''' Lists the subjects of one entry. The filters sit in the ON clause, which acts like a WHERE
    ''' for an INNER JOIN. Every row carries a constant '0' as NumofStast. There is no ORDER BY, so
    ''' callers must not rely on sortingNum order.
    ''' </summary>
    Public Shared SQL_GET_BrowseSubject_BY_SubjectEntryID As String = " select b.BrowseSubjectID as BrowseSubjectID,b.SubjectEntryID as SubjectEntryID,b.Subject_Code as Subject_Code,b.sortingNum as sortingNum,s.Subject_Name as Subject_Name,'0'as NumofStast   from  tb_BrowseSubject b  inner join tb_Subject s on b.Subject_Code =s.Subject_Code and s.Char_Set =@Char_Set_En AND b.SubjectEntryID=@SubjectEntryID "
    Public Shared SQL_GET_BROWSESUBJECT_COUNT_BY_ID As String = "select COUNT(*) as Icount from tb_BrowseSubject where BrowseSubjectID =@BrowseSubjectID"

    ''' <summary>
    ''' Affects only tb_BrowseSubject. Row records in tb_BrowseSubjectRow are removed only by their
    ''' own delete statements.
    ''' </summary>
    Public Shared SQL_GET_BROWSESUBJECT_DEL As String = "DELETE FROM tb_BrowseSubject WHERE BrowseSubjectID =@BrowseSubjectID"
    Public Shared SQL_GET_BROWSESUBJECT_INSERT As String = "INSERT INTO tb_BrowseSubject(BrowseSubjectID,SubjectEntryID,Subject_Code,sortingNum)VALUES(@BrowseSubjectID,@SubjectEntryID,@Subject_Code,@sortingNum)"
    Public Shared SQL_GET_BrowseSubject_BY_BrowseSubjectID As String = " select b.BrowseSubjectID as BrowseSubjectID,b.SubjectEntryID as SubjectEntryID,b.Subject_Code as Subject_Code,b.sortingNum as sortingNum,s.Subject_Name as Subject_Name from  tb_BrowseSubject b inner join tb_Subject s on b.Subject_Code =s.Subject_Code and s.Char_Set =@Char_Set AND b.BrowseSubjectID=@BrowseSubjectID "
    ''' <summary>
    ''' Changes only sortingNum. The entry and Subject_Code of a subject stay fixed once inserted.
    ''' </summary>
    Public Shared SQL_GET_BROWSESUBJECT_UPDATE As String = "UPDATE tb_BrowseSubject SET sortingNum=@sortingNum WHERE BrowseSubjectID=@BrowseSubjectID"
    ''' <summary>
    ''' On an empty table MAX is NULL, so this returns NULL rather than 1.
    ''' </summary>
    Public Shared SQL_GET_BROWSESUBJECT_MAX_ID As String = "select (MAX(BrowseSubjectID)+1) as maxBrowseSubjectID from tb_BrowseSubject "
End Class
End Namespace
