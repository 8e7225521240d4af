' Resolves a named connection from two XML configuration files and hands out provider-specific
' ADO.NET connections, commands, adapters and command builders for it. A caller first runs
' InitConnection, TestConnection or SetPassword. Each of these loads the configuration into
' DsDataConnectionConfig if needed, then ReadConfigData copies the named row into the private
' fields. After that, the factory methods read only those fields. The access type chooses OLE DB
' or a native client, and for a client the database type chooses SQL Server, Oracle or MySQL. When
' the password access type is "0", the password is read from, or saved to, the entry table through
' a separate login.
Imports System.Data.Common
Imports System.Data.OleDb
Imports DB.Base.Crypt
Imports DB.Base.Config


Public Class DataManager
    Implements IDisposable

    ''' <summary>
    ''' Login used only for the entry-table connections in GetPasswordFromSys and SavePasswordToSys,
    ''' in place of the configured UserID.
    ''' </summary>
    Private Const c_PasswordAccessUserID As String = "entryadmin"
    Private Const c_PasswordAccessPwd As String = "<PASSWORD>"

    ''' <summary>
    ''' Holds one encoded password per UserID; GetPasswordFromSys reads it and SavePasswordToSys
    ''' writes it.
    ''' </summary>
    Private Const c_DBEntryTable As String = "dbentry"

    ''' <summary>
    ''' LoadConfigData only reads the files while this is Nothing, so assigning a filled instance
    ''' here skips reading the files.
    ''' </summary>
    Public DsDataConnectionConfig As DataConnectionConfig

    ''' <summary>
    ''' Raw ID from the connection row, also used as the key into the DBType table.
    ''' </summary>
    Private DBTypeID As Integer
    Private DataSource As String = ""
    Private UserID As String = ""
    ''' <summary>
    ''' "0" means the password comes from the entry table; any other value, including Nothing, means
    ''' it is taken from the connection row.
    ''' </summary>
    Private PasswordAccessType As String
    Private Password As String = ""
    ''' <summary>
    ''' Composite format template where {0} is the data source, {1} the user and {2} the password;
    ''' ReadConfigData picks it from the DBType row.
    ''' </summary>
    Private ConnStr As String = ""
    ''' <summary>
    ''' Last error text; failing methods set it and return False or Nothing, and ReadConfigData
    ''' clears it on entry.
    ''' </summary>
    Private mErrDes As String

    ''' <summary>
    ''' Kept as the configuration text and parsed again on every read of DBAccessType.
    ''' </summary>
    Private mDBAccessType As String

    ''' <summary>
    ''' Copies the resolved connection settings so the copy can build connections without loading
    ''' configuration; DsDataConnectionConfig and ErrDes are not copied, and a Nothing argument
    ''' changes nothing.
    ''' </summary>
    Public Sub CloneMe(ByVal objCopy As DataManager)
        If objCopy Is Nothing Then Return

        With objCopy
            Me.DBTypeID = .DBTypeID
            Me.DataSource = .DataSource
            Me.UserID = .UserID
            Me.PasswordAccessType = .PasswordAccessType
            Me.Password = .Password
            Me.ConnStr = .ConnStr
            Me.mDBAccessType = .mDBAccessType
        End With
    End Sub

    Public ReadOnly Property ErrDes() As String
        Get
            Return mErrDes
        End Get
    End Property

    Public ReadOnly Property DBType() As DataBaseType
        Get
            Try
                ' An ID with no named member converts without error to an unnamed value, which
                ' reaches Case Else in the factory methods.
                Return CType(DBTypeID, DataBaseType)
            Catch ex As Exception
                Return DataBaseType.SQLServer
            End Try
        End Get
    End Property

    Public ReadOnly Property DBAccessType() As DBAccessType
        Get
            Try
                ' Enum.Parse matches names case-sensitively and also accepts numeric text; Nothing
                ' or an unknown name throws and falls back to OLEDB.
                Return System.Enum.Parse(GetType(DBAccessType), mDBAccessType)
            Catch ex As Exception
                Return DBAccessType.OLEDB
            End Try
        End Get
    End Property

#Region " IDisposable Support "
    ''' <summary>
    ''' Only a flag; Dispose(Boolean) has nothing to release.
    ''' </summary>
    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Do not change or add Overridable to these methods.
    ' Put cleanup code in Dispose(ByVal disposing As Boolean) above.
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#End Region

    ''' <summary>
    ''' Returns False at the first failing step; True means a connection built from the resolved
    ''' settings was actually opened and then disposed.
    ''' </summary>
    Public Function TestConnection(ByVal connectionName As String) As Boolean
        If Not LoadConfigData() Then Return False
        If Not ReadConfigData(connectionName) Then Return False
        If Not Test() Then Return False

        Return True
    End Function

    ''' <summary>
    ''' Same result as TestConnection; success leaves the fields ready for GetDBConnection and the
    ''' other factory methods.
    ''' </summary>
    Public Function InitConnection(ByVal connectionName As String) As Boolean
        If False = TestConnection(connectionName) Then Return False

        Return True
    End Function

    ''' <summary>
    ''' ReadConfigData runs first to resolve ConnStr, DataSource and UserID for the entry
    ''' connection; for password access type "0" it also reads the current stored password, so a
    ''' failure there stops the save.
    ''' </summary>
    Public Function SetPassword(ByVal connectionName As String, _
                                ByVal Password As String) As Boolean
        If False = LoadConfigData() Then Return False
        If False = ReadConfigData(connectionName) Then Return False
        If False = SavePasswordToSys(Password) Then Return False

        Return True
    End Function

    ''' <summary>
    ''' Returns an unopened connection that the caller opens and disposes. Example: template "Data
    ''' Source={0};User ID={1};Password={2}" with DataSource "srv1", UserID "app" and Password "pw"
    ''' gives "Data Source=srv1;User ID=app;Password=pw"; a type with no provider returns Nothing
    ''' without setting ErrDes.
    ''' </summary>
    Public Function GetDBConnection() As DbConnection
        Dim retn As DbConnection
        Dim tmpConnStr As String = ""
        Try
            tmpConnStr = String.Format(ConnStr, DataSource, UserID, Password)
            retn = GetInitDBConnection()

            If Not retn Is Nothing Then retn.ConnectionString = tmpConnStr
        Catch ex As Exception
            mErrDes = ex.Message

            Return Nothing
        End Try

        Return retn
    End Function

    Public Function GetDBCommand() As DbCommand
        ' For a non-OLEDB access type whose database type is not SQL Server, Oracle or MySql, this
        ' returns Nothing and leaves ErrDes unchanged. The two methods below behave the same way.
        Try
            If Me.DBAccessType = DBAccessType.OLEDB Then
                Return New OleDb.OleDbCommand
            Else
                Select Case DBType
                    Case DataBaseType.SQLServer
                        Return New SqlClient.SqlCommand
                    Case DataBaseType.Oracle
                        Return New OracleClient.OracleCommand
                    Case DataBaseType.MySql
                        Return New MySqlConnector.MySqlCommand
                    Case Else

                End Select
            End If
        Catch ex As Exception
            mErrDes = ex.Message

            Return Nothing
        End Try
    End Function

    Public Function GetDBDataAdapter(ByVal comm As DbCommand) As DbDataAdapter
        Try
            If Me.DBAccessType = DBAccessType.OLEDB Then
                Return New OleDbDataAdapter(comm)
            Else
                Select Case DBType
                    Case DataBaseType.SQLServer
                        Return New SqlClient.SqlDataAdapter(comm)
                    Case DataBaseType.Oracle
                        Return New OracleClient.OracleDataAdapter(comm)
                    Case DataBaseType.MySql
                        Return New MySqlConnector.MySqlDataAdapter(comm)
                    Case Else

                End Select
            End If
        Catch ex As Exception
            mErrDes = ex.Message

            Return Nothing
        End Try
    End Function

    Public Function GetDbCommandBuilder(ByVal da As DbDataAdapter) As DbCommandBuilder
        Try
            If Me.DBAccessType = DBAccessType.OLEDB Then
                Return New OleDbCommandBuilder(da)
            Else
                Select Case DBType
                    Case DataBaseType.SQLServer
                        Return New SqlClient.SqlCommandBuilder(da)
                    Case DataBaseType.Oracle
                        Return New OracleClient.OracleCommandBuilder(da)
                    Case DataBaseType.MySql
                        Return New MySqlConnector.MySqlCommandBuilder(da)
                    Case Else

                End Select
            End If
        Catch ex As Exception
            mErrDes = ex.Message

            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Afterwards GetDBConnection formats an empty password until ReadConfigData runs again.
    ''' </summary>
    Public Sub ClearPassword()
        Password = ""
    End Sub

    ''' <summary>
    ''' Provider switch shared by GetDBConnection, GetPasswordFromSys and SavePasswordToSys; the
    ''' connection string is left for the caller to set.
    ''' </summary>
    Private Function GetInitDBConnection() As DbConnection
        Try
            If Me.DBAccessType = DBAccessType.OLEDB Then
                Return New OleDb.OleDbConnection
            Else
                Select Case DBType
                    Case DataBaseType.SQLServer
                        Return New SqlClient.SqlConnection
                    Case DataBaseType.Oracle
                        Return New OracleClient.OracleConnection
                    Case DataBaseType.MySql
                        Return New MySqlConnector.MySqlConnection
                    Case Else

                End Select
            End If
        Catch ex As Exception
            mErrDes = ex.Message

            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Files are read only while DsDataConnectionConfig is Nothing, so later calls for other
    ''' connection names reuse the loaded data.
    ''' </summary>
    Private Function LoadConfigData() As Boolean
        If DsDataConnectionConfig Is Nothing Then
            If False = CheckFileExistence() Then
                mErrDes = "配置文件不存在"

                Return False
            End If

            If False = LoadDataSet() Then Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Both files must exist; And evaluates both checks.
    ''' </summary>
    Private Function CheckFileExistence() As Boolean
        If My.Computer.FileSystem.FileExists(DataConnectionFile) And _
                        My.Computer.FileSystem.FileExists(DBTypeFile) Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function LoadDataSet() As Boolean
        Try
            DsDataConnectionConfig = New DataConnectionConfig
            DsDataConnectionConfig.DBType.ReadXml(DBTypeFile)
            DsDataConnectionConfig.DataConnection.ReadXml(DataConnectionFile)
        Catch ex As Exception
            mErrDes = ex.Message

            Return False
        End Try

        Return True
    End Function

    Private Function ReadConfigData(ByVal connectionName As String) As Boolean
        Try
            mErrDes = ""
            ' When several rows share the name, only the first is used.
            Dim connRows() As DataConnectionConfig.DataConnectionRow = _
                    DsDataConnectionConfig.DataConnection.Select("ConnectionName='" & connectionName & "'")

            If connRows.Length = 0 Then
                mErrDes = connectionName & "没有配置"

                Return False
            End If

            DBTypeID = connRows(0).DBTypeID

            mDBAccessType = connRows(0).DBAccessType
            DataSource = connRows(0).DataSource
            UserID = connRows(0).UserID
            PasswordAccessType = connRows(0).PasswordAccessType
            ' Concatenating with "" turns a Nothing password into an empty string.
            If PasswordAccessType <> "0" Then Password = connRows(0).Password & ""

            '//Read DBType Info
            Dim DbTypeRows() As DataConnectionConfig.DBTypeRow = _
                    DsDataConnectionConfig.DBType.Select("DBTypeID=" & DBTypeID)

            If DbTypeRows.Length = 0 Then
                mErrDes = "数据库类型文件没有配置" & DBTypeID

                Return False
            End If

            ' Only Client selects the client template; every other access type, including an
            ' unparsable one, uses the OLEDB template.
            Select Case Me.DBAccessType
                Case DBAccessType.OLEDB
                    ConnStr = DbTypeRows(0).ConnStrOLEDB
                Case DBAccessType.Client
                    ConnStr = DbTypeRows(0).ConnStrClient
                Case Else
                    ConnStr = DbTypeRows(0).ConnStrOLEDB
            End Select

            ' Must follow the ConnStr choice because GetPasswordFromSys formats that template with
            ' the entry login; its errors are rethrown and caught below.
            If PasswordAccessType = "0" Then
                Password = GetPasswordFromSys()
            End If
        Catch ex As Exception
            mErrDes = ex.Message

            Return False
        End Try

        Return True
    End Function

    Private Function AddCommandParameter(ByVal comm As DbCommand, ByVal name As String, ByVal value As String) As String
        Dim param As DbParameter = comm.CreateParameter()
        Dim marker As String

        If Me.DBAccessType = DBAccessType.OLEDB Then
            marker = "?"
            param.ParameterName = name
        ElseIf DBType = DataBaseType.Oracle Then
            marker = ":" & name
            param.ParameterName = name
        Else
            marker = "@" & name
            param.ParameterName = marker
        End If

        param.DbType = System.Data.DbType.String
        If value Is Nothing Then
            param.Value = ""
        Else
            param.Value = value
        End If
        comm.Parameters.Add(param)

        Return marker
    End Function

    ''' <summary>
    ''' Opens a separate connection as the entry login, reads the encoded password stored for UserID
    ''' and returns it decoded; when no row is found, an empty string is decoded. Errors are
    ''' rethrown to ReadConfigData.
    ''' </summary>
    Private Function GetPasswordFromSys() As String
        Dim retn As String = ""
        Dim comm As DbCommand
        Dim Connection As DbConnection

        Dim entryConnStr As String = ""

        Try
            Connection = GetInitDBConnection()
            entryConnStr = String.Format(ConnStr, DataSource, c_PasswordAccessUserID, c_PasswordAccessPwd)
            ' Keeps this entry-login connection out of the pool, so closing it releases the
            ' physical connection.
            entryConnStr += ";pooling=false "
            Connection.ConnectionString = entryConnStr
            Connection.Open()

            ' GetDBCommand uses the same provider switch as the connection opened above.
            comm = GetDBCommand()
            comm.Connection = Connection
            comm.CommandType = CommandType.Text
            comm.CommandText = "Select Password From " & c_DBEntryTable & " where UserID = " & AddCommandParameter(comm, "pUserID", UserID)
            retn = comm.ExecuteScalar

            If retn Is Nothing Then retn = ""
            Dim objCrypt As CryptBase
            objCrypt = Crypt.CryptFactory.GetCrypt
            retn = objCrypt.Decode(retn)

            Connection.Close()
        Catch ex As Exception
            Throw
        Finally
            If Not comm Is Nothing Then comm.Dispose()
            If Not Connection Is Nothing Then
                Connection.Dispose()
                Connection = Nothing
            End If
        End Try

        Return retn
    End Function

    ''' <summary>
    ''' Opens and disposes a throwaway connection; a Nothing connection (no provider for the type)
    ''' fails without setting ErrDes.
    ''' </summary>
    Private Function Test() As Boolean
        Dim ConnTest As DbConnection

        Try
            ConnTest = GetDBConnection()

            If ConnTest Is Nothing Then Return False

            ConnTest.Open()
        Catch ex As Exception
            mErrDes = ex.Message

            Return False
        Finally
            If Not ConnTest Is Nothing Then ConnTest.Dispose()
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Connects as the entry login and tries to insert a row for UserID; any insert error leads to
    ''' updating that row instead.
    ''' </summary>
    Private Function SavePasswordToSys(ByVal Password As String) As Boolean
        Dim Connection As DbConnection = Nothing

        Dim strComm As String
        Dim objCrypt As CryptBase
        Dim comm As DbCommand

        Try
            Connection = GetInitDBConnection()
            If Connection Is Nothing Then Return False

            objCrypt = Crypt.CryptFactory.GetCrypt
            ' The argument is reassigned, so both the Insert and the Update store the encoded
            ' form.
            Password = objCrypt.Encode(Password)

            Connection.ConnectionString = String.Format(ConnStr, DataSource, c_PasswordAccessUserID, c_PasswordAccessPwd)
            Connection.Open()
            comm = Connection.CreateCommand
            strComm = "Insert Into " & c_DBEntryTable & "(UserID,Password) values (" & AddCommandParameter(comm, "pUserID", UserID) & "," & AddCommandParameter(comm, "pPassword", Password) & ")"

            comm.CommandType = CommandType.Text
            comm.CommandText = strComm

            Try
                comm.ExecuteNonQuery()
            Catch ex As Exception
                ' Cleared so the Update's parameters are added fresh in its own placeholder order.
                comm.Parameters.Clear()
                ' Password is added before UserID to match the placeholder order in the Update
                ' text, which OLE DB binds by position.
                strComm = "Update " & c_DBEntryTable & " Set Password=" & AddCommandParameter(comm, "pPassword", Password) & " Where UserID=" & AddCommandParameter(comm, "pUserID", UserID)
                comm.CommandText = strComm
                comm.ExecuteNonQuery()
            End Try
        Catch ex As Exception
            mErrDes = ex.Message

            Return False
        Finally
            If Not Connection Is Nothing Then Connection.Dispose()
        End Try

        Return True
    End Function

End Class
