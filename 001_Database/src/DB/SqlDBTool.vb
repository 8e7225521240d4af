' Wraps one SqlConnection, one current SqlCommand and an optional transaction behind simple calls.
' A caller connects and may begin a transaction. It then builds a command with AddCmd or AddSPCmd,
' declares parameters with AddParameter, sets them with AddValue and enlists the command with
' SetCmdTransaction. It runs the command with ExecCmd, then commits or rolls back and closes. All
' calls share that state, so commands on one instance run one after another.
Imports System
Imports System.Data
Imports System.Data.SqlClient

Namespace DB
#Region " Class Comment "

Public Class SqlDBTool

#Region " Data member "


	Private sConnection As String

	Private dbSqlConnection As SqlConnection
	Private dsAdapter As SqlDataAdapter
	Private objCmd As SqlCommand
	''' <summary>
	''' Set by SetBeginTransaction. Each new command starts without it until SetCmdTransaction is
	''' called, and ADO.NET refuses to run a command that lacks it while the transaction is pending.
	''' </summary>
	Private transDB As SqlTransaction
	''' <summary>
	''' Aliases of SqlDbType values for the type argument of AddParameter.
	''' </summary>
	Public Const vntBigInt As SqlDbType = SqlDbType.BigInt
	Public Const vntBinary As SqlDbType = SqlDbType.Binary
	Public Const vntBit As SqlDbType = SqlDbType.Bit
	Public Const vntChar As SqlDbType = SqlDbType.Char
	Public Const vntDateTime As SqlDbType = SqlDbType.DateTime
	Public Const vntDecimal As SqlDbType = SqlDbType.Decimal
	Public Const vntFloat As SqlDbType = SqlDbType.Float
	Public Const vntImage As SqlDbType = SqlDbType.Image
	Public Const vntInt As SqlDbType = SqlDbType.Int
	Public Const vntMoney As SqlDbType = SqlDbType.Money
	Public Const vntNChar As SqlDbType = SqlDbType.NChar
	Public Const vntNText As SqlDbType = SqlDbType.NText
	Public Const vntNVarChar As SqlDbType = SqlDbType.NVarChar
	Public Const vntReal As SqlDbType = SqlDbType.Real
	Public Const vntSmallDateTime As SqlDbType = SqlDbType.SmallDateTime
	Public Const vntSmallInt As SqlDbType = SqlDbType.SmallInt
	Public Const vntSmallMoney As SqlDbType = SqlDbType.SmallMoney
	Public Const vntText As SqlDbType = SqlDbType.Text
	Public Const vntTimestamp As SqlDbType = SqlDbType.Timestamp
	Public Const vntTinyInt As SqlDbType = SqlDbType.TinyInt
	Public Const vntUniqueIdentifier As SqlDbType = SqlDbType.UniqueIdentifier
	Public Const vntVarBinary As SqlDbType = SqlDbType.VarBinary
	Public Const vntVarChar As SqlDbType = SqlDbType.VarChar
	Public Const vntVariant As SqlDbType = SqlDbType.Variant

#End Region

#Region " Constrctor "

	Public Sub New()
		sConnection = Setting.Site.DB_CONNECTION_STRING_SQL
	End Sub

#End Region

#Region " Connection SP "

	Public Function Connect()
		dbSqlConnection = New SqlConnection
		dbSqlConnection.ConnectionString = sConnection
		dbSqlConnection.Open()
	End Function

	Public Function Connect(ByVal sConnectionTmp As String)
		dbSqlConnection = New SqlConnection
		dbSqlConnection.ConnectionString = sConnectionTmp
		dbSqlConnection.Open()
	End Function

	Public Sub SetBeginTransaction()
		transDB = dbSqlConnection.BeginTransaction()
	End Sub

	Public Sub SetCmdTransaction()
		objCmd.Transaction = transDB
	End Sub

	Public Sub SetCommitTransaction()
		transDB.Commit()
	End Sub

	Public Sub SetRollbackTransaction()
		transDB.Rollback()
	End Sub

	Public Function Close()
		dbSqlConnection.Close()
	End Function

#End Region

#Region " Cmd SP "

	''' <summary>
	''' Replaces the current command, so the parameters and transaction link of the previous one are
	''' lost.
	''' </summary>
	Public Function AddCmd(ByVal sSQLstr As String)
		objCmd = New SqlCommand(sSQLstr, dbSqlConnection)
	End Function

	Public Function AddSPCmd(ByVal sSPstr As String)
		objCmd = New SqlCommand(sSPstr, dbSqlConnection)
		objCmd.CommandType = CommandType.StoredProcedure
	End Function

	''' <summary>
	''' The parameter must be declared here before AddValue or GetValue can find it by name; output
	''' parameters are read back with GetValue once the command has run.
	''' </summary>
	Public Function AddParameter(ByVal sParaName As String, ByVal sType As Object, ByVal nSize As Integer, ByVal sSrcCol As String, Optional ByVal bIsOutput As Boolean = False)
		objCmd.Parameters.Add(sParaName, sType, nSize, sSrcCol)
		If bIsOutput Then
			objCmd.Parameters(sParaName).Direction = ParameterDirection.Output
		End If
	End Function

	Public Function AddValue(ByVal sParaName As String, ByVal varValue As Object)
		objCmd.Parameters(sParaName).Value = varValue
	End Function

	''' <summary>
	''' For a reader from ExecCmd(2), output values are filled only after the reader is closed.
	''' </summary>
	Public Function GetValue(ByVal sParaName As String)
		GetValue = objCmd.Parameters(sParaName).Value
	End Function

	Public Function ExecCmd()
		Try
			Dim ds As New DataSet
			dsAdapter = New SqlDataAdapter
			dsAdapter.SelectCommand = objCmd
			dsAdapter.Fill(ds)
			ExecCmd = ds
		Catch e As Exception
			Throw e
		Finally

		End Try
	End Function

	''' <summary>
	''' Mode 1 returns the affected row count, 2 an open SqlDataReader that keeps the connection
	''' busy until closed, and 3 the first column of the first row. Any other value runs nothing and
	''' returns Nothing.
	''' </summary>
	Public Function ExecCmd(ByVal nExecType As Integer)
		Try
			If nExecType = 1 Then
				ExecCmd = objCmd.ExecuteNonQuery
			End If
			If nExecType = 2 Then
				ExecCmd = objCmd.ExecuteReader
			End If
			If nExecType = 3 Then
				ExecCmd = objCmd.ExecuteScalar
			End If
		Catch e As Exception
			Throw e
		Finally

		End Try

	End Function

#End Region

	Public Function GetConnection() As SqlConnection
		Return dbSqlConnection
	End Function

End Class
#End Region
End Namespace
