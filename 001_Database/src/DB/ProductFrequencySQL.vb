Namespace DB
#Region " Class Comment "

Public Class ProductFrequencySQL

  Public Sub New()
  End Sub

  ''' <summary>
  ''' Binds its single argument by position through the ? placeholder; the _Im field below is the
  ''' same query with a named parameter.
  ''' </summary>
  Public Shared SQL_GET_ProductFrequency As Object = "SELECT * " _
       & "FROM tb_Product_Freq " _
       & "WHERE Product_Freq_ID = ? "

  ''' <summary>
  ''' Every row and column, unordered.
  ''' </summary>
  Public Shared SQL_GET_ProductFrequency_ALL As Object = "select * from tb_Product_Freq"

  Public Shared SQL_GET_ProductFrequency_Im As Object = "SELECT * " _
     & "FROM tb_Product_Freq " _
     & "WHERE Product_Freq_ID = @Product_Freq_ID "

End Class
#End Region
End Namespace
