Imports System.Reflection
Imports Xunit

'DataManagerTest swaps ModPub's config file path, so the tests run one at a time
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class DataAccessTest
    <Fact>
    Public Sub ServerTimeComesFromTheDatabase()
        ' An empty connection name selects the default connection, whose data source is 127.0.0.1.
        Dim objData As DataAccess = DataAccess.NewInstance("")
        Assert.NotNull(objData)
        Assert.Equal(Now.ToString("yyyy-MM-dd"), objData.GetServerTime("yyyy-MM-dd"))
    End Sub

    <Fact>
    Public Sub NewInstanceConnectsToTheNamedConnection()
        Assert.Equal("127.0.0.1", DataAccess.NewInstance("").DataSource)

        '第二个连接名 T002 与 HIS 相同，只是地址写作 localhost
        Dim cfg As New DataConnectionConfig
        cfg.DBType.ReadXml(DBTypeFile)
        cfg.DataConnection.ReadXml(DataConnectionFile)
        ' The added row copies the first row's DB type and user ID and differs only in name and
        ' address.
        cfg.DataConnection.AddDataConnectionRow("T002", cfg.DBType(0), "Client", "localhost", cfg.DataConnection(0).UserID, "0", "", "")
        Dim tmpFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "t002_DataConnection.xml")
        cfg.DataConnection.WriteXml(tmpFile)
        ' ModPub keeps the file path in a private shared field; changing it points every later
        ' lookup at the temporary file until the Finally block restores it.
        Dim fileField As FieldInfo = GetType(DataAccess).Assembly.GetType("DB.Base.Data.Svc.ModPub").GetField("mDataConnectionFile", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim realFile As Object = fileField.GetValue(Nothing)
        fileField.SetValue(Nothing, tmpFile)
        Try
            Dim objData As DataAccess = DataAccess.NewInstance("T002")
            Assert.NotNull(objData)
            Assert.Equal("localhost", objData.DataSource)
            Assert.Equal(Now.ToString("yyyy-MM-dd"), objData.GetServerTime("yyyy-MM-dd"))
            Assert.Equal("127.0.0.1", DataAccess.NewInstance("").DataSource)
        Finally
            ' The path is restored before the file is deleted, so no lookup reads a missing file.
            fileField.SetValue(Nothing, realFile)
            IO.File.Delete(tmpFile)
        End Try
    End Sub

    <Fact>
    Public Sub SchemaNameIsReadWhenUserIDIsTheLastKey()
        Dim cfg As New DataConnectionConfig
        cfg.DBType.ReadXml(DBTypeFile)
        ' The placeholders are filled as {0} server, {1} user and {2} password; User ID is moved
        ' to the end to check that the Database value is still read as the schema name.
        cfg.DBType(0).ConnStrClient = "Server={0};Password={2};Database=his;User ID={1}"
        Dim tmpFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "t002_DBType.xml")
        cfg.DBType.WriteXml(tmpFile)
        ' Same swap as above, but on the DB type file.
        Dim fileField As FieldInfo = GetType(DataAccess).Assembly.GetType("DB.Base.Data.Svc.ModPub").GetField("mDBTypeFile", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim realFile As Object = fileField.GetValue(Nothing)
        fileField.SetValue(Nothing, tmpFile)
        Try
            Dim objData As DataAccess = DataAccess.NewInstance("")
            ' ErrDes is passed as the failure message, so a failed init shows the reason.
            Assert.True(objData.InitConnection(""), objData.ErrDes)
            Assert.Equal("his", objData.SchemaName)
        Finally
            fileField.SetValue(Nothing, realFile)
            IO.File.Delete(tmpFile)
        End Try
    End Sub

    <Fact>
    Public Sub TransactionRollsBackAndCommits()
        Dim objData As DataAccess = DataAccess.NewInstance("")
        Const countSql As String = "select count(*) from dbentry where UserID = 't002_tx'"
        Try
            ' The transaction is named, and the same name must be given to roll back or commit it.
            objData.BeginTransaction("t")
            Assert.True(objData.ExecSql("insert into dbentry (UserID, Password) values ('t002_tx', '')"))
            ' The count uses the same object, so it sees the uncommitted insert.
            Assert.Equal(1L, objData.GetScalar(countSql))
            objData.RollBackTransaction("t")
            Assert.Equal(0L, objData.GetScalar(countSql))

            objData.BeginTransaction("t")
            Assert.True(objData.ExecSql("insert into dbentry (UserID, Password) values ('t002_tx', '')"))
            ' After the commit the row stays, which is why the Finally block deletes it.
            objData.CommitTransaction("t")
            Assert.Equal(1L, objData.GetScalar(countSql))
        Finally
            '同一对象在事务之后仍可执行语句
            Assert.True(objData.ExecSql("delete from dbentry where UserID = 't002_tx'"))
        End Try
    End Sub
End Class
