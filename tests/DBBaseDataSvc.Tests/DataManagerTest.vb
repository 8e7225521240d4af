Imports System.Reflection
Imports Xunit

Public Class DataManagerTest
    <Fact>
    Public Sub SetPassStoresEncodedPasswordThatDataManagerReads()
        Dim cfg As New DataConnectionConfig
        cfg.DBType.ReadXml(DBTypeFile)
        cfg.DataConnection.ReadXml(DataConnectionFile)
        ' The test account t002_entry exists only in this in-memory config and in the dbentry rows
        ' that SetPass writes.
        cfg.DataConnection.AddDataConnectionRow("T002", cfg.DBType(0), "Client", cfg.DataConnection(0).DataSource, "t002_entry", "0", "", "")
        Dim objData As DataAccess = DataAccess.NewInstance("")
        Try
            ' Setting the password twice shows that the second call overwrites the first stored
            ' value rather than adding a row.
            Assert.True(objData.SetPass("T002", "old-secret", cfg), objData.ErrDes)
            Assert.True(objData.SetPass("T002", "new-secret", cfg), objData.ErrDes)
            Dim stored As String = objData.GetScalar("select Password from dbentry where UserID = 't002_entry'")
            ' The stored value equals what the shared crypt encoder produces for the new password,
            ' so DataManager can read it back with the same encoder.
            Assert.Equal(DB.Base.Crypt.CryptFactory.GetCrypt.Encode("new-secret"), stored)
            Assert.NotEqual("new-secret", stored)

            '数据库中没有 t002_entry 账号，连接失败，但口令已从 dbentry 读出解码
            Dim objManager As New DataManager
            objManager.DsDataConnectionConfig = cfg
            ' The login fails because the database has no such account, and ErrDes names the
            ' account.
            Assert.False(objManager.InitConnection("T002"))
            Assert.Contains("t002_entry", objManager.ErrDes)
            ' Even after the failure, the connection string already holds the decoded password
            ' taken from dbentry.
            Assert.Contains("Password=new-secret;", objManager.GetDBConnection().ConnectionString)
        Finally
            ' Removes the dbentry row whether or not the assertions passed.
            objData.ExecSql("delete from dbentry where UserID = 't002_entry'")
        End Try
    End Sub

    <Fact>
    Public Sub ConfigErrorsComeBackAsText()
        Dim objManager As New DataManager
        Assert.False(objManager.InitConnection("NOSUCH"))
        ' An unknown name comes back as a false result with text that names the connection, rather
        ' than as an exception.
        Assert.Equal("NOSUCH没有配置", objManager.ErrDes)

        Dim fileField As FieldInfo = GetType(DataManager).Assembly.GetType("DB.Base.Data.Svc.ModPub").GetField("mDataConnectionFile", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim realFile As Object = fileField.GetValue(Nothing)
        ' Pointing the path at a missing file shows that a missing config file gets its own
        ' message.
        fileField.SetValue(Nothing, "/nonexistent/DataConnection.xml")
        Try
            objManager = New DataManager
            Assert.False(objManager.InitConnection("HIS"))
            ' A new DataManager is used, so the file is looked up afresh rather than reusing what
            ' the earlier instance had read.
            Assert.Equal("配置文件不存在", objManager.ErrDes)
        Finally
            fileField.SetValue(Nothing, realFile)
        End Try
    End Sub
End Class
