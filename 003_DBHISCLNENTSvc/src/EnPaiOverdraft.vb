' Maps one Pai_Overdraft row onto a serializable entity whose current values live in mRecord and
' whose snapshot lives in mOldRecord, so each property setter can flag the object dirty when the
' two differ. QueryData loads a row by SerialNo alone and fills the object from the result set.
' Save writes the row through the base class inside a named transaction, then rewrites CtrAmount
' on Pai_Visit according to WarrantType and calls PaPubType.UpdateLockFlag, rolling everything
' back if any step fails. InitSave builds the field collection, pairing each current value with
' its snapshot value, for the base save to use.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
Imports DB.Base.Pub.Svc
Imports DB.Base.AppGlobal.Svc
Imports DB.HIS.AppGlobal.Svc

<DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnPaiOverdraft")> _
Public Class EnPaiOverdraft
    Inherits DBOperBase

#Region "Constructor"

    Public Sub New()
        TableName = "Pai_Overdraft"
        ' The key is composite: ReDim PKAry(1) yields two slots, SerialNo and Date_Input.
        ReDim PKAry(1)
        PKAry(0) = "SerialNo"
        PKAry(1) = "Date_Input"
        ' ReDim SelFieldAry(2) yields three slots (0 to 2); only the first two are filled here.
        ReDim SelFieldAry(2)
        SelFieldAry(0) = "BookID"
        SelFieldAry(1) = "Date_Input"


    End Sub

#End Region

#Region "Db Table Fields"

    <DataMember()> _
    Private mRecord As typPaiOverdraft
    <DataMember()> _
    Private mOldRecord As typPaiOverdraft

#End Region

