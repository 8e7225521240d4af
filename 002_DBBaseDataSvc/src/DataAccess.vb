Imports DB.Base.Log
Imports System.Transactions
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports DB.Base.Config

''' <summary>
''' 数据库对象封住类
''' </summary>
Public Class DataAccess
    ''' <summary>
    ''' Commands either run through DB_Command or through short-lived commands created from this
    ''' connection, and methods open and close it around each call unless a transaction id is held.
    ''' </summary>
    Public DB_Connection As Common.DbConnection  '连接对象
    Public DB_Command As Common.DbCommand       '命令对象
   
    ''' <summary>
    ''' Shared by all instances. It holds a copy of the manager for the appSettings ConnectionName,
    ''' filled by the first successful NewInstance on that name and cloned into later instances so
    ''' they skip TestConnection.
    ''' </summary>
    Private Shared gDataManager As DataManager '数据管理类(appSettings 中 ConnectionName 的连接)
    ''' <summary>
    ''' The per-instance manager is replaced by every TestConnection or SetPass call, and it
    ''' supplies the connection, DBType, access type, data adapters and command builders.
    ''' </summary>
    Private objDataManager As DataManager    '数据连接管理
    Private tranScope As TransactionScope    '事务作用域支持
    ''' <summary>
    ''' Set by BeginTransaction and attached to DB_Command, and to the temporary commands in
    ''' GetScalar and GetRs, while TransactionID is non-empty.
    ''' </summary>
    Private objDbTransaction As Common.DbTransaction

    Private mDataSource As String = "" '数据库连接地址
    Private mSchemaName As String = "" '数据库数据库名
    Private mErrDes As String    '错误信息描述
    Private mDBType As DataBaseType '数据库类型
    Private mDataAccessType As DBAccessType '传统数据库访问还是新AF Config访问模式
    Private mRowAffected As Integer     '影响行数
    ''' <summary>
    ''' Non-empty only between BeginTransaction and a matching Commit or RollBack.
    ''' InTransactionScope tests its length, and that flag decides whether each method leaves the
    ''' connection open.
    ''' </summary>
    Private mTransactionID As String = "" '事务ID 标识

#Region "属性设置"

    ''' <summary>
    ''' 获取数据库地址
    ''' </summary>
    Public ReadOnly Property DataSource() As String
        Get
            Return mDataSource
        End Get
    End Property

    ''' <summary>
    ''' 获取数据库数据库名
    ''' </summary>
    Public ReadOnly Property SchemaName() As String
        Get
            Return mSchemaName
        End Get
    End Property

    ''' <summary>
    ''' 错误信息描述
    ''' </summary>
    Public Property ErrDes() As String
        Get
            Return mErrDes
        End Get
        Set(ByVal value As String)
            mErrDes = value
            ' Going through this setter also passes the text to ModPub.SetErr, whereas assigning
            ' mErrDes directly, as ExecSql and GetScalar do when clearing it, skips that call.
            ModPub.SetErr(mErrDes)
        End Set
    End Property

    ''' <summary>
    ''' 获取数据库类型
    ''' </summary>
    Public ReadOnly Property DBType() As DataBaseType
        Get
            Return mDBType
        End Get
    End Property

    ''' <summary>
    ''' 获取数据库访问实现类型(传统数据库连接)
    ''' </summary>
    Public ReadOnly Property DataAccessType() As DBAccessType
        Get
            Return mDataAccessType
        End Get
    End Property

    ''' <summary>
    ''' 获取影响行数
    ''' </summary>
    Public ReadOnly Property RowAffected() As Integer
        Get
            Return mRowAffected
        End Get
    End Property

    Public ReadOnly Property TransactionID() As String
        Get
            Return mTransactionID
        End Get
    End Property

    ''' <summary>
    ''' 获取事务对象
    ''' </summary>
    Public ReadOnly Property TransactionObj() As Common.DbTransaction
        Get
            Return objDbTransaction
        End Get
    End Property
#End Region

