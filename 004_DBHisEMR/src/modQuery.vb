Imports DB.Base.Data.Svc

''' <summary>
''' Queries whose values go in as parameters @p0, @p1 ... in the order given.
''' </summary>
Friend Module modQuery
    ''' <summary>
    ''' Fills an entity, which must match exactly one row, or a list, which takes every row.
    ''' </summary>
    Friend Function QueryInto(ByVal target As DBOperBase, ByVal strSql As String, ByVal ParamArray values() As Object) As Boolean
        Dim aRS As New DataResultSet
        If Not target.DataObj.GetRs(strSql, aRS, values) Then Return False
        If TypeOf target Is DBOperListBase Then
            CType(target, DBOperListBase).Items.Clear()
        ElseIf aRS.RowCount <> 1 Then
            Return False
        End If
        If Not aRS.FillObject(target) Then
            target.ErrDes = aRS.ErrDes
            Return False
        End If
        Return True
    End Function
End Module
