' Holds one query that returns current content texts whose pageName contains the passed text
' anywhere.
Namespace DB
#Region " Class Comment "

Public Class SearchPageNameSQL

  Public Shared GET_CONTENTID As Object = _
    "select * from tb_ContentTextCurrent where pageName like '%' + ? + '%' "


End Class
#End Region
End Namespace
