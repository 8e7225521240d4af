' Holds the SQL that reads site-map nodes with their linked content, and that inserts, edits,
' deletes and reorders nodes in tb_SiteMapNode.
Imports System
Imports System.Data.SqlClient

Namespace DB
#Region " Class Comment "

Public Class SiteMapSQL

  ''' <summary>
  ''' The left join keeps nodes with no tb_Content row, giving them a null contentID. Ordering by
  ''' nodeLevel then orderNumber groups each level's nodes together in orderNumber sequence.
  ''' </summary>
  Public Shared SQL_GET_NODES As String = _
    "SELECT tb_SiteMapNode.nodeId, tb_SiteMapNode.nodeName, tb_SiteMapNode.orderNumber, tb_SiteMapNode.nodeLevel, tb_SiteMapNode.parentId, tb_SiteMapNode.hiddenFlag, " _
    & "tb_Content.contentID, tb_SiteMapNode.positionNumber, tb_SiteMapNode.openNewWindow FROM tb_SiteMapNode LEFT OUTER JOIN tb_Content ON tb_SiteMapNode.nodeId = tb_Content.nodeID " _
    & "ORDER BY tb_SiteMapNode.nodeLevel,tb_SiteMapNode.orderNumber "

  Public Shared SQL_GET_LEVEL_NODES As String = _
    "SELECT tb_SiteMapNode.nodeId, tb_SiteMapNode.nodeName, tb_SiteMapNode.orderNumber, tb_SiteMapNode.nodeLevel, tb_SiteMapNode.parentId, tb_SiteMapNode.hiddenFlag, " _
    & "tb_Content.contentID, tb_SiteMapNode.positionNumber , tb_SiteMapNode.openNewWindow FROM tb_SiteMapNode LEFT OUTER JOIN tb_Content ON tb_SiteMapNode.nodeId = tb_Content.nodeID " _
    & "WHERE tb_SiteMapNode.nodeLevel = @nodeLevel " _
    & "ORDER BY tb_SiteMapNode.nodeLevel,tb_SiteMapNode.orderNumber "

  Public Shared SQL_UPD_NODES As String = _
  "UPDATE tb_SiteMapNode SET nodeName = @nodeName , " _
  & "nodeLevel = @nodeLevel , " _
  & "orderNumber = @orderNumber , " _
  & "parentId = @parentId , " _
  & "hiddenFlag = @hiddenFlag , " _
  & "positionNumber = @positionNumber, " _
  & "openNewWindow = @openNewWindow " _
  & "where nodeid = @nodeid "

  Public Shared SQL_UPD_ORDER As String = _
  "UPDATE tb_SiteMapNode SET orderNumber = @orderNumber " _
  & "where nodeid = @nodeid "

  ''' <summary>
  ''' Returns the new key under the column name nodeId from the same batch as the insert.
  ''' </summary>
  Public Shared SQL_INS_NODES As String = _
  "INSERT INTO tb_SiteMapNode (nodeName, nodeLevel, orderNumber, parentID, hiddenFlag, positionNumber, openNewWindow) VALUES " _
  & "(@nodeName, @nodeLevel, @orderNumber, @parentID, @hiddenFlag, @positionNumber, @openNewWindow); " _
  & "SELECT @@IDENTITY AS 'nodeId' "

  ''' <summary>
  ''' Only the node row itself is deleted; child nodes and tb_Content rows are not touched by this
  ''' statement.
  ''' </summary>
  Public Shared SQL_DEL_NODES As Object = _
  "DELETE FROM tb_SiteMapNode " _
  & "WHERE nodeId = @nodeId "

  ''' <summary>
  ''' Closes the gap left in a parent's ordering. If the node at orderNumber 3 is removed, siblings
  ''' at 4 and 5 move to 3 and 4, while lower numbers stay.
  ''' </summary>
  Public Shared SQL_MINUS_ORDER_BY_PARENTID_N_MIN_ORDERNO As Object = _
  "UPDATE tb_SiteMapNode SET orderNumber = orderNumber - 1 WHERE parentID = @parentID AND orderNumber > @orderNumber"


End Class
#End Region
End Namespace
