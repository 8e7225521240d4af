Imports DB.Base.Data.Svc

''' <summary>
''' Queries whose values go in as parameters @p0, @p1 ... in the order given; extra values are unused.
''' </summary>
Friend Module modQuery
    Friend Function GetRs(ByVal DataObj As DataAccess, ByVal strSql As String, ByVal aRS As DataResultSet, ByVal ParamArray values() As Object) As Boolean
        Dim cmd As Common.DbCommand = DataObj.DB_Connection.CreateCommand()
        Dim da As Common.DbDataAdapter = Nothing
        Try
            cmd.CommandText = strSql
            If DataObj.InTransactionScope Then cmd.Transaction = DataObj.TransactionObj
            For i As Integer = 0 To values.Length - 1
                Dim p As Common.DbParameter = cmd.CreateParameter()
                p.ParameterName = "@p" & i
                p.Value = values(i)
                cmd.Parameters.Add(p)
            Next
            da = DataObj.GetDBDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds)
            Return aRS.GetInstanceFromDataSet(ds)
        Catch ex As Exception
            DataObj.ErrDes = ex.Message & Environment.NewLine & ":Sql=" & strSql
            Return False
        Finally
            If da IsNot Nothing Then da.Dispose()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Fills an entity, which must match exactly one row, or a list, which takes every row.
    ''' </summary>
    Friend Function QueryInto(ByVal obj As DBOperBase, ByVal strSql As String, ByVal ParamArray values() As Object) As Boolean
        Dim aRS As New DataResultSet
        If Not GetRs(obj.DataObj, strSql, aRS, values) Then Return False
        If TypeOf obj Is DBOperListBase Then
            CType(obj, DBOperListBase).Items.Clear()
        ElseIf aRS.RowCount <> 1 Then
            Return False
        End If
        If Not aRS.FillObject(obj) Then
            obj.ErrDes = aRS.ErrDes
            Return False
        End If
        Return True
    End Function
End Module