#Region "私有属性设置"
    ''' <summary>
    ''' Instances come only from NewInstance, which attaches a manager before any member needs one.
    ''' </summary>
    Private Sub New()

    End Sub

    ''' <summary>
    ''' Precondition: objData.objDataManager is already set, either by TestConnection or cloned from
    ''' gDataManager. It builds the connection and a reusable command with c_ExecTimeout, copies the
    ''' type info, resets the transaction id, then reads the data source and schema name.
    ''' </summary>
    Private Shared Sub InitInstance(ByVal objData As DataAccess)
        objData.DB_Connection = objData.objDataManager.GetDBConnection()
        objData.DB_Command = objData.DB_Connection.CreateCommand()
        objData.DB_Command.CommandTimeout = c_ExecTimeout
        objData.mDBType = objData.objDataManager.DBType '数据库类型
        objData.mDataAccessType = objData.objDataManager.DBAccessType '获取数据库访问实现类型(传统数据库连接)
        objData.mTransactionID = ""
        objData.mDataSource = objData.DB_Connection.DataSource
        ' GetSchemaName chooses its key by DBType, so mDBType must be assigned before this line.
        objData.mSchemaName = objData.GetSchemaName(objData.DB_Connection.ConnectionString) '获取数据库名

        ' For Oracle, it opens the connection briefly to run ALTER SESSION so dates use yyyy-mm-dd
        ' hh24:mi:ss, then closes it again.
        If objData.mDBType = DataBaseType.Oracle Then  '设置日期格式
            Dim objTmpCommand As Common.DbCommand = objData.DB_Connection.CreateCommand()
            objTmpCommand.CommandType = CommandType.Text
            objTmpCommand.CommandText = "Alter session set NLS_DATE_FORMAT='yyyy-mm-dd hh24:mi:ss'"
            objData.DB_Connection.Open()
            objTmpCommand.ExecuteNonQuery()
            objData.DB_Connection.Close()
            objTmpCommand = Nothing
        End If
    End Sub
#End Region

