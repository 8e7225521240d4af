' Holds the SQL for subject entry pages, which are stored as one row per charset under a shared
' SubjectEntryID. The read query joins the table to itself, so each entry comes back as a single
' row with both language versions side by side.
Namespace DB
    Public Class SubjectEntryPageSQL
        ' Start:: Browse Subject DB
        Public Shared SQL_GET_SUBJECTENTRYPAGE As String = "select s1.SubjectEntryID as SubjectEntryID,s1.charset as charset_En,s1.title as title_En,s1.description as description_En, " & _
                                                           "s2.charset as charset_Ch,s2.title as title_Ch,s2.description as description_Ch  " & _
                                                            "from tb_SubjectEntryPage s1 inner join (select *  from  tb_SubjectEntryPage)   s2 on s2.charset=@charset_Ch " & _
                                                            "and s1.SubjectEntryID =s2.SubjectEntryID  where s1.charset=@charset_En "

        ''' <summary>
        ''' Writes one language at a time: SubjectEntryID and charset are both matched, so the other
        ''' charset row is left untouched.
        ''' </summary>
        Public Shared SQL_GET_SUBJECTENTRYPAGE_UPDATE As String = "UPDATE  tb_SubjectEntryPage SET  " & _
                                                                  "title=@title,description =@description WHERE SubjectEntryID =@SubjectEntryID and charset =@charset"


        ' End:: Browse Subject DB
    End Class
End Namespace