#Region "Public Override Methods"

    Public Overrides Sub Backup()
        ' Because this is a value-type copy, later setter calls change only mRecord, and the
        ' snapshot keeps the state from this call.
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        mRecord = mOldRecord
        ' After the copy, current and snapshot are equal, so the dirty flag is cleared to match.
        Me.IsDirty = False
    End Sub

    Public Overrides Function Validate() As Boolean
        ' Returns True for every record, so the Validate check in Save never blocks a save.
        Return True
    End Function

    Public Overrides Sub Clear()
        mRecord = New typPaiOverdraft
        mOldRecord = New typPaiOverdraft

        ResetStatus()
    End Sub

    Public Overrides Function QueryData() As Boolean
        Dim rs As New DataResultSet
        Dim sqlStr As String

        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If

        ' Only the first key column is used, with single quotes doubled (O'Neil becomes O''Neil).
        ' If several rows share a SerialNo with different Date_Input values, RowCount exceeds 1
        ' and the load fails.
        sqlStr = "Select * From " + TableName + " Where " + PKAry(0) + "='" + Replace(SerialNo, "'", "''") + "'"

        If DataObj.GetRs(sqlStr, rs) Then
            ' Zero rows or more than one both return False without setting ErrDes; only a
            ' FillObject failure copies an error description.
            If rs.RowCount = 1 Then
                If rs.FillObject(Me) Then
                    Return True
                Else
                    ErrDes = rs.ErrDes
                    Return False
                End If
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            ' Each string field that is Nothing is sent as an empty string. The third argument
            ' varies by type: "" for strings, Int32.MinValue for WarrantType and Decimal.MinValue
            ' for Amount_Warrant.
            .AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo, FieldDefaultConversion.None, SelectStyle.Add, Nothing)
            ' Date_Input and Date_Warrant are passed as they stand, without the Nothing-to-empty
            ' replacement used for the other strings.
            .AddField("Date_Input", mRecord.Date_Input, "", mOldRecord.Date_Input, FieldDefaultConversion.None, SelectStyle.Add, Nothing)
            .AddField("WarrantType", mRecord.WarrantType, Int32.MinValue, mOldRecord.WarrantType, FieldDefaultConversion.None, SelectStyle.Add, Nothing)
            .AddField("Date_Warrant", mRecord.Date_Warrant, "", mOldRecord.Date_Warrant, FieldDefaultConversion.None, SelectStyle.Add, Nothing)
            .AddField("PatiID", IIf(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID, FieldDefaultConversion.None, SelectStyle.Add, Nothing)
            .AddField("EmpID_Input", IIf(IsNothing(mRecord.EmpID_Input), "", mRecord.EmpID_Input), "", mOldRecord.EmpID_Input, FieldDefaultConversion.None, SelectStyle.Add, Nothing)
            .AddField("EmpName_Input", IIf(IsNothing(mRecord.EmpName_Input), "", mRecord.EmpName_Input), "", mOldRecord.EmpName_Input, FieldDefaultConversion.None, SelectStyle.Add, Nothing)
            .AddField("EmpID_Warrant", IIf(IsNothing(mRecord.EmpID_Warrant), "", mRecord.EmpID_Warrant), "", mOldRecord.EmpID_Warrant, FieldDefaultConversion.None, SelectStyle.Add, Nothing)
            .AddField("EmpName_Warrant", IIf(IsNothing(mRecord.EmpName_Warrant), "", mRecord.EmpName_Warrant), "", mOldRecord.EmpName_Warrant, FieldDefaultConversion.None, SelectStyle.Add, Nothing)
            .AddField("Address", IIf(IsNothing(mRecord.Address), "", mRecord.Address), "", mOldRecord.Address, FieldDefaultConversion.None, SelectStyle.Add, Nothing)
            .AddField("TeleNum", IIf(IsNothing(mRecord.TeleNum), "", mRecord.TeleNum), "", mOldRecord.TeleNum, FieldDefaultConversion.None, SelectStyle.Add, Nothing)
            .AddField("Amount_Warrant", mRecord.Amount_Warrant, Decimal.MinValue, mOldRecord.Amount_Warrant, FieldDefaultConversion.None, SelectStyle.Add, Nothing)


            ' The key columns and table name are copied onto the collection so the base save can
            ' locate the row.
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    Public Overrides Function Save() As Boolean
        Dim sqlCode As String

        ' Syncing and validation run only when IsSvcEntry is set; otherwise the current property
        ' values are saved directly.
        If Me.IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Me.Validate() Then
                Return False
            End If
        End If

        ' The same transaction name is used for the commit and the rollback, so all three paths
        ' must keep it identical.
        DataObj.BeginTransaction("EnPaiOverdraft.Save")
        If Not MyBase.Save() Then
            GoTo L_Err
        End If

        sqlCode = ""
        ' WarrantType 0 zeroes CtrAmount. WarrantType 1 stores the negated warrant amount, so
        ' Amount_Warrant 500 gives CtrAmount=-500. Any other value leaves sqlCode empty, and
        ' Pai_Visit is not touched.
        If WarrantType = 0 Then
            sqlCode = "Update Pai_Visit Set CtrAmount=0 Where SerialNo='" + Replace(Me.SerialNo, "'", "''") + "'"
        End If
        If WarrantType = 1 Then
            sqlCode = "Update Pai_Visit Set CtrAmount=" + CStr(0 - Me.Amount_Warrant) + " Where SerialNo='" + Replace(Me.SerialNo, "'", "''") + "'"
        End If
        If sqlCode.Length > 0 Then
            If Not DataObj.ExecSql(sqlCode) Then
                GoTo L_Err
            End If
        End If

        ' Runs for every WarrantType inside the same transaction, so a failure here also undoes
        ' the row write and the Pai_Visit update.
        If Not PaPubType.UpdateLockFlag(Me.SerialNo, DataObj) Then
            GoTo L_Err
        End If

        DataObj.CommitTransaction("EnPaiOverdraft.Save")
        Return True
' Reached only through GoTo, because the success path returns before this label.
L_Err:
        DataObj.RollBackTransaction("EnPaiOverdraft.Save")
        Return False
    End Function

#End Region

#Region "Public Normal Methods"

#End Region

#Region "Db Table Property"
    Public Property SerialNo() As String
        Get
            Return mRecord.SerialNo
        End Get
        Set(ByVal Value As String)
            mRecord.SerialNo = Value
            ' Structure Equals compares field by field, so setting a value back to its snapshot
            ' value clears IsDirty again. For example, changing SerialNo from A to B and back to A
            ' leaves the object clean.
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Date_Input() As String
        Get
            Return mRecord.Date_Input
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Input = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property WarrantType() As Int32
        Get
            Return mRecord.WarrantType
        End Get
        Set(ByVal Value As Int32)
            mRecord.WarrantType = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Date_Warrant() As String
        Get
            Return mRecord.Date_Warrant
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Warrant = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PatiID() As String
        Get
            Return mRecord.PatiID
        End Get
        Set(ByVal Value As String)
            mRecord.PatiID = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID_Input() As String
        Get
            Return mRecord.EmpID_Input
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Input = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpName_Input() As String
        Get
            Return mRecord.EmpName_Input
        End Get
        Set(ByVal Value As String)
            mRecord.EmpName_Input = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID_Warrant() As String
        Get
            Return mRecord.EmpID_Warrant
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Warrant = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpName_Warrant() As String
        Get
            Return mRecord.EmpName_Warrant
        End Get
        Set(ByVal Value As String)
            mRecord.EmpName_Warrant = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Address() As String
        Get
            Return mRecord.Address
        End Get
        Set(ByVal Value As String)
            mRecord.Address = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property TeleNum() As String
        Get
            Return mRecord.TeleNum
        End Get
        Set(ByVal Value As String)
            mRecord.TeleNum = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Amount_Warrant() As Decimal
        Get
            Return mRecord.Amount_Warrant
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Amount_Warrant = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Serialized as a data contract alongside both entity fields, so a client receives the
    ''' snapshot as well as the current values.
    ''' </summary>
    <DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typPaiOverdraft")> _
    Public Structure typPaiOverdraft
        <DataMember()> Public SerialNo As String
        <DataMember()> Public Date_Input As String
        <DataMember()> Public WarrantType As Int32
        <DataMember()> Public Date_Warrant As String
        <DataMember()> Public PatiID As String
        <DataMember()> Public EmpID_Input As String
        <DataMember()> Public EmpName_Input As String
        <DataMember()> Public EmpID_Warrant As String
        <DataMember()> Public EmpName_Warrant As String
        <DataMember()> Public Address As String
        <DataMember()> Public TeleNum As String
        <DataMember()> Public Amount_Warrant As Decimal


    End Structure
#End Region

End Class
