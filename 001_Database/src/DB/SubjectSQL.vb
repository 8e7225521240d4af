Namespace DB
    Public Class SubjectSQL
        ' Start : Subject SQL
        ' Start : Get subject SQL
        Public Shared SQL_GET_SUBJECT As String = " select s1.Subject_Code,s1.Subject_Name as Subject_English_Name,Parent_Subject_Code," & _
                                                   "s2.Subject_Name as Subject_Chinese_Name from tb_Subject  s1,(select Subject_Code,Subject_Name  from tb_Subject " & _
                                                   " where Char_Set =@Char_Set_Chinese ) s2 where s1.Subject_Code=s2.Subject_Code and s1.Char_Set =@Char_Set_English "
        ''' <summary>
        ''' Same text as SQL_GET_SUBJECT. It pairs each English row with the Chinese row of the same
        ''' Subject_Code, and a subject that lacks either row is left out. Parent_Subject_Code is
        ''' unqualified and resolves to s1 only because the s2 subquery selects just Subject_Code
        ''' and Subject_Name. Adding that column to s2 would make the reference ambiguous.
        ''' </summary>
        Public Shared SQL_GET_SUBJECT_All As String = " select s1.Subject_Code,s1.Subject_Name as Subject_English_Name,Parent_Subject_Code," & _
                                                  "s2.Subject_Name as Subject_Chinese_Name from tb_Subject  s1,(select Subject_Code,Subject_Name  from tb_Subject " & _
                                                  " where Char_Set =@Char_Set_Chinese ) s2 where s1.Subject_Code=s2.Subject_Code and s1.Char_Set =@Char_Set_English "

        ' End : Get subject SQL
        ' Start :: SQL Get subject Info by name
        Public Shared SQL_GET_SUBJECT_BY_NAME As String = "SELECT * FROM tb_Subject WHERE Subject_Name LIKE @Subject_Name AND Char_Set =@Char_Set "
        ' End :: SQL Get subject Info by name

        ' Start ::  SQL Get subject Info by Char_Set
        Public Shared SQL_GET_SUBJECT_ALL_BY_CHAR_SET As String = " SELECT Char_Set,Subject_ID,Subject_Code,Subject_Name ,Parent_Subject_Code,Subject_Create_DateTime,display_seq,first_page_seq  FROM tb_Subject WHERE Char_Set =@Char_Set order by display_seq,Subject_Name  "
        ' End ::  SQL Get subject Info by Char_Set

        ' Start ::  SQL Get max subject code
        Public Shared SQL_GET_SUBJECT_MAX_CODE As String = "select ISNULL( MAX(SUBJECT_CODE),0) as 'Max_Subject_Code' from tb_Subject  "
        ' End ::  SQL Get max subject code

        ' Start ::  SQL insert subject Info
        Public Shared SQL_GET_SUBJECT_INSERT As String = "insert into tb_Subject(Char_Set,Subject_Code,Subject_Name,Parent_Subject_Code," & _
                                                         "Subject_Create_DateTime,Last_Update_User,Last_Update_Date,display_seq,first_page_seq) values(@Char_Set," & _
                                                         "@Subject_Code,@Subject_Name,@Parent_Subject_Code,@Subject_Create_DateTime,@Last_Update_User," & _
                                                         "@Last_Update_Date,@display_seq,@first_page_seq) SELECT @@IDENTITY AS 'ID' "
        ' End ::  SQL insert subject Info

        ' Start ::  SQL Update subject Info by Subject_Code and Char_Set
        Public Shared SQL_GET_SUBJECT_UPDATE_BY_CODE_AN_CHAR_SET As String = "UPDATE tb_Subject SET Subject_Name=@Subject_Name,display_seq=@display_seq,first_page_seq=@first_page_seq WHERE Subject_Code=@Subject_Code AND Char_Set=@Char_Set"

        ' End ::  SQL Update subject Info by Subject_Code and Char_Set

        ' Start ::  SQL Union select subject Info by subject_code
        Public Shared SQL_GET_SUBJECT_UNTION_SELECT_BY_CODE As String = " SELECT s1.Char_Set,s1.Subject_ID,s1.Subject_Code,s1.Subject_Name as Subject_EName,s2.Subject_Name as Subject_CName,s1.Parent_Subject_Code,s1.Subject_Create_DateTime,s1.display_seq, s1.first_page_seq FROM tb_Subject s1  INNER JOIN tb_Subject  s2 ON s1.Subject_Code =s2.Subject_Code AND s2.Char_Set =@Char_Set_Chinese  WHERE s1.Subject_Code =@Subject_Code AND s1.Char_Set =@Char_Set_English"
        ' End ::  SQL Union select subject Info by subject_code

        ' Start:: SQL Get Subject Parent_Subject_Code by char_set
        Public Shared SQL_GET_SUBJECT_Parent_Subject_Code_BY_CHAR_SET As String = "select Parent_Subject_Code  from tb_Subject where Char_Set =@Char_Set group by Parent_Subject_Code  "
        ' End:: SQL Get subject Parent_Subject_Code by char_set

        ' Start : SQL Get Subject_Name By Subject_Code and Char_Set
        Public Shared SQL_GET_SUBJECT_Subject_Name_BY_CHAR_SET As String = "select top 1 Subject_Name  from tb_Subject where Subject_Code =@Subject_Code AND Char_Set =@Char_Set  "
        ' End  : SQL Get Subject_Name By Subject_Code and Char_Set

        ' Start:: SQL Get Max Subject_Code by Subject_Name and char_set
        Public Shared SQL_GET_SUBJECT_Subject_Code_BY_CHAR_SET As String = "select ISNULL( MAX(Subject_Code),0) as SubjctCode  from tb_Subject where Subject_Name =@Subject_Name AND Char_Set =@Char_Set  "
        ' End:: SQL Get Max Subject_Code by Subject_Name and char_set

        ' Start:: SQL Get count by Parent_Subject_Code and char_set
        Public Shared SQL_GET_SUBJECT_Parent_Subject_COUNT_BY_CHAR_SET As String = "SELECT ISNULL( COUNT(Subject_Code),0) as Subjct_NUM  FROM tb_Subject WHERE Parent_Subject_Code =@Parent_Subject_Code AND Char_Set =@Char_Set  "
        ' End:: SQL Get count by Parent_Subject_Code and char_set


        ' Start : SQL delete subject By Subject_Code and Char_Set
        Public Shared SQL_GET_SUBJECT_DELETE As String = "DELETE FROM tb_Subject WHERE Subject_Code =@Subject_Code AND Char_Set =@Char_Set"
        ' End  : SQL delete subject By Subject_Code and Char_Set

        ' Start : SQL Get subject By  Parent_Subject_Code And Char_Set
        Public Shared SQL_GET_SUJECT_LEV_PAN As String = "SELECT * FROM  tb_Subject WHERE Parent_Subject_Code=@Parent_Subject_Code AND Char_Set=@Char_Set "
        ' End : SQL Get subject By  Parent_Subject_Code And Char_Set


        ' End : Subject SQL
    End Class
End Namespace