#Region "初始化连接"

    ''' <summary>
    ''' 通过默认的ConnectionName参数值获取一个DataObj实例
    ''' </summary>
    Public Shared Function NewInstance(Optional ByVal ConnectionName As String = "") As DataAccess
        Dim objData As New DataAccess
        Dim TmpConnectionName As String
        ' An empty argument falls back to the appSettings ConnectionName.
        If ConnectionName.Length = 0 Then
            TmpConnectionName = KFAppConfig.AppSetting("ConnectionName")
        Else
            TmpConnectionName = ConnectionName
        End If

        Try
            ' Example: the first NewInstance("") tests, initialises and caches. A second
            ' NewInstance("") only clones gDataManager. NewInstance("Other") always tests and
            ' never caches, because only the default name populates gDataManager.
            If gDataManager Is Nothing OrElse TmpConnectionName <> KFAppConfig.AppSetting("ConnectionName") Then
                If objData.TestConnection(TmpConnectionName, Nothing) Then
                    InitInstance(objData)
                    If TmpConnectionName = KFAppConfig.AppSetting("ConnectionName") Then
                        gDataManager = New DataManager
                        ' The cache is a separate DataManager filled by CloneMe from this
                        ' instance's manager, not the same object.
                        gDataManager.CloneMe(objData.objDataManager)
                    End If
                Else
                    ' The caller receives Nothing and must check for it. The error text is
                    ' forwarded from gErr through SetErr.
                    SetErr(gErr.ErrDes)
                    Return Nothing
                End If
            Else
                objData.objDataManager = New DataManager
                objData.objDataManager.CloneMe(gDataManager)
                InitInstance(objData)
            End If
            Return objData
        Catch ex As Exception
            ' Exceptions are logged at high level and turned into a Nothing result rather than
            ' rethrown.
            SetErr(ex.Message)
            gLogger.Write(DB.Base.Log.LogType.Error, DB.Base.Log.LogLevel.Hight, objData.mErrDes, ex.StackTrace)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Re-initialises an existing instance. Unlike NewInstance, it always runs TestConnection,
    ''' never reads or updates gDataManager, and calls ClearPassword on the manager after taking the
    ''' connection.
    ''' </summary>
    Public Function InitConnection(Optional ByVal ConnectionName As String = "") As Boolean
        Try
            If ConnectionName.Length = 0 Then
                ConnectionName = KFAppConfig.AppSetting("ConnectionName")
            End If
            ' TestConnection replaces objDataManager, so the lines below use the freshly tested
            ' manager.
            If TestConnection(ConnectionName, Nothing) Then
                DB_Connection = objDataManager.GetDBConnection()
                DB_Command = DB_Connection.CreateCommand()
                DB_Command.CommandTimeout = c_ExecTimeout
                mDBType = objDataManager.DBType '数据库类型
                mDataAccessType = objDataManager.DBAccessType '获取数据库访问实现类型(传统数据库连接)
                mTransactionID = ""
                objDataManager.ClearPassword()
                mDataSource = DB_Connection.DataSource
                mSchemaName = GetSchemaName(DB_Connection.ConnectionString) '获取数据库名
                If mDBType = DataBaseType.Oracle Then '设置日期格式
                    Dim objTmpCommand As Common.DbCommand = DB_Connection.CreateCommand()
                    objTmpCommand.CommandType = CommandType.Text
                    objTmpCommand.CommandText = "Alter session set NLS_DATE_FORMAT='yyyy-mm-dd hh24:mi:ss'"
                    DB_Connection.Open()
                    objTmpCommand.ExecuteNonQuery()
                    DB_Connection.Close()
                    objTmpCommand = Nothing
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            ' Assigning through ErrDes also hands the message to ModPub.SetErr.
            ErrDes = ex.Message
            gLogger.Write(DB.Base.Log.LogType.Error, DB.Base.Log.LogLevel.Hight, mErrDes, ex.StackTrace)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' 测试连接，设置并获取数据库密码
    ''' </summary>
    ''' <param name="ConnectionName"></param>
    ''' <param name="DsDataConnectionConfig">数据库配置连接，可为空</param>
    Public Function TestConnection(ByVal ConnectionName As String, Optional ByVal DsDataConnectionConfig As DataConnectionConfig = Nothing) As Boolean
        ' Each call discards the previous manager, so InitInstance or connection setup should
        ' follow only a True result.
        objDataManager = New DataManager
        ' When Nothing is passed, the manager keeps its own configuration source.
        If Not DsDataConnectionConfig Is Nothing Then
            objDataManager.DsDataConnectionConfig = DsDataConnectionConfig
        End If
        If objDataManager.TestConnection(ConnectionName) Then
            Return True
        Else
            ErrDes = objDataManager.ErrDes
            Return False
        End If
    End Function

    ''' <summary>
    ''' 设置数据库密码，不用理会ConnectionName.Config文件密码如何！
    ''' </summary>
    ''' <param name="Password"></param>
    Public Function SetPass(ByVal ConnectionName As String, ByVal Password As String, ByVal DsDataConnectionConfig As DataConnectionConfig) As Boolean
        ' Same replacement rule as TestConnection. A missing config returns False without setting
        ' ErrDes.
        objDataManager = New DataManager
        If DsDataConnectionConfig Is Nothing Then
            Return False
        End If
        If Not DsDataConnectionConfig Is Nothing Then
            objDataManager.DsDataConnectionConfig = DsDataConnectionConfig
        End If
        If objDataManager.SetPassword(ConnectionName, Password) Then
            Return True
        Else
            ErrDes = objDataManager.ErrDes
            Return False
        End If
    End Function

#End Region

#Region "获取事务对象"

    ''' <summary>
    ''' While this is True, ExecSql, GetScalar and GetRs keep the connection open and attach
    ''' objDbTransaction.
    ''' </summary>
    Public ReadOnly Property InTransactionScope() As Boolean
        Get
            Return TransactionID.Length > 0
        End Get
    End Property

    ''' <summary>
    ''' 获取事务实例
    ''' </summary>
    Public Sub BeginTransaction(ByVal TransID As String)
        ' A second BeginTransaction while one is open is ignored, and only the stored id can end
        ' it. Example: Begin("A") then Begin("B") keeps "A"; Commit("B") does nothing; Commit("A")
        ' commits and closes.
        If TransactionID.Length = 0 Then
            mTransactionID = TransID
            DB_Connection.Open()
            objDbTransaction = DB_Connection.BeginTransaction()
            DB_Command.Transaction = objDbTransaction
        End If
    End Sub

    Public Sub CommitTransaction(ByVal TransID As String)
        ' A mismatched id leaves the transaction and the open connection untouched.
        If TransactionID.CompareTo(TransID) = 0 Then
            objDbTransaction.Commit()
            ' The transaction is detached from DB_Command and the id cleared, so later calls run
            ' in non-transaction mode.
            DB_Command.Transaction = Nothing
            mTransactionID = ""
            DB_Connection.Close()
        End If
    End Sub

    Public Sub RollBackTransaction(ByVal TransID As String)
        If TransactionID.CompareTo(TransID) = 0 Then
            Try
                ' Rollback exceptions are swallowed, and Finally still detaches, clears the id and
                ' closes the connection, so the instance always leaves transaction mode.
                objDbTransaction.Rollback()
            Catch ex As Exception

            Finally
                DB_Command.Transaction = Nothing
                mTransactionID = ""
                DB_Connection.Close()
            End Try
        End If
    End Sub

