' Holds the SQL that lists, adds and removes the table links of a product code in
' tb_ProductSTable; the listing numbers its rows from 1 as RowID.
Namespace DB
Public Class ProductSTableSQL

  Public Sub New()
  End Sub

  '出现查询所有的产品图表
  Public Shared SQL_GET_PRODCUTTABLE_ALL_BY_PRODUCTCODE As Object = "select row_number() over(order by Product_Code )  as RowID,  Product_Code,Table_ID,ID AS Chart_Table_ID from tb_ProductSTable where Product_Code=@Product_Code"

  ''' <summary>
  ''' The ID column is supplied by the caller rather than returned from an identity.
  ''' </summary>
  Public Shared SQL_GET_PRODCUTTABLE_INSERT As Object = "INSERT INTO tb_ProductSTable(Product_Code,Table_ID,ID) " _
                      & "VALUES(@Product_Code,@Table_ID,@ID) "
  Public Shared SQL_GET_PRODCUTTABLE_DEL_BY_PRODUCTCODE As Object = "DELETE FROM tb_ProductSTable WHERE Product_Code=@Product_Code"

End Class
End Namespace
