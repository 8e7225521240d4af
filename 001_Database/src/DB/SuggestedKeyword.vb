' Holds the SQL for tb_SuggestedKeyword; deletes, lookups and counts go by keyword text, while
' edits go by keywordID.
Namespace DB
    Public Class SuggestedKeyword
        ' Start : Suggested Keyword SQL
        Public Shared SQL_GET_SUGGESTEDKEYWORD_ALL As String = "SELECT keywordID,keyword,Remarks FROM tb_SuggestedKeyword"

        ''' <summary>
        ''' Matches on the keyword text, so every row with that keyword is removed.
        ''' </summary>
        Public Shared SQL_GET_SUGGESTEDKEYWORD_DEL As String = "DELETE FROM tb_SuggestedKeyword WHERE keyword=@keyword"

        ''' <summary>
        ''' No keywordID is supplied, so the table itself must fill it in.
        ''' </summary>
        Public Shared SQL_GET_SUGGESTEDKEYWORD_INSERT As String = "INSERT INTO tb_SuggestedKeyword(keyword,Remarks)VALUES(@keyword,@Remarks)"

        Public Shared SQL_GET_SUGGESTEDKEYWORD_ALL_BY_KEYWORD As String = "SELECT keywordID,keyword,Remarks FROM tb_SuggestedKeyword WHERE keyword=@keyword"

        Public Shared SQL_GET_SUGGESTEDKEYWORD_ALL_BY_KEYWORDID As String = "SELECT keywordID,keyword,Remarks FROM tb_SuggestedKeyword WHERE keywordID=@keywordID"

        Public Shared SQL_GET_SUGGESTEDKEYWORD_UPDATE_BY_KEYWORDID As String = "UPDATE tb_SuggestedKeyword SET Keyword =@Keyword,Remarks =@Remarks WHERE KeywordID =@KeywordID"

        ''' <summary>
        ''' Returns 0 when the keyword is absent, and more than 1 if the keyword is stored more than
        ''' once.
        ''' </summary>
        Public Shared SQL_GET_SUGGESTEDKEYWORD_COUNT_BY_KEYWORD As String = "  SELECT COUNT(keywordID) AS COUNT_NUM  FROM tb_SuggestedKeyword WHERE keyword=@keyword"

        ' End : Suggested Keyword SQL
    End Class
End Namespace
