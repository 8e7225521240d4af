Imports Xunit

Public Class DataAccessTest
    <Fact>
    Public Sub ServerTimeComesFromTheDatabase()
        Dim objData As DataAccess = DataAccess.NewInstance("")
        Assert.NotNull(objData)
        Assert.Equal(Now.ToString("yyyy-MM-dd"), objData.GetServerTime("yyyy-MM-dd"))
    End Sub
End Class
