Imports Xunit

Public Class DataResultSetTest
    ''' <summary>
    ''' A DBOperBase subclass whose property names match the column names that FillObject fills.
    ''' </summary>
    Public Class Sample
        Inherits DBOperBase
        Public Property Name As String
        Public Property Flag As Boolean
        Public Property Made As Date
    End Class

    ''' <summary>
    ''' Builds one row with Name "a" and the given Flag and Made values, wrapped in a DataSet
    ''' because that is what GetInstanceFromDataSet loads from.
    ''' </summary>
    Private Shared Function OneRow(ByVal flag As Object, ByVal made As Object) As DataResultSet
        Dim table As New DataTable
        table.Columns.Add("Name", GetType(String))
        table.Columns.Add("Flag", GetType(Boolean))
        table.Columns.Add("Made", GetType(Date))
        table.Rows.Add("a", flag, made)
        Dim ds As New DataSet
        ds.Tables.Add(table)
        Dim rs As New DataResultSet
        rs.GetInstanceFromDataSet(ds)
        Return rs
    End Function

    <Fact>
    Public Sub DatabaseNullsFillTheTypesDefault()
        Dim obj As New Sample
        Dim rs As DataResultSet = OneRow(DBNull.Value, DBNull.Value)
        ' DBNull in a typed column gives the property type's default: False for Boolean and
        ' Date.MinValue for Date.
        Assert.True(rs.FillObject(obj), rs.ErrDes)
        Assert.Equal("a", obj.Name)
        Assert.False(obj.Flag)
        Assert.Equal(Date.MinValue, obj.Made)
    End Sub

    <Fact>
    Public Sub FilledObjectIsNotDirty()
        Dim obj As New Sample
        obj.IsDirty = True
        Assert.True(OneRow(True, #1/2/2020#).FillObject(obj))
        Assert.True(obj.Flag)
        ' FillObject clears IsDirty and IsNew, so a loaded object is treated as an existing,
        ' unchanged record.
        Assert.False(obj.IsDirty)
        Assert.False(obj.IsNew)
    End Sub
End Class
