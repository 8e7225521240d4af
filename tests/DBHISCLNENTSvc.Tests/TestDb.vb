Imports DB.Base.Data.Svc
Imports Xunit

'配置与计数表由各测试改动, 测试依次运行
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' 测试用的数据准备: 在 HIS 连接上执行语句
''' </summary>
Public Module TestDb
    ''' <summary>
    ''' Each call gets its own DataAccess from NewInstance("") on the configured connection; a
    ''' Nothing result fails the test here and not later as a null reference.
    ''' </summary>
    Public Function NewData() As DataAccess
        Dim da As DataAccess = DataAccess.NewInstance("")
        Assert.NotNull(da)
        Return da
    End Function

    ''' <summary>
    ''' Statements run in order on one DataAccess, and the first one that fails stops the test with
    ''' its ErrDes as the message.
    ''' </summary>
    Public Sub Exec(ByVal ParamArray sqls() As String)
        Dim da As DataAccess = NewData()
        For Each sql As String In sqls
            Assert.True(da.ExecSql(sql), da.ErrDes)
        Next
    End Sub

    ''' <summary>
    ''' Returns the first value as GetScalar gives it; callers convert it themselves, for example
    ''' with CStr.
    ''' </summary>
    Public Function Scalar(ByVal sql As String) As Object
        Return NewData().GetScalar(sql)
    End Function

    ''' <summary>
    ''' 系统配置项, 值为 Nothing 时删除
    ''' </summary>
    Public Sub SetSysConfig(ByVal cfgID As String, ByVal cfgValue As String)
        ' The delete comes first, so calling twice still leaves one row, and a Nothing value
        ' leaves none.
        Exec("DELETE FROM SYS_CONFIG WHERE CfgID='" & cfgID & "'")
        If cfgValue IsNot Nothing Then Exec("INSERT INTO SYS_CONFIG (CfgID, CfgValue) VALUES ('" & cfgID & "','" & cfgValue & "')")
    End Sub

    ''' <summary>
    ''' 前端(操作员与本地配置)
    ''' </summary>
    Public Sub SetClient(ByVal clientID As String, ByVal operID As String, ByVal ParamArray localConfigs() As String)
        Exec("DELETE FROM SYS_CLIENT WHERE ClientID='" & clientID & "'", "DELETE FROM SYS_CLIENT_CONFIG WHERE ClientID='" & clientID & "'")
        Exec("INSERT INTO SYS_CLIENT (ClientID, OperID) VALUES ('" & clientID & "','" & operID & "')")
        ' localConfigs is read in pairs of CfgID then CfgValue: ("A","1","B","2") inserts two
        ' rows, so the list needs an even count.
        For i As Integer = 0 To localConfigs.Length - 1 Step 2
            Exec("INSERT INTO SYS_CLIENT_CONFIG (ClientID, CfgID, CfgValue) VALUES ('" & clientID & "','" & localConfigs(i) & "','" & localConfigs(i + 1) & "')")
        Next
    End Sub
End Module
