Namespace DB
#Region " Class Comment "

Public Class ProductTypeSQL

  Public Sub New()
  End Sub

  Public Shared SQL_GET_ProductType As Object = "SELECT * " _
       & "FROM tb_Product_Type " _
       & "WHERE Product_Type_ID = ? "

  ''' <summary>
  ''' Every product type row, with all columns, unordered.
  ''' </summary>
  Public Shared SQL_GET_ProductType_ALL As Object = "select * from tb_Product_Type"

  Public Shared SQL_GET_ProductType_Im As Object = "SELECT * " _
     & "FROM tb_Product_Type " _
     & "WHERE Product_Type_ID = @Product_Type_ID "

End Class
#End Region
End Namespace
