Imports System.ServiceModel
Imports DB.Base.Data.Svc.Host
Imports Xunit

'宿主程序的启动代码 Program.OpenHost，地址取自 App.config 的 ServiceAddress
Public Class ServiceHostFixture
    Implements IDisposable

    ''' <summary>
    ''' Set on the opener thread and read by the constructor and Dispose.
    ''' </summary>
    Public ServiceHost As ServiceHost
    ''' <summary>
    ''' A channel to the running host, shared by every test in the class.
    ''' </summary>
    Public Client As IDataAccessService

    Public Sub New()
        'Mono 打开 ServiceHost 时在当前线程留下环境事务，故在单独线程上打开，不影响测试线程的数据库连接
        Dim opener As New Threading.Thread(Sub() ServiceHost = Program.OpenHost())
        opener.Start()
        ' Join waits for the opener thread, so ServiceHost is assigned before the channel is built
        ' from it.
        opener.Join()
        ' The client uses BasicHttpBinding at the host's first base address, so the host must
        ' serve a basic HTTP endpoint there.
        Client = New ChannelFactory(Of IDataAccessService)(New BasicHttpBinding, New EndpointAddress(ServiceHost.BaseAddresses(0))).CreateChannel()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ServiceHost.Close()
    End Sub
End Class

''' <summary>
''' As a class fixture, one host serves all tests in this class and is closed once they have all
''' run.
''' </summary>
Public Class DataAccessServiceTest
    Implements IClassFixture(Of ServiceHostFixture)

    Private ReadOnly Client As IDataAccessService

    Public Sub New(ByVal fixture As ServiceHostFixture)
        Client = fixture.Client
    End Sub

    <Fact>
    Public Sub InitConnection()
        Dim d As DataAccessInitData = Client.InitConnection()
        ' The enums travel as integers, so each one is cast before comparing.
        Assert.Equal(CInt(DataBaseType.MySql), d.DBType)
        Assert.Equal(CInt(DBAccessType.Client), d.DataAccessType)
        Assert.Equal("his", d.SchemaName)
    End Sub

    <Fact>
    Public Sub GetScalar()
        ' count(*) comes back boxed as a Long, hence 1L.
        Assert.Equal(1L, Client.GetScalar("select count(*) from dbentry where UserID = 'his'"))
    End Sub

    <Fact>
    Public Sub GetRs()
        Dim rs As New DataResultSet
        Client.GetRs("select UserID from dbentry where UserID = 'his'", rs)
        Assert.Equal(1, rs.RowCount)
        Assert.Equal("his", rs(0, "UserID"))
    End Sub

    <Fact>
    Public Sub GetServerTime()
        ' Only the date part is compared, so the service and the test clock need only agree to the
        ' day.
        Assert.Equal(Now.ToString("yyyy-MM-dd"), Client.GetServerTime("yyyy-MM-dd"))
    End Sub

    <Fact>
    Public Sub ExecSql()
        Client.ExecSql("insert into dbentry (UserID, Password) values ('t002_svc', '')")
        Assert.Equal(1L, Client.GetScalar("select count(*) from dbentry where UserID = 't002_svc'"))
        Client.ExecSql("delete from dbentry where UserID = 't002_svc'")
        Assert.Equal(0L, Client.GetScalar("select count(*) from dbentry where UserID = 't002_svc'"))
    End Sub

    <Fact>
    Public Sub ExecSqlListIsOneTransaction()
        Const countSql As String = "select count(*) from dbentry where UserID like 't002_list%'"
        Try
            '第二条主键重复，第一条随之回滚
            Dim fault As FaultException = Assert.ThrowsAny(Of FaultException)(Sub() Client.ExecSqlList(New List(Of String) From {
                "insert into dbentry (UserID, Password) values ('t002_list1', '')",
                "insert into dbentry (UserID, Password) values ('his', '')"}))
            ' The database's duplicate-key text reaches the client inside the fault, and the count
            ' of 0 shows that the first insert was also undone.
            Assert.Contains("Duplicate", fault.Message)
            Assert.Equal(0L, Client.GetScalar(countSql))

            Client.ExecSqlList(New List(Of String) From {
                "insert into dbentry (UserID, Password) values ('t002_list1', '')",
                "insert into dbentry (UserID, Password) values ('t002_list2', '')"})
            Assert.Equal(2L, Client.GetScalar(countSql))
        Finally
            ' Runs whether or not an assertion failed, so rows from a partly applied list are
            ' removed.
            Client.ExecSql("delete from dbentry where UserID like 't002_list%'")
        End Try
    End Sub
End Class
