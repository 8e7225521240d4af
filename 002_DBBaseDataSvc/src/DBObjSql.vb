' Provides abstract containers for DBOperBase objects, one keyed by string and one ordered by
' index, that forward each lifecycle call (backup, restore, sync, validate, commit, dispose,
' context setup) to every child. Save wraps the children's saves in one named transaction on the
' shared DataObj and rolls back on the first failure or exception. It commits in-memory state only
' when that transaction is the current one. A small helper returns the server-time query for a
' database type and throws a dedicated exception for unknown types. A module holds lazily created
' shared data-access and logger instances, the last error record, and config file paths under the
' Program Files folder.
Imports DB.Base.Log
Imports System.Runtime.Serialization

'字典基类
<Serializable(), DataContract(Namespace:="http://vendor.example/DB.Base.Data", Name:="DBOperDictionaryBase")> _
Public MustInherit Class DBOperDictionaryBase
    Inherits DBOperBase
    Implements IDataOperDictionary

#Region "字段"
    ''' <summary>
    ''' Keyed storage of child objects. Items returns this same instance, so adding or removing
    ''' through Items changes the collection directly.
    ''' </summary>
    <DataMember()> Protected InnerList As New Dictionary(Of String, DBOperBase)
#End Region

#Region "属性"
    Public ReadOnly Property Count() As Integer Implements IDataOperDictionary.Count
        Get
            Return InnerList.Count
        End Get
    End Property

    Public ReadOnly Property Items() As Dictionary(Of String, DBOperBase) Implements IDataOperDictionary.Items
        Get
            Return InnerList
        End Get
    End Property

    ''' <summary>
    ''' Serialized with the object but not read by any method here; subclasses decide how keys
    ''' relate to fields.
    ''' </summary>
    <DataMember()> Public KeyFields() As String

    ''' <summary>
    ''' Subclasses report the element type they hold; nothing in this base reads it.
    ''' </summary>
    Public MustOverride ReadOnly Property ItemType() As Type
#End Region

#Region "方法"
    Public Overrides Sub Backup()
        For Each objItem As DBOperBase In Items.Values
            objItem.Backup()
        Next
    End Sub

    Public Overrides Sub Restore()
        For Each objItem As DBOperBase In Items.Values
            objItem.Restore()
        Next
    End Sub

    ''' <summary>
    ''' Empties the children without disposing them, then resets this object's own status flags
    ''' through the base class.
    ''' </summary>
    Public Overrides Sub Clear()
        Items.Clear()

        Me.ResetStatus()
    End Sub

    ''' <summary>
    ''' Commits each child before clearing IsDirty. Unlike the list version, IsNew is left unchanged
    ''' and no entries are removed.
    ''' </summary>
    Public Overrides Sub Commit()
        For Each objItem As DBOperBase In Items.Values
            objItem.Commit()
        Next

        IsDirty = False
    End Sub

    Public Overrides Sub SyncDataBeforeQuery()
        For Each objItem As DBOperBase In Items.Values
            objItem.SyncDataBeforeQuery()
        Next
    End Sub

    Public Overrides Sub SyncDataBeforeSave()
        For Each objItem As DBOperBase In Items.Values
            objItem.SyncDataBeforeSave()
        Next
    End Sub

    ''' <summary>
    ''' Stops at the first child that fails and returns False; an empty dictionary returns True.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Dim blnValidate As Boolean = True

        For Each objItem As DBOperBase In Items.Values
            blnValidate = objItem.Validate()
            If Not blnValidate Then Exit For
        Next

        Return blnValidate
    End Function

    Public Overrides Function Save() As Boolean
        ' A clean object returns True without opening a transaction or touching its children.
        If IsDirty Then
            Dim blnRes As Boolean
            ' The transaction name comes from the runtime type; for example, a subclass named
            ' OrderDict opens "OrderDict_Save_Auto".
            Dim transName As String = Me.GetType.Name & "_Save_Auto"
            DataObj.BeginTransaction(transName)

            Try
                For Each objItem As DBOperBase In Items.Values
                    blnRes = objItem.Save()
                    ' The first failed child rolls back the whole transaction, which undoes
                    ' children saved earlier in this loop; the remaining children are not
                    ' attempted.
                    If Not blnRes Then
                        DataObj.RollBackTransaction(transName)
                        Return False
                    End If
                Next

                ' Children are committed in memory only if DataObj reports this name as the
                ' current transaction; otherwise their state stays dirty.
                If DataObj.TransactionID = transName Then Commit()

                DataObj.CommitTransaction(transName)
                Return True

            Catch ex As Exception
                ' Appends rather than replaces, so messages from several failures accumulate in
                ' ErrDes.
                ErrDes &= ex.Message
                DataObj.RollBackTransaction(transName)

                Return False
            End Try
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Disposes every child, then drops the dictionary; the disposing flag is not consulted.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        For Each item As DBOperBase In Items.Values
            item.Dispose()
        Next

        InnerList.Clear()
        InnerList = Nothing
    End Sub

    ''' <summary>
    ''' Pushes this object's DataObj down the tree, and each child then recurses into its own
    ''' children.
    ''' </summary>
    Public Overrides Sub SetDataObj()
        For Each item As DBOperBase In Items.Values
            item.DataObj = Me.DataObj
            item.SetDataObj()
        Next
    End Sub

    Public Overrides Sub SetSvcContext(ByVal objContext As DBOperBase)
        ' Only a root, meaning an object with no Parent, is marked as the service entry. Children
        ' take the context's DataObj and ClientID but keep their own entry flag.
        If Parent Is Nothing Then IsSvcEntry = True

        DataObj = objContext.DataObj
        ClientID = objContext.ClientID

        For Each objChild As DBOperBase In Items.Values
            objChild.SetSvcContext(objContext)
        Next
    End Sub
#End Region
End Class

''' <summary>
''' Same lifecycle forwarding as the dictionary base, but over an index-ordered list. Here Commit
''' also prunes deleted items, and SetParent wires back-references.
''' </summary>
<Serializable(), DataContract(Namespace:="http://vendor.example/DB.Base.Data", Name:="DBOperListBase")> _
Public MustInherit Class DBOperListBase
    Inherits DBOperBase
    Implements IDataOperList

#Region "字段"
    <DataMember()> Protected InnerList As New List(Of DBOperBase)
#End Region

#Region "属性"
    Public ReadOnly Property Count() As Integer Implements IDataOperList.Count
        Get
            Return InnerList.Count
        End Get
    End Property

    Public ReadOnly Property Items() As List(Of DBOperBase) Implements IDataOperList.Items
        Get
            Return InnerList
        End Get
    End Property

    Public MustOverride ReadOnly Property ItemType() As Type
#End Region

#Region "方法"
    Public Overrides Sub Backup()
        For i As Integer = 0 To Count - 1
            Items(i).Backup()
        Next
    End Sub

    Public Overrides Sub Restore()
        For i As Integer = 0 To Count - 1
            Items(i).Restore()
        Next
    End Sub

    Public Overrides Sub Clear()
        Items.Clear()

        Me.ResetStatus()
    End Sub

    Public Overrides Sub Commit()
        ' Walks backwards so RemoveAt does not shift indices not yet visited. For example, [A
        ' deleted, B, C deleted] removes C at 2, commits B at 1 and removes A at 0, leaving [B].
        For i As Integer = Count - 1 To 0 Step -1
            If Items(i).IsDeleted Then
                Items.RemoveAt(i)
            Else
                Items(i).Commit()
            End If
        Next

        IsDirty = False
        ' After a commit, the list itself counts as already persisted.
        IsNew = False
    End Sub

    Public Overrides Sub SyncDataBeforeQuery()
        For i As Integer = 0 To Count - 1
            Items(i).SyncDataBeforeQuery()
        Next
    End Sub

    Public Overrides Sub SyncDataBeforeSave()
        For i As Integer = 0 To Count - 1
            Items(i).SyncDataBeforeSave()
        Next
    End Sub

    Public Overrides Function Validate() As Boolean
        Dim blnValidate As Boolean = True

        For i As Integer = 0 To Count - 1
            blnValidate = Items(i).Validate()
            If Not blnValidate Then Exit For
        Next

        Return blnValidate
    End Function

    Public Overrides Function Save() As Boolean
        If IsDirty Then
            Dim blnRes As Boolean

            Dim transName As String = Me.GetType.Name & "_Save_Auto"
            DataObj.BeginTransaction(transName)

            Try
                ' Items are saved in list order, so earlier items reach the database before later
                ' ones within the same transaction.
                For i As Integer = 0 To Count - 1
                    blnRes = Items(i).Save()
                    If Not blnRes Then
                        DataObj.RollBackTransaction(transName)
                        Return False
                    End If
                Next

                If DataObj.TransactionID = transName Then Commit()

                DataObj.CommitTransaction(transName)
                Return True

            Catch ex As Exception
                ErrDes &= ex.Message
                DataObj.RollBackTransaction(transName)
                Return False
            End Try
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Unlike the dictionary version, this keeps the list instance and only clears it, so Items
    ''' stays non-null after disposal.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        For i As Integer = 0 To Count - 1
            Items(i).Dispose()
        Next

        InnerList.Clear()
    End Sub

    ''' <summary>
    ''' Sets each child's Parent to this list before recursing, so a child's SetSvcContext sees that
    ''' it is not a root.
    ''' </summary>
    Public Overrides Sub SetParent()
        For i As Integer = 0 To Count - 1
            Items(i).Parent = Me
            Items(i).SetParent()
        Next
    End Sub

    Public Overrides Sub SetDataObj()
        For i As Integer = 0 To Count - 1
            Items(i).DataObj = Me.DataObj
            Items(i).SetDataObj()
        Next
    End Sub

    Public Overrides Sub SetSvcContext(ByVal objContext As DBOperBase)
        If Parent Is Nothing Then IsSvcEntry = True

        DataObj = objContext.DataObj
        ClientID = objContext.ClientID

        For i As Integer = 0 To Count - 1
            Items(i).SetSvcContext(objContext)
        Next
    End Sub

    ''' <summary>
    ''' Drops items flagged IsNew, walking backwards for the same index-shift reason as Commit;
    ''' nothing is disposed or saved.
    ''' </summary>
    Public Overridable Sub RemoveAllNew()
        For i As Integer = Count - 1 To 0 Step -1
            If Items(i).IsNew Then
                Items.RemoveAt(i)
            End If
        Next
    End Sub
