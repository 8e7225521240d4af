' Wraps one OleDb connection and one current command so callers can run parameterized SQL against
' an Access data source. A caller connects first. It then builds a command with AddCmd, declares
' its parameters with AddParameter, fills them with AddValue, and runs it through one of the
' ExecCmd overloads before calling Close. The connection, command and adapter live in instance
' fields, so each step works on whatever the previous step set. The shared OleDbType fields let
' callers pass provider types through AddParameter's Object argument.
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Data.OleDb
Imports Setting

Namespace DB
Public Class AccessTool
    ' Fields of the class
    Private sConnection As String
    Private dbOleConnection As OleDbConnection
    Private dsAdapter As OleDbDataAdapter
    Private objCmd As OleDbCommand
    Private transDB As OleDbTransaction


    ' Value of the OleDbType  
    Public Shared vntBigInt As OleDbType = OleDbType.BigInt
    Public Shared vntBinary As OleDbType = OleDbType.Binary
    Public Shared vntBoolean As OleDbType = OleDbType.Boolean
    Public Shared vntBSTR As OleDbType = OleDbType.BSTR
    Public Shared vntChar As OleDbType = OleDbType.Char
    Public Shared vntCurrency As OleDbType = OleDbType.Currency
    Public Shared vntDate As OleDbType = OleDbType.Date
    Public Shared vntDBDate As OleDbType = OleDbType.DBDate
    Public Shared vntDBTime As OleDbType = OleDbType.DBTime
    Public Shared vntDBTimeStamp As OleDbType = OleDbType.DBTimeStamp
    Public Shared vntDecimal As OleDbType = OleDbType.Decimal
    Public Shared vntDouble As OleDbType = OleDbType.Double
    Public Shared vntEmpty As OleDbType = OleDbType.Empty
    Public Shared vntError As OleDbType = OleDbType.Error
    Public Shared vntFiletime As OleDbType = OleDbType.Filetime
    Public Shared vntGuid As OleDbType = OleDbType.Guid
    Public Shared vntInteger As OleDbType = OleDbType.Integer
    Public Shared vntIDispatch As OleDbType = OleDbType.IDispatch
    Public Shared vntIUnknown As OleDbType = OleDbType.IUnknown
    Public Shared vntLongVarBinary As OleDbType = OleDbType.LongVarBinary
    Public Shared vntLongVarChar As OleDbType = OleDbType.LongVarChar
    Public Shared vntLongVarWChar As OleDbType = OleDbType.LongVarWChar
    Public Shared vntNumeric As OleDbType = OleDbType.Numeric
    Public Shared vntPropVariant As OleDbType = OleDbType.PropVariant
    Public Shared vntSingle As OleDbType = OleDbType.Single
    Public Shared vntSmallInt As OleDbType = OleDbType.SmallInt
    Public Shared vntTinyInt As OleDbType = OleDbType.TinyInt
    Public Shared vntUnsignedBigInt As OleDbType = OleDbType.UnsignedBigInt
    Public Shared vntUnsignedInt As OleDbType = OleDbType.UnsignedInt
    Public Shared vntUnsignedSmallInt As OleDbType = OleDbType.UnsignedSmallInt
    Public Shared vntUnsignedTinyInt As OleDbType = OleDbType.UnsignedTinyInt
    Public Shared vntVarBinary As OleDbType = OleDbType.VarBinary
    Public Shared vntVarChar As OleDbType = OleDbType.VarChar
    Public Shared vntVariant As OleDbType = OleDbType.Variant
    Public Shared vntVarNumeric As OleDbType = OleDbType.VarNumeric
    Public Shared vntVarWChar As OleDbType = OleDbType.VarWChar
    Public Shared vntWChar As OleDbType = OleDbType.WChar


    Public Sub New()
        ' The default prefix comes from the shared site settings; only the one-argument Connect
        ' uses it.
        sConnection = Site.DB_CONNECTION_STRING_ACCESS
    End Sub

    ''' <summary>
    ''' Builds the full string by plain concatenation, prefix then data source, so the prefix must
    ''' end exactly where the data source value begins. Each call creates a new connection object in
    ''' the field.
    ''' </summary>
    Public Function Connect(ByVal sDataSourceTmp As String)
        dbOleConnection = New OleDbConnection
        dbOleConnection.ConnectionString = sConnection & sDataSourceTmp
        dbOleConnection.Open()
    End Function

    ''' <summary>
    ''' Same as the one-argument Connect, but with a caller-supplied prefix in place of the stored
    ''' one.
    ''' </summary>
    Public Function Connect(ByVal sConnectionTmp As String, ByVal sDataSourceTmp As String)
        dbOleConnection = New OleDbConnection

        dbOleConnection.ConnectionString = sConnectionTmp & sDataSourceTmp

        dbOleConnection.Open()

    End Function

    Public Function Close()
        ' Requires a prior Connect, since the field is Nothing until then.
        dbOleConnection.Close()
    End Function

    Public Function AddCmd(ByVal sSQLstr As String)
        ' The command is bound to the connection current at this moment, so Connect must come
        ' first. A new AddCmd replaces the previous command along with all its parameters.
        objCmd = New OleDbCommand(sSQLstr, dbOleConnection)

    End Function

    Public Function AddParameter(ByVal sParaName As String, ByVal sType As Object, ByVal nSize As Integer, ByVal sSrcCol As String)
        ' OLE DB binds parameters by position, so AddParameter calls must follow the order of the
        ' placeholders in the SQL text. sType is cast to OleDbType, which is why callers pass one
        ' of the shared fields above.
        objCmd.Parameters.Add(sParaName, CType(sType, OleDbType), nSize, sSrcCol)
    End Function

    Public Function AddValue(ByVal sParaName As String, ByVal varValue As Object)
        ' Finds the parameter by the name given to AddParameter, so a name not added first raises
        ' an error.
        objCmd.Parameters(sParaName).Value = varValue
    End Function

    Public Function ExecCmd()
        Try
            Dim DS As DataSet
            DS = New DataSet
            ' Runs the current command as a select and returns a fresh DataSet. Fill opens the
            ' connection itself if it is closed.
            dsAdapter = New OleDbDataAdapter
            dsAdapter.SelectCommand = objCmd
            dsAdapter.Fill(DS)
            Return DS
        Catch ex As Exception
            Throw ex
        Finally
        End Try
    End Function

    Public Function ExecCmd(ByVal nExecType As Integer)
        Try
            ' nExecType picks the call: 1 returns the affected row count, 2 an open data reader,
            ' and 3 the first column of the first row. Any other value runs nothing and returns
            ' Nothing.
            If nExecType = 1 Then
                ExecCmd = objCmd.ExecuteNonQuery()
            End If

            If nExecType = 2 Then
                ' The reader keeps the connection busy until the caller closes it.
                ExecCmd = objCmd.ExecuteReader()
            End If

            If nExecType = 3 Then
                ExecCmd = objCmd.ExecuteScalar()
            End If
        Catch ex As Exception
            Throw ex
        Finally
        End Try
    End Function


    Public Function GetConnection() As OleDbConnection
        ' Returns Nothing before the first Connect.
        Return dbOleConnection
    End Function


    Public Function DataSetReturn(ByVal CommandObject As OleDbCommand) As DataSet
        Dim DS As DataSet
        Try
            dsAdapter = New OleDbDataAdapter
            DS = New DataSet
            ' Overwrites whatever connection the passed command had, so it always runs on this
            ' instance's connection.
            CommandObject.Connection = dbOleConnection
            dsAdapter.SelectCommand = CommandObject
            dsAdapter.Fill(DS)
        Catch ex As Exception
            Throw ex
        Finally
        End Try
        Return DS
    End Function

End Class
End Namespace
