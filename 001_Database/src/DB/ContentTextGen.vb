' Holds the SQL text used across the data layer and a small helper, DBTool, that runs it over one
' OLE DB connection. The SQL classes only expose strings, grouped by the tables they touch, and
' callers pass one of them into a DBTool instance. A DBTool call follows a fixed order: construct,
' Connect, AddCmd or AddSPCmd, AddParameter for each placeholder, AddValue, then one of the Exec
' or reader methods, GetValue for output parameters, and Close. Connection, command, adapter and
' transaction live in instance fields, so each step works on whatever the previous step left
' there.
Option Strict Off
Option Explicit On 
Imports Setting
Imports System.Data.OleDb


Namespace DB
    Public Class HGContentTextGenInfoSQL
        Public Const SQL_GET_INFO_BY_CONTENTTEXTID As String = "SELECT ID, contentTextID, updated, createTime, lastModified FROM tb_HGContentTextGenInfo WHERE contentTextID = @contentTextID"
        Public Const SQL_GET_INFO_ALL As String = "SELECT ID, contentTextID, updated, createTime, lastModified FROM tb_HGContentTextGenInfo"
        Public Const SQL_ADD_INFO As String = "INSERT INTO tb_HGContentTextGenInfo (contentTextID, updated, createTime, lastModified) VALUES (@contentTextID, @updated, @createTime, @lastModified);SELECT @@IDENTITY AS 'ID' "
        ''' <summary>
        ''' createTime is not in the SET list, so an update keeps the row's original creation time.
        ''' </summary>
        Public Const SQL_UPD_INFO As String = "UPDATE tb_HGContentTextGenInfo SET contentTextID = @contentTextID, updated = @updated, lastModified = @lastModified WHERE ID = @ID"
        Public Const SQL_UPD_INFO_BY_UPDATED As String = "UPDATE tb_HGContentTextGenInfo SET updated = @updated1, lastModified = @lastModified WHERE updated = @updated2"
        Public Const SQL_DEL_INFO As String = "DELETE FROM tb_HGContentTextGenInfo WHERE ID = @ID"
        Public Const SQL_DEL_INFO_BY_CONTENTTEXTID As String = "DELETE FROM tb_HGContentTextGenInfo WHERE contentTextID = @contentTextID"
        Public Const SQL_GET_SSTSTR_BY_CONTENTTEXTGENINFOID As String = "SELECT ID, contentTextGenInfoID, SSTCode, SSTStr FROM tb_HGContentTextGenInfoSSTStr WHERE contentTextGenInfoID = @contentTextGenInfoID"
        Public Const SQL_ADD_SSTSTR As String = "INSERT INTO tb_HGContentTextGenInfoSSTStr (contentTextGenInfoID, SSTCode, SSTStr, createTime) VALUES (@contentTextGenInfoID, @SSTCode, @SSTStr, @createTime);SELECT @@IDENTITY AS 'ID' "
        Public Const SQL_DEL_SSTSTR_BY_CONTENTTEXTGENINFOID As String = "DELETE FROM tb_HGContentTextGenInfoSSTStr WHERE contentTextGenInfoID = @contentTextGenInfoID"
        ''' <summary>
        ''' Finds gen-info rows through their SST strings: the subquery collects every
        ''' contentTextGenInfoID that has an SSTStr row with the given code, so one gen-info row is
        ''' returned once even if several of its strings share that code.
        ''' </summary>
        Public Const SQL_GET_INFO_BY_SSTCODE As String = "SELECT ID, contentTextID, updated, createTime, lastModified FROM tb_HGContentTextGenInfo WHERE ID IN (SELECT contentTextGenInfoID FROM tb_HGContentTextGenInfoSSTStr WHERE SSTCode = @SSTCode)"
        Public Const SQL_GET_INFO_BY_UPDATED As String = "SELECT ID, contentTextID, updated, createTime, lastModified FROM tb_HGContentTextGenInfo WHERE updated = @updated"
        Public Const SQL_GET_CONTENTTEXTID_BY_UPDATED_OR_SST_UPDATED As String = _
            "SELECT DISTINCT ct.contenttextid " & _
            "FROM (SELECT DISTINCT ID FROM " & _
                "(SELECT ID FROM tb_HGContentTextGenInfo WHERE updated = @updated1) uct " & _
                "UNION (SELECT ctsst.contentTextGenInfoID AS ID FROM tb_HGContentTextGenInfoSSTStr AS ctsst INNER JOIN tb_HGSingleSourceTagGenInfo AS sst ON ctsst.SSTCode = sst.SSTCode WHERE sst.updated = @updated2)) uct " & _
                "INNER JOIN (SELECT ID, contenttextid FROM tb_HGContentTextGenInfo) ct " & _
                "ON uct.ID = ct.ID"
        Public Const SQL_GET_CODE_BY_TAGCODE_FROM_SST As String = "SELECT code FROM tb_SingleSourceTag WHERE tagCode = @tagCode"

    End Class

    Public Class FileTaskSQL

    End Class
    Public Class FileTaskCommentSQL

    End Class

    Public Class FileManagerSQL

        ''' <summary>
        ''' These strings use positional ? markers, so OLE DB binds parameters by the order they are
        ''' added, not by name. This query returns the folder rows of every site map node whose
        ''' parentId is the given value.
        ''' </summary>
        Public Shared SQL_GET_FOLDERS As String = "SELECT * FROM tb_FileManagerCurrent WHERE (nodeId IN (SELECT nodeId FROM tb_SiteMapNode WHERE  parentId = ?)) AND (fileType = 'folder') "
        Public Shared SQL_GET_FILES As String = "SELECT * FROM  tb_FileManagerCurrent WHERE nodeId = ? AND languageId = ? AND fileType = ? "
        Public Shared SQL_GET_FILE As String = "SELECT * FROM  tb_FileManagerCurrent WHERE fileId = ?"
        Public Shared SQL_GET_FOLDER As String = "SELECT fileName FROM tb_FileManagerCurrent WHERE nodeId= ? And fileType='folder' "
        ''' <summary>
        ''' There are thirteen markers, in the column order listed, and the caller must add
        ''' parameters in exactly that order.
        ''' </summary>
        Public Shared SQL_INS_FILE As String = "INSERT INTO tb_FileManagerCurrent (nodeId,languageId,fileName,fileType,physicalPath,uploadTime,fileSize,lastModified,altText,userId,verNoBase,verNoBuild,verNoStep)  VALUES (? ,? , ? , ?, ?, ?, ?, ?, ?, ?,?,?,?)"
        Public Shared SQL_DEL_FILE = "DELETE FROM tb_FileManagerCurrent WHERE fileId= ? "
        Public Shared SQL_DEL_FOLDER = "DELETE FROM tb_FileManagerCurrent WHERE nodeId = ? "
        Public Shared SQL_GET_PATH = "SELECT DISTINCT physicalPath FROM tb_FileManagerCurrent WHERE nodeId = ? "
        Public Shared SQL_GET_PARENT = "SELECT parentId FROM tb_SiteMapNode WHERE nodeId = ?"
        Public Shared SQL_UPD_ALTTEXT = "UPDATE tb_FileManagerCurrent SET altText = ?  WHERE fileId = ?"
        Public Shared SQL_UPD_PHYSICALPATH = "UPDATE tb_FileManagerCurrent SET physicalPath = ?  WHERE nodeId = ?"
        ''' <summary>
        ''' The caller supplies the LIKE pattern with its own wildcards. The UPDATE below compares
        ''' physicalPath with plain equality, so each distinct path found here would be passed to it
        ''' one at a time.
        ''' </summary>
        Public Shared SQL_GET_PHYSICALPATH_ALIKE = "SELECT DISTINCT physicalPath FROM tb_FileManagerCurrent where physicalPath like ?"
        Public Shared SQL_UPD_PHYSICALPATH_ALIKE = "UPDATE tb_FileManagerCurrent SET physicalPath = ? where physicalPath = ?"
        ''' <summary>
        ''' Only the row with fileType 'folder' for the node is renamed. File rows under the same
        ''' node keep their names.
        ''' </summary>
        Public Shared SQL_UPD_FOLDER = "UPDATE tb_FileManagerCurrent SET fileName = ? where nodeID = ? and fileType = 'folder'"
        Public Shared SQL_GET_CURR_VERSION = "SELECT distinct verNoBase from tb_FileManagerCurrent where fileName = ?"
        Public Shared SQL_GET_ALTTEXT = "select altText from tb_FileManagerCurrent where languageId = ? and fileName = ? and physicalPath = ? "

    End Class
    '----------------------------------------------------------
    ' FileClass Tool
    '----------------------------------------------------------
    Public Class FileClassSQL

        Public Shared SQL_GET_FILE As String = "SELECT fileID, parentID, name, type, width, height, altText, isFolder, fileSize, userID, createTime, lastModified, isEncrypt FROM tb_File WHERE fileID = @fileID "
        Public Shared SQL_GET_FILE_ALL As String = "SELECT fileID, parentID, name, type, width, height, altText, isFolder, fileSize, userID, createTime, lastModified, isEncrypt FROM tb_File "
        Public Shared SQL_GET_FILE_BY_TYPE As String = "SELECT fileID, parentID, name, type, width, height, altText, isFolder, fileSize, userID, createTime, lastModified, isEncrypt FROM tb_File WHERE type = @type "
        Public Shared SQL_GET_FILE_BY_ISFOLDER As String = "SELECT fileID, parentID, name, type, width, height, altText, isFolder, fileSize, userID, createTime, lastModified, isEncrypt FROM tb_File WHERE isFolder = @isFolder "
        Public Shared SQL_GET_FILE_BY_PARENTID As String = "SELECT fileID, parentID, name, type, width, height, altText, isFolder, fileSize, userID, createTime, lastModified, isEncrypt FROM tb_File WHERE parentID = @parentID "
        Public Shared SQL_GET_FILE_BY_TYPE_N_PARENTID As String = "SELECT fileID, parentID, name, type, width, height, altText, isFolder, fileSize, userID, createTime, lastModified, isEncrypt FROM tb_File WHERE type = @type AND parentID = @parentID "
        Public Shared SQL_GET_FILE_BY_ISFOLDER_N_PARENTID As String = "SELECT fileID, parentID, name, type, width, height, altText, isFolder, fileSize, userID, createTime, lastModified, isEncrypt FROM tb_File WHERE isFolder = @isFolder AND parentID = @parentID "
        Public Shared SQL_GET_FILE_BY_TYPE_N_ISFOLDER_N_PARENTID As String = "SELECT fileID, parentID, name, type, width, height, altText, isFolder, fileSize, userID, createTime, lastModified, isEncrypt FROM tb_File WHERE type = @type AND isFolder = @isFolder AND parentID = @parentID "
        Public Shared SQL_ADD_FILE As String = "INSERT INTO tb_File (parentID, name, type, width, height, altText, isFolder, fileSize, userID, createTime, lastModified, isEncrypt) VALUES (@parentID, @name, @type, @width, @height, @altText, @isFolder, @fileSize, @userID, @createTime, @lastModified, @isEncrypt); SELECT @@IDENTITY AS 'ID' "
        ''' <summary>
        ''' createTime is left out of the SET list, so it keeps the value written by SQL_ADD_FILE.
        ''' </summary>
        Public Shared SQL_UPD_FILE As String = "UPDATE tb_File SET parentID = @parentID, name = @name, type = @type, width = @width, height = @height, altText = @altText, isFolder = @isFolder, fileSize = @fileSize, userID = @userID, lastModified = @lastModified, isEncrypt = @isEncrypt WHERE fileID = @fileID "
        Public Shared SQL_DEL_FILE As String = "DELETE FROM tb_File WHERE fileID = @fileID "

    End Class

    '----------------------------------------------------------
    'ETokenUser Tool
    '----------------------------------------------------------
    Public Class ETokenUserSQL

        Public Shared SQL_GET_USER As String = "SELECT * FROM tb_ETokenUser WHERE userID = @userID "
        Public Shared SQL_GET_USER_ALL As String = "SELECT * FROM tb_ETokenUser "
        Public Shared SQL_GET_USER_BY_TOKENID As String = "SELECT * FROM tb_ETokenUser WHERE tokenID = @tokenID "
        Public Shared SQL_ADD_USER As String = "INSERT INTO tb_ETokenUser (tokenID, tokenKey, name, createTime) VALUES (@tokenID, @tokenKey, @name, @createTime); SELECT @@IDENTITY AS 'ID' "
        Public Shared SQL_UPD_USER As String = "UPDATE tb_ETokenUser SET tokenID = @tokenID, tokenKey = @tokenKey, name = @name WHERE userID = @userID"
        Public Shared SQL_DEL_USER As String = "DELETE FROM tb_ETokenUser WHERE userID = @userID "

    End Class

    Public Class DelLogManagerSQL
        Public Shared GET_ALL_PENDING As String = "SELECT * FROM tb_HGHTMLLocalEvent WHERE (type IN (3, 5, 10, 13)) AND (status = 1)"
        ''' <summary>
        ''' Uses the same filter as GET_ALL_PENDING, so in one statement it sets status 3 on every
        ''' row that query would currently return.
        ''' </summary>
        Public Shared UPDATE_PENDING_TO_FINISH As String = "UPDATE tb_HGHTMLLocalEvent SET status = 3 WHERE (type IN (3, 5, 10, 13)) AND (status = 1)"
    End Class
    ''' <summary>
    ''' Wraps a single OleDbConnection and a single current OleDbCommand. Each AddCmd or AddSPCmd
    ''' replaces the command, so parameters and transaction binding must be set again for every
    ''' statement. One instance is not meant to be shared by concurrent callers, because all state
    ''' sits in instance fields.
    ''' </summary>
    Public Class DBTool

#Region " Properties & Variables "

        Private sConnection As String
        Private dbOleConnection As OleDbConnection
        Private dsAdapter As OleDbDataAdapter
        Private objCmd As OleDbCommand

        ''' <summary>
        ''' Set by SetBeginTransaction and used by the Set*Transaction methods. Calling commit,
        ''' rollback or SetCmdTransaction before a begin works on Nothing.
        ''' </summary>
        Private transDB As OleDbTransaction

        'Variant type for optional parameters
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

#End Region

#Region " Public Methods "
        Public Sub New()
            ' The connection string is read once here. Connect() uses it, while Connect(String)
            ' ignores it for that call only.
            sConnection = Setting.Site.DB_CONNECTION_STRING
        End Sub
        Public Function Connect()
            ' A new connection object replaces the held one each time, and the old one is not
            ' closed here.
            dbOleConnection = New OleDbConnection
            dbOleConnection.ConnectionString = sConnection
            dbOleConnection.Open()
        End Function
        Public Function Connect(ByVal sConnectionTmp As String)
            dbOleConnection = New OleDbConnection
            dbOleConnection.ConnectionString = sConnectionTmp
            dbOleConnection.Open()
        End Function
        Public Sub SetBeginTransaction()
            ' Requires an open connection from Connect. Commands created afterwards are not
            ' enlisted automatically, so SetCmdTransaction must be called after each AddCmd.
            transDB = dbOleConnection.BeginTransaction()
        End Sub
        Public Sub SetCmdTransaction()
            ' Binds the transaction to the current objCmd only, so it must follow AddCmd or
            ' AddSPCmd and come before execution.
            objCmd.Transaction = transDB
        End Sub
        Public Sub SetCommitTransaction()
            transDB.Commit()
        End Sub
        Public Sub SetRollbackTransaction()
            transDB.Rollback()
        End Sub
        Public Function Close()
            dbOleConnection.Close()
        End Function
        Public Function AddCmd(ByVal sSQLstr As String)
            objCmd = New OleDbCommand(sSQLstr, dbOleConnection)
            ' The timeout is in seconds, so 3600 lets a statement run up to one hour before the
            ' provider cancels it.
            objCmd.CommandTimeout = 3600
        End Function
        Public Function AddSPCmd(ByVal sSPstr As String)
            objCmd = New OleDbCommand(sSPstr, dbOleConnection)
            ' With CommandType.StoredProcedure, sSPstr is the procedure name rather than SQL text.
            objCmd.CommandType = CommandType.StoredProcedure
            objCmd.CommandTimeout = 3600
        End Function
        Public Function AddParameter(ByVal sParaName As String, ByVal sType As Object, ByVal nSize As Integer, ByVal sSrcCol As String, Optional ByVal bIsOutput As Boolean = False)
            ' Binds sSrcCol as the parameter's source column, which only matters to adapter-driven
            ' updates. For ? placeholders the order of AddParameter calls decides binding.
            objCmd.Parameters.Add(sParaName, CType(sType, OleDbType), nSize, sSrcCol)
            If bIsOutput = True Then
                ' Output parameters are read after execution through GetValue, using the same
                ' name.
                objCmd.Parameters(sParaName).Direction = ParameterDirection.Output
            End If
        End Function
        Public Function AddValue(ByVal sParaName As String, ByVal varValue As Object)
            ' The name must already have been added by AddParameter, or the collection's name
            ' indexer throws.
            objCmd.Parameters(sParaName).Value = varValue
        End Function
        Public Function GetValue(ByVal sParaName As String) As Object
            Return (objCmd.Parameters(sParaName).Value)
        End Function
        ''' <summary>
        ''' Returns a DataSet typed as Object. Each result set of the batch becomes one table, named
        ''' Table, Table1 and so on. The adapter opens and closes the connection itself if it is
        ''' closed, and leaves it as found if it is open.
        ''' </summary>
        Public Function ExecCmd() As Object
            Try
                Dim dsResult As DataSet
                dsResult = New DataSet
                dsAdapter = New OleDbDataAdapter()
                dsAdapter.SelectCommand = objCmd
                dsAdapter.Fill(dsResult)

                Return dsResult
            Catch ex As Exception
                Throw ex
            Finally
            End Try
        End Function
        Public Function GetReader() As OleDbDataReader
            Try
                ' The reader keeps the connection busy until the caller closes it, so no other
                ' command on this connection can run meanwhile.
                Return objCmd.ExecuteReader()
            Catch ex As Exception
                Throw ex
            End Try
        End Function
        Public Function StringCmd() As String
            
        End Function
        ''' <summary>
        ''' nExecType selects the call. 1 returns the affected row count, 2 returns an open reader
        ''' and 3 returns the first column of the first row. Any other value runs nothing and
        ''' returns Nothing. For example, SQL_ADD_FILE with 3 yields the new fileID.
        ''' </summary>
        Public Function ExecCmd(ByVal nExecType As Integer) As Object
            Dim varResult As Object
            Try
                If nExecType = 1 Then
                    varResult = objCmd.ExecuteNonQuery()
                End If
                If nExecType = 2 Then
                    varResult = objCmd.ExecuteReader()
                End If
                If nExecType = 3 Then
                    varResult = objCmd.ExecuteScalar()
                End If
            Catch ex As Exception
                Throw ex
            Finally
            End Try
            Return varResult
        End Function
        Public Function GetConnection() As OleDbConnection
            ' Gives callers the live connection so they can build their own commands, for example
            ' for DataSetReturn.
            Return dbOleConnection
        End Function
        Public Function DataSetReturn(ByVal CommandObject As OleDbCommand) As DataSet
            Dim dsReturn As DataSet
            Try
                dsAdapter = New OleDbDataAdapter()
                dsReturn = New DataSet
                ' Overwrites whatever connection the passed command had, so a command prepared
                ' elsewhere runs on this tool's connection. The stored transaction is not attached
                ' here.
                CommandObject.Connection = dbOleConnection
                dsAdapter.SelectCommand = CommandObject
                dsAdapter.Fill(dsReturn)
            Catch ex As Exception
                Throw ex
            Finally
            End Try
            Return dsReturn
        End Function


#End Region

    End Class
End Namespace
