Imports Xunit

'DataManagerTest swaps ModPub's config file path, so the tests run one at a time
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class DataAccessTest
    <Fact>
    Public Sub ServerTimeComesFromTheDatabase()
        Dim objData As DataAccess = DataAccess.NewInstance("")
        Assert.NotNull(objData)
        Assert.Equal(Now.ToString("yyyy-MM-dd"), objData.GetServerTime("yyyy-MM-dd"))
    End Sub

    <Fact>
    Public Sub TransactionRollsBackAndCommits()
        Dim objData As DataAccess = DataAccess.NewInstance("")
        Const countSql As String = "select count(*) from dbentry where UserID = 't002_tx'"
        Try
            objData.BeginTransaction("t")
            Assert.True(objData.ExecSql("insert into dbentry (UserID, Password) values ('t002_tx', '')"))
            Assert.Equal(1L, objData.GetScalar(countSql))
            objData.RollBackTransaction("t")
            Assert.Equal(0L, objData.GetScalar(countSql))

            objData.BeginTransaction("t")
            Assert.True(objData.ExecSql("insert into dbentry (UserID, Password) values ('t002_tx', '')"))
            objData.CommitTransaction("t")
            Assert.Equal(1L, objData.GetScalar(countSql))
        Finally
            '同一对象在事务之后仍可执行语句
            Assert.True(objData.ExecSql("delete from dbentry where UserID = 't002_tx'"))
        End Try
    End Sub
End Class