#End Region

#Region "执行操作"

    ''' <summary>
    ''' 执行SQL操作
    ''' </summary>
    ''' <param name="strSql"></param>
    Public Function ExecSql(ByVal strSql As String) As Boolean
        ' The counters are reset so that a failed call leaves RowAffected at 0.
        mRowAffected = 0
        mErrDes = ""
        Try
            ' Inside a transaction, the connection is already open from BeginTransaction and
            ' DB_Command carries the transaction.
            If InTransactionScope Then
                DB_Command.CommandType = CommandType.Text
                DB_Command.CommandText = strSql
                mRowAffected = DB_Command.ExecuteNonQuery() '影响行数
            Else
                DB_Connection.Open()
                DB_Command.CommandType = CommandType.Text
                DB_Command.CommandText = strSql
                mRowAffected = DB_Command.ExecuteNonQuery() '影响行数
                ' A count of zero or -1, which ADO.NET returns for statements that report no row
                ' count, is logged at low level, and the method still returns True.
                If mRowAffected <= 0 Then
                    gLogger.Write(DB.Base.Log.LogType.Error, DB.Base.Log.LogLevel.Low, strSql + "未操作记录", "")
                End If
                DB_Connection.Close()
            End If
        Catch ex As Exception
            ' The error text includes the SQL, and the failure is reported by returning False
            ' rather than throwing.
            ErrDes = ex.Message + Environment.NewLine + ":Sql=" + strSql
            gLogger.Write(DB.Base.Log.LogType.Error, DB.Base.Log.LogLevel.Hight, mErrDes, ex.StackTrace)
            Return False
        Finally
            ' Outside a transaction, the connection is closed on both the success and failure
            ' paths.
            If Not InTransactionScope Then
                DB_Connection.Close()
            End If
        End Try
        Return True
    End Function

    ''' <summary>
    ''' 执行无事务的语句,用于解决ORACLE分布式事务在特定情况无法提交的问题
    ''' </summary>
    ''' <param name="strSql"></param>
    Public Function ExecNoTransaction(ByVal strSql As String) As Boolean
        ' Suppress runs the statement outside any ambient System.Transactions transaction. A
        ' DbTransaction from BeginTransaction still applies, because ExecSql uses DB_Command.
        Using tranScope As New TransactionScope(TransactionScopeOption.Suppress)
            Dim ret As Boolean = ExecSql(strSql)
            If ret Then
                tranScope.Complete()
            End If
            Return ret
        End Using
    End Function

    ''' <summary>
    ''' 获取一个数值
    ''' </summary>
    ''' <param name="strSql"></param>
    Public Function GetScalar(ByVal strSql As String) As Object
        ' A temporary command is used so that DB_Command's text and type are not changed. The
        ' connection is opened only if it is currently closed.
        Dim objTmpCommand As Common.DbCommand = Nothing
        Dim Ret As Object
        mErrDes = ""
        Try
            objTmpCommand = DB_Connection.CreateCommand()
            If DB_Connection.State = ConnectionState.Closed Then
                DB_Connection.Open()
            End If
            If InTransactionScope Then
                objTmpCommand.Transaction = objDbTransaction
            End If
            objTmpCommand.CommandType = CommandType.Text '设置操作类型为文本
            objTmpCommand.CommandText = strSql '设置SQL语句

            Ret = objTmpCommand.ExecuteScalar()
            ' DBNull and errors both yield Nothing, so callers tell them apart through ErrDes,
            ' which was cleared at the start.
            If IsDBNull(Ret) Then
                Ret = Nothing
            End If
        Catch ex As Exception
            ErrDes = ex.Message + Environment.NewLine + ":Sql=" + strSql
            gLogger.Write(DB.Base.Log.LogType.Error, DB.Base.Log.LogLevel.Hight, mErrDes, ex.StackTrace)
            Return Nothing
        Finally
            If Not objTmpCommand Is Nothing Then
                objTmpCommand.Dispose()
            End If
            If Not InTransactionScope Then
                DB_Connection.Close()
            End If
        End Try
        Return Ret
    End Function

    ''' <summary>
    ''' 获取数据库系统时间
    ''' </summary>
    Public Function GetServerTime(Optional ByVal dateFormat As String = "") As String
        If dateFormat.Length = 0 Then
            ' An empty format falls back to c_LongDateFormat.
            dateFormat = c_LongDateFormat
        End If

        Dim strReturn As String
        Dim strSql As String
        ' SQL Server, Oracle and MySQL read the time through DBSqlSpecial's SQL and GetScalar,
        ' while any other type uses this process's local clock.
        Select Case DBType
            Case DataBaseType.SqlServer, DataBaseType.Oracle, DataBaseType.MySql
                Dim ObjSql As New DBSqlSpecial(DBType)
                strSql = ObjSql.SqlServerTime()
            Case Else
                strReturn = Now.ToString(dateFormat) '获取服务时间
                Return strReturn
        End Select
        Dim TmDate As DateTime '为兼容多种数据库类型
        ' CDate converts the scalar into a DateTime, which is then formatted with dateFormat.
        TmDate = CDate(GetScalar(strSql)) '获取服务时间
        strReturn = TmDate.ToString(dateFormat)
        Return strReturn
    End Function

#End Region

#Region "获取结果集"

    ''' <summary>
    ''' 第 i 个参数在 SQL 中的名字
    ''' </summary>
    Public Function ParamName(ByVal i As Integer) As String
        ' Example: ParamName(2) gives ":p2" on Oracle and "@p2" otherwise. GetRs binds values
        ' under these names by position.
        If DBType = DataBaseType.Oracle Then Return ":p" & i
        Return "@p" & i
    End Function

    ''' <summary>
    ''' 获取结果集
    ''' </summary>
    ''' <param name="strSql"></param>
    ''' <param name="DataRs"></param>
    ''' <param name="values">参数值, 依次对应 ParamName(0), ParamName(1)...</param>
    Public Function GetRs(ByVal strSql As String, ByVal DataRs As DataResultSet, ByVal ParamArray values() As Object) As Boolean
        Dim ret As Boolean = False
        ErrDes = ""
        Dim myDataAdapter As Common.DbDataAdapter = Nothing
        Dim objTmpCommand As Common.DbCommand = Nothing
        Try
            objTmpCommand = DB_Connection.CreateCommand()
            objTmpCommand.CommandType = CommandType.Text
            ' Queries use c_SelTimeout rather than the c_ExecTimeout set on DB_Command.
            objTmpCommand.CommandTimeout = c_SelTimeout
            objTmpCommand.CommandText = strSql
            ' Each values(i) is bound as ParamName(i), and Nothing becomes DBNull.Value so it
            ' reaches SQL as NULL. With no values, the loop is skipped.
            For i As Integer = 0 To values.Length - 1
                Dim p As Common.DbParameter = objTmpCommand.CreateParameter()
                p.ParameterName = ParamName(i)
                p.Value = If(values(i), DBNull.Value)
                objTmpCommand.Parameters.Add(p)
            Next
            ' The manager builds the adapter around the temporary command before the connection is
            ' opened or the transaction attached.
            myDataAdapter = objDataManager.GetDBDataAdapter(objTmpCommand) '打开新的dataadapter

            '事务
            If DB_Connection.State = ConnectionState.Closed Then
                DB_Connection.Open()
            End If
            If InTransactionScope Then
                objTmpCommand.Transaction = objDbTransaction
            End If
            Dim ds As New DataSet '声明一个dataset

            ' The result is filled into a new DataSet, from which DataRs builds itself. A False
            ' result copies DataRs's ErrDes.
            myDataAdapter.Fill(ds)
            ret = DataRs.GetInstanceFromDataSet(ds)
            If Not ret Then
                ErrDes = DataRs.ErrDes
            End If
        Catch ex As Exception
            ErrDes = ex.Message + Environment.NewLine + ":Sql=" + strSql
            gLogger.Write(DB.Base.Log.LogType.Error, DB.Base.Log.LogLevel.Hight, mErrDes, ex.StackTrace)
            ret = False
        Finally
            ' The adapter and command are always disposed, while the connection is closed only
            ' outside a transaction.
            If Not myDataAdapter Is Nothing Then
                myDataAdapter.Dispose()
            End If
            If Not objTmpCommand Is Nothing Then
                objTmpCommand.Dispose()
            End If
            If Not InTransactionScope Then
                DB_Connection.Close()
            End If
        End Try
        Return ret
    End Function

    ''' <summary>
    ''' 获取结果集2
    ''' </summary>
    ''' <param name="comm"></param>
    Public Function GetDBDataAdapter(ByVal comm As System.Data.Common.DbCommand) As System.Data.Common.DbDataAdapter

        ' Nothing means the manager failed, and its ErrDes is copied here.
        Dim ret As Common.DbDataAdapter = objDataManager.GetDBDataAdapter(comm)
        If ret Is Nothing Then
            ErrDes = objDataManager.ErrDes
        End If
        Return ret
    End Function

    Public Function GetDbCommandBuilder(ByVal da As System.Data.Common.DbDataAdapter) As System.Data.Common.DbCommandBuilder

        Dim ret As Common.DbCommandBuilder = objDataManager.GetDbCommandBuilder(da)
        If ret Is Nothing Then
            ErrDes = objDataManager.ErrDes
        End If
        Return ret
    End Function

#End Region

#Region "获取DbName"
    ''' <summary>
    ''' 获取数据库名
    ''' </summary>
    ''' <param name="connectstring"></param>
    Private Function GetSchemaName(ByVal connectstring As String) As String
        ' Example: "Data Source=x;Initial Catalog=Sales" matches "Initial Catalog=Sales"
        ' case-insensitively with \s for the space, and splitting on '=' gives "Sales".
        Dim ret As String
        Dim keyName As String = ""
        Try

            Select Case DBType
                Case DataBaseType.SqlServer
                    keyName = "initial catalog="
                Case DataBaseType.Oracle, DataBaseType.MySql
                    keyName = "User ID="
                Case Else
                    Return ""
            End Select

            Dim pa As String = keyName.Replace(" ", "\s")
            Dim rx As New System.Text.RegularExpressions.Regex(pa + "[^;]*", System.Text.RegularExpressions.RegexOptions.ExplicitCapture Or System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            Dim result As String = rx.Match(connectstring).Value
            Dim keyValue As String() = result.Split("="c)
            ' With no match the split has one element, so index 1 throws and the Catch returns "".
            ret = keyValue(1)
        Catch ex As Exception
            ret = ""
        End Try

        Return ret
    End Function
#End Region
End Class
