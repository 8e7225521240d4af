' Holds manager queries that each filter on status; queries with a second condition take that
' value first and status last.
Namespace DB
#Region " Class Comment "

Public Class ManagerSQL

  Public Sub New()
  End Sub

  Public Shared SQL_GET_MANAGER As Object = "SELECT * " _
       & "FROM tb_Manager " _
       & "WHERE ID = ? " _
       & "AND status = ? "

  Public Shared SQL_GET_MANAGER_BY_CODE As Object = "SELECT * " _
       & "FROM tb_Manager " _
       & "WHERE managerCode = ? " _
       & "AND status = ? "

  Public Shared SQL_GET_MANAGER_ALL As Object = "SELECT * " _
       & "FROM tb_Manager " _
       & "WHERE status = ? " _
       & "ORDER BY ID "


  ''' <summary>
  ''' Lists the direct children of one parentID, ordered by ID.
  ''' </summary>
  Public Shared SQL_GET_MANAGER_SUB_ALL As Object = "SELECT * " _
     & "FROM tb_Manager " _
     & "WHERE parentID = ? " _
     & "AND status = ? " _
     & "ORDER BY ID "

End Class
#End Region
End Namespace
