' Holds queries over current content texts, content nodes and the tb_Generator file-name map. They
' use positional ? placeholders, so values must be added in the order the ? marks appear.
Namespace DB
#Region " Class Comment "

Public Class InternalLinkSQL

  Public Shared SQL_GET_CONTENTTEXT_ALL_LANG As Object = "select contentTextID from tb_ContentTextCurrent order by contentTextID "

  Public Shared SQL_GET_CONTENTTEXT As Object = "select * from tb_ContentTextCurrent where contentTextID = ? order by contentTextID "

  ''' <summary>
  ''' Walks from a content text to its content row and from there to that content's nodeID in a
  ''' single statement.
  ''' </summary>
  Public Shared SQL_GET_CUR_NODEID As Object = "select nodeID from tb_Content where contentID = (select contentID from tb_ContentTextCurrent where ContentTextID = ? )"

  Public Shared SQL_GET_NODEID As Object = "select * from tb_SiteMapNode where nodeName= ? order by nodeID"

  Public Shared SQL_COUNT_DUP As Object = "select count(*) as num1 from tb_SiteMapNode where nodeName = ? "

  Public Shared SQL_UPDATE As Object = "update tb_ContentTextCurrent set body= ? where contentTextID = ? "

  Public Shared SQL_GET_CONTENT_ID As Object = "select contentID from tb_ContentTextCurrent where contentTextID = ? "
  Public Shared SQL_GET_NODEID_FROM_CONTENTID As Object = "select nodeID from tb_Content where contentID = ? "
  Public Shared SQL_GET_ALL_CONTENTID As Object = "select contentID from tb_ContentTextCurrent order by contentID"

  ''' <summary>
  ''' Takes three values in order: charsetID, contentID, then contentID again for the subquery. A
  ''' row is returned only if the highest verNo of that content also has verNoBuild and verNoStep of
  ''' 0 in the given charset.
  ''' </summary>
  Public Shared SQL_GET_LATEST_VERSION As Object = _
  "SELECT * " & _
  "FROM tb_ContentTextCurrent " & _
  "WHERE (verNoBuild = 0) " & _
    "AND(verNoStep = 0) " & _
    "AND (charsetID = ? ) " & _
    "AND (contentID = ? ) " & _
    "AND (verNo = (SELECT MAX(verNo) FROM tb_ContentTextCurrent WHERE " & _
      "contentID = ? )) "

  Public Shared SQL_GET_HTML_FILENAME As Object = "select HTML_FileName from tb_Generator where ASPX_FileName = ? "

  Public Shared SQL_INSERT_RECORD As Object = "insert into tb_Generator (HTML_FileName , ASPX_FileName) values ( ? , ? ) "

End Class
#End Region
End Namespace