#End Region
End Class

''' <summary>
''' Maps the database type given at construction to that engine's SQL for reading the server clock.
''' </summary>
Public Class DBSqlSpecial
    Private mDbType As DataBaseType
    Private mErrDes As String

    Public Sub New(ByVal dbType As DataBaseType)
        mDbType = dbType
        mErrDes = ""
    End Sub

    Public ReadOnly Property ErrDes() As String
        Get
            Return mErrDes
        End Get
    End Property

    Public Function SqlServerTime() As String
        Dim sql As String = ""

        ' Each branch yields a query for a single current date-time value; this method only
        ' returns the text.
        Select Case mDbType
            Case DataBaseType.Oracle
                sql = "Select sysdate from dual"
            Case DataBaseType.DB2
                sql = "Values(Current timestamp)"
            Case DataBaseType.SQLServer
                sql = "Select GetDate()"
            Case DataBaseType.MySql
                sql = "Select Now()"
            ' Any other type records the message in ErrDes before throwing, so the text can still
            ' be read after the exception is caught.
            Case Else
                mErrDes = "语句未定义"
                Throw New SqlNotDefinedException(mErrDes)
        End Select

        Return sql
    End Function
End Class

''' <summary>
''' Raised when no SQL text is defined for the requested database type; the constructors only pass
''' through to ApplicationException.
''' </summary>
Public Class SqlNotDefinedException
    Inherits ApplicationException

    ' Constructors.
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub

    Public Sub New(ByVal message As String, ByVal inner As Exception)
        MyBase.New(message, inner)
    End Sub
End Class

''' <summary>
''' HideModuleName lets callers use these members without the module prefix.
''' </summary>
<HideModuleName()> _
Public Module ModPub
    ''' <summary>
    ''' The leading backslash lets the name be appended straight onto a folder path.
    ''' </summary>
    Const DataConnectionFileName As String = "\DataConnection.xml"
    Const DBTypeFileName As String = "\DBType.xml"
    ''' <summary>
    ''' A 24-hour timestamp format, used here for error times.
    ''' </summary>
    Public Const c_LongDateFormat As String = "yyyy-MM-dd HH:mm:ss"
    ''' <summary>
    ''' Exported for callers; nothing in this file applies these timeouts.
    ''' </summary>
    Public Const c_SelTimeout As Integer = 480
    Public Const c_ExecTimeout As Integer = 120


    Private mDataOper As DataAccess
    Public ReadOnly Property gDataOper() As DataAccess
        Get
            ' Created on first access with an empty argument and reused afterwards; the getter has
            ' no locking.
            If mDataOper Is Nothing Then
                mDataOper = DB.Base.Data.Svc.DataAccess.NewInstance("")
            End If

            Return mDataOper
        End Get
    End Property

    Private mLogger As ILogger
    Public ReadOnly Property gLogger() As ILogger
        Get
            If mLogger Is Nothing Then
                mLogger = LoggerFactory.GetLogger
            End If

            Return mLogger
        End Get
    End Property

    ''' <summary>
    ''' A single shared error record. Each SetErr overwrites all three fields, so only the latest
    ''' error survives.
    ''' </summary>
    Public gErr As New structErr
    Public Sub SetErr(ByVal errDes As String)
        gErr.ErrDes = errDes
        gErr.ErrTime = Now.ToString(c_LongDateFormat)
        ' Captures the stack at the SetErr call, not the stack of any exception.
        gErr.ErrStackTrace = Environment.StackTrace
    End Sub

    ''' <summary>
    ''' Declared before the two path fields because module fields initialize in textual order; the
    ''' resulting paths look like ...\DataConnection.xml.
    ''' </summary>
    Private DBConfigFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
    Private mDataConnectionFile As String = DBConfigFolder & DataConnectionFileName
    Public ReadOnly Property DataConnectionFile() As String
        Get
            Return mDataConnectionFile
        End Get
    End Property

    Private mDBTypeFile As String = DBConfigFolder & DBTypeFileName
    Public ReadOnly Property DBTypeFile() As String
        Get
            Return mDBTypeFile
        End Get
    End Property
End Module
