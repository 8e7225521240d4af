' Builds the SQL for tb_UtilityPressRelease rows, each keyed by USubID and grouped by UID and
' charsetID, with several version-number columns. Fixed strings cover single-row reads and writes.
' The shared functions splice a chosen version column into queries that find the highest version
' of a UID in one charset, or keep only rows at a given version. All markers are positional ?, so
' parameters must be added in the order the markers appear.
Namespace DB
Public Class UtilityPressReleaseSQL

    Public Shared SQL_GET_PRESSRELEASE As String = "select * from tb_UtilityPressRelease where USubID = ? "
    ''' <summary>
    ''' Fourteen markers, bound in the column order listed.
    ''' </summary>
    Public Shared SQL_ADD_PRESSRELEASE As String = "insert into tb_UtilityPressRelease (UID, charsetID, verNoBase, verNoBuild, verNoStep, verNo, " & _
                                                   "createTime, pressDate, subject, content, displayInRecent, startTime, expireTime, revisionTime) values  ( ? , ? , ? , ? , ? , ? ," & _
                                                   " ? , ? , ? , ? , ? , ? , ?, ? )"
    ''' <summary>
    ''' Takes the same fourteen values as the insert, then USubID as the fifteenth marker.
    ''' </summary>
    Public Shared SQL_UPD_PRESSRELEASE As String = "update tb_UtilityPressRelease  set UID = ? , charsetID = ? , verNoBase = ? , verNoBuild = ? , verNoStep = ? , verNo = ? , " & _
                                                   "createTime = ? , pressDate = ? , subject = ? , content = ? , displayInRecent = ? , startTime = ? , expireTime = ? , revisionTime = ? where USubID = ? "
    Public Shared SQL_DEL_PRESSRELEASE As String = "delete from tb_UtilityPressRelease where USubID = ? "

    Public Shared SQL_MAX_PRESSRELEASE As String = "select max(USubID) from tb_UtilityPressRelease"

    ''' <summary>
    ''' Returns the rows of one UID whose expireTime is earlier than the supplied time.
    ''' </summary>
    Public Shared SQL_GET_PRESSRELEASE_BY_UID_N_EXPIRETIME As String = "select * from tb_UtilityPressRelease where (UID = ? ) and ( expireTime < ? )"
    Public Shared SQL_GET_PRESSRELEASE_BY_UID_N_CHARSETID As String = "select * from tb_UtilityPressRelease where UID = ? and charsetID = ? "
    Public Shared Function SQL_MAX_VERSION_NO(ByVal sVerField As String) As String
        Dim sSQL As String

        ' Only these four column names produce a query; any other value leaves sSQL unassigned, so
        ' the function returns Nothing.
        If sVerField = "verNo" Or sVerField = "verNoBase" Or sVerField = "verNoBuild" Or sVerField = "verNoStep" Then
            sSQL = "select max(" & sVerField & ") from tb_UtilityPressRelease where UID = ? and charsetID = ? "
        End If

        Return sSQL
    End Function

    ''' <summary>
    ''' Eight markers: UID, charsetID and the same time twice for the outer query, then the same
    ''' four again for the subquery. A row comes back only if it is live at that time and carries
    ''' the highest version among the live rows.
    ''' </summary>
    Public Shared Function SQL_GET_PRESSRELEASE_BY_CHARSETID_N_MAX_VERNO_N_TIME(ByVal sVerField As String) As String
        Return "select * from tb_UtilityPressRelease where (UID = ? ) and (charsetID = ? ) " & _
        "and ( startTime <= ? ) and ( expireTime >= ? ) and (" & sVerField & " in " & _
        "(select max(" & sVerField & ") from tb_UtilityPressRelease where (UID = ? ) and (charsetID = ?) and ( startTime <= ? ) " & _
        "and ( expireTime >= ? )))"
    End Function

    Public Shared Function SQL_GET_PRESSRELEASE_BY_CHARSETID_N_MAX_VERNO(ByVal sVerField As String) As String
        Return "select * from tb_UtilityPressRelease where (UID = ? ) and (charsetID = ? ) and (" & sVerField & " in " & _
                "(select max(" & sVerField & ") from tb_UtilityPressRelease where (UID = ? ) and (charsetID = ?)))"
    End Function


    ''' <summary>
    ''' Deletes every row of the UID and charset whose version column differs from the third value,
    ''' leaving only rows at that version.
    ''' </summary>
    Public Shared Function SQL_DEL_PRESSRELEASE__BY_UID_N_CHARSETID_NX_VERNO(ByVal sVerField As String) As String
        Return "delete from tb_UtilityPressRelease where (UID = ?) and (charsetID = ?) and (" & sVerField & " != ?)"

    End Function



End Class
End Namespace
