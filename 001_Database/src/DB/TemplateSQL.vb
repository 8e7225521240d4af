' Holds the SQL for page templates in tb_Template, addressed by templateID; the fields are typed
' Object, though each holds a string.
Namespace DB
    Public Class TemplateSQL
        ' Start : Page Template SQL
        Public Shared SQL_GET_TEMPLATE As Object = "select * from tb_Template where templateID = @templateID "
        Public Shared SQL_GET_TMEPLATE_ALL As Object = "select * from tb_Template"

        ''' <summary>
        ''' No templateID is given, so the table must supply it.
        ''' </summary>
        Public Shared SQL_ADD_TEMPLATE As Object = "INSERT INTO tb_Template (name, body, description, createTime, modifiedTime) " & _
                "VALUES (@name, @body, @description, @createTime, @modifiedTime)"

        ''' <summary>
        ''' Leaves createTime as it was inserted and writes only modifiedTime.
        ''' </summary>
        Public Shared SQL_UPD_TEMPLATE As Object = "UPDATE tb_Template SET name = @name, body = @body, description = @description, " & _
                "modifiedTime = @modifiedTime WHERE templateID = @templateID"

        Public Shared SQL_DEL_TEMPLATE As Object = "DELETE FROM tb_Template WHERE templateID = @templateID"

        ' End : Page Template SQL

    End Class
End Namespace
