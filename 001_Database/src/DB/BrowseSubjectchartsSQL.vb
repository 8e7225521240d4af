' Holds the SQL text for reading, counting, inserting, updating and deleting rows of
' tb_BrowseSubjectSQL, each keyed by BrowseSubjectRowID and written with named @ parameters for
' callers to bind.
Option Strict On
Imports Microsoft.VisualBasic
Imports System.Data.SqlClient

Namespace DB
Public Class BrowseSubjectchartsSQL

    Public Shared SQL_GET_BrowseSubject_BY_BrowseSubjectRowID As String = "SELECT BrowseSubjectRowID,chart_show,chartSQL  FROM tb_BrowseSubjectSQL WHERE  BrowseSubjectRowID=@BrowseSubjectRowID"
    ''' <summary>
    ''' The count is aliased iCOUNT, so readers look the value up by that column name; a result of 0
    ''' means no row has the given ID.
    ''' </summary>
    Public Shared SQL_GET_BrowseSubject_COUNT_BY_BrowseSubjectRowID As String = "SELECT COUNT( BrowseSubjectRowID) AS iCOUNT FROM tb_BrowseSubjectSQL WHERE  BrowseSubjectRowID=@BrowseSubjectRowID"
    Public Shared SQL_GET_BrowseSubject_INSERT As String = "INSERT INTO tb_BrowseSubjectSQL(BrowseSubjectRowID,chart_show,chartSQL) VALUES(@BrowseSubjectRowID,@chart_show,@chartSQL)"
    ''' <summary>
    ''' Sets only chart_show and chartSQL; the key itself is left unchanged.
    ''' </summary>
    Public Shared SQL_GET_BrowseSubject_UPDATE_BY_BrowseSubjectRowID As String = "UPDATE tb_BrowseSubjectSQL SET chart_show=@chart_show,chartSQL=@chartSQL  WHERE  BrowseSubjectRowID=@BrowseSubjectRowID"
    Public Shared SQL_GET_BrowseSubject_Del_BY_BrowseSubjectRowID As String = "DELETE FROM tb_BrowseSubjectSQL  WHERE BrowseSubjectRowID=@BrowseSubjectRowID"


End Class
End Namespace
