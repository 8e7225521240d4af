' Holds the SQL for tb_Subject_Product, which links a Subject_Code to a Product_Code. Links can be
' read and deleted from either side or by the exact pair, and counted per subject.
Namespace DB
    Public Class SubjectProductSQL
        ' Start : Subject Resources Product SQL

        Public Shared SQL_GET_SUBJECTPRODUCT_BY_SUBJECTCODE As String = "select * from tb_Subject_Product where Subject_Code =@Subject_Code "
        Public Shared SQL_GET_SUBJECTPRODUCT_BY_PPRODUCTDOCE As String = "select * from tb_Subject_Product where Product_Code =@Product_Code"
        ''' <summary>
        ''' Matches both Subject_Code and Product_Code, so it returns the link for that exact pair,
        ''' or no rows when the two are not linked.
        ''' </summary>
        Public Shared SQL_GET_SUBJECTPRODUCT_BY_SUBJECTCODE_AND_SUBJECTCODE As String = "select * from tb_Subject_Product where Subject_Code =@Subject_Code and Product_Code =@Product_Code "
        ''' <summary>
        ''' The caller supplies Last_Update_User and Last_Update_Date; the statement sets no
        ''' timestamp itself.
        ''' </summary>
        Public Shared SQL_GET_SUBJECTPRODUCT_INSERT As String = "INSERT INTO tb_Subject_Product(Subject_Code,Product_Code,Last_Update_User,Last_Update_Date) VALUES(@Subject_Code,@Product_Code,@Last_Update_User,@Last_Update_Date)"
        Public Shared SQL_GET_SUBJECTPRODUCT_DEL_BY_SUBJECTCODE As String = "DELETE FROM tb_Subject_Product WHERE Subject_Code =@Subject_Code"
        Public Shared SQL_GET_SUBJECTPRODUCT_DEL_BY_PPRODUCTDOCE As String = "DELETE FROM tb_Subject_Product WHERE Product_Code =@Product_Code"
        Public Shared SQL_GET_SUBJECTPRODUCT_DEL_BY_SUBJECTCODE_AND_SUBJECTCODE As String = "DELETE FROM tb_Subject_Product WHERE Subject_Code =@Subject_Code AND Product_Code =@Product_Code"
        ''' <summary>
        ''' Returns 0 for a subject with no linked products.
        ''' </summary>
        Public Shared SQL_GET_SUBJECTPRODUCT_COUNT_BY_SUBJECTCODE As String = "SELECT COUNT(*) AS INCOUNT FROM tb_Subject_Product WHERE Subject_Code =@Subject_Code "
        ' End : Subject Resources Product SQL
    End Class
End Namespace
