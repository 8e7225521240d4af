' Maps one row of the Pai_TransOrgAndBed table, keyed by SerialNo plus RowNo, onto a data-contract
' object built on DBOperBase. Column values live in the mRecord structure, and a baseline copy
' lives in mOldRecord. Every property setter writes mRecord and then recomputes IsDirty by
' comparing the two snapshots. The query methods build a SELECT string, load the result through
' DataResultSet.FillObject, and succeed only when exactly one row comes back. Saving goes through
' the base class. InitSave packs both snapshots into a TBFieldCollection, while Backup, Restore
' and Clear move data between the snapshots.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
Imports DB.Base.Pub.Svc
Imports DB.HIS.AppGlobal.Svc

''' <summary>
''' Only members marked DataMember are serialized by the data contract, so a service caller receives
''' the two private snapshot fields rather than the public properties. This means the dirty baseline
''' travels with the object.
''' </summary>
<DataContractAttribute([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnPaiTransOrgAndBed")> Public Class EnPaiTransOrgAndBed
    Inherits DBOperBase

    ''' <summary>
    ''' Because this is a Structure, assignments such as the one in Backup copy every field. Its
    ''' Equals compares the two values field by field, and that comparison is what the dirty check
    ''' in each setter relies on.
    ''' </summary>
    <DataContractAttribute([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typPaiTransorgandbed")>
    Public Structure typPaiTransorgandbed
        ''' <summary>
        ''' First key column, and the only column matched by both serial-number queries.
        ''' </summary>
        <DataMember()> Public SerialNo As String
        ''' <summary>
        ''' Second key column; together with SerialNo it identifies the single row read by the
        ''' parameterless QueryData.
        ''' </summary>
        <DataMember()> Public RowNo As Integer
        ''' <summary>
        ''' QueryDataForNewAdmit only accepts rows where this value is 0.
        ''' </summary>
        <DataMember()> Public TransType As Integer
        <DataMember()> Public PatiID As String
        ''' <summary>
        ''' This date is kept as a String and is passed to InitSave without the Nothing-to-empty
        ''' substitution used for most text columns.
        ''' </summary>
        <DataMember()> Public Date_Trans As String
        <DataMember()> Public OrgID_Scr As String
        <DataMember()> Public OrgName_Scr As String
        <DataMember()> Public OrgFullPathID_Scr As String
        <DataMember()> Public OrgID_Loc_Scr As String
        <DataMember()> Public OrgName_Loc_Scr As String
        <DataMember()> Public OrgFullPathID_Loc_Scr As String
        <DataMember()> Public BedID_Scr As String
        <DataMember()> Public BedName_Scr As String
        <DataMember()> Public OrgID_Dest As String
        <DataMember()> Public OrgName_Dest As String
        <DataMember()> Public OrgFullPathID_Dest As String
        <DataMember()> Public OrgID_Loc_Dest As String
        <DataMember()> Public OrgName_Loc_Dest As String
        <DataMember()> Public OrgFullPathID_Loc_Dest As String
        <DataMember()> Public BedID_Dest As String
        <DataMember()> Public BedName_Dest As String
        <DataMember()> Public Canc_EmpID As String
        <DataMember()> Public Canc_EmpName As String
        <DataMember()> Public EmpID As String
        <DataMember()> Public EmpName As String
        <DataMember()> Public Receive_EmpID As String
        <DataMember()> Public Receive_EmpName As String
        <DataMember()> Public Date_Receive As String
        <DataMember()> Public Date_Canc As String
        ''' <summary>
        ''' Both serial-number queries only match rows where this value is 0, so changing it alters
        ''' which rows those lookups can find.
        ''' </summary>
        <DataMember()> Public IsReceive As Integer
        <DataMember()> Public Note As String
        <DataMember()> Public CancNote As String
    End Structure

    ''' <summary>
    ''' Holds the current values that all getters read and all setters write.
    ''' </summary>
    <DataMember()> Private mRecord As New typPaiTransorgandbed
    ''' <summary>
    ''' Holds the baseline that setters compare against, that InitSave passes as the old value, and
    ''' that Restore copies back.
    ''' </summary>
    <DataMember()> Private mOldRecord As New typPaiTransorgandbed

    ''' <summary>
    ''' Queries index PKAry by position, so the order matters: PKAry(0) must be SerialNo, because
    ''' QueryData(strSerialNo) compares that column to a serial number. ReDim with an upper bound of
    ''' 1 gives exactly slots 0 and 1.
    ''' </summary>
    Sub New()
        MyBase.New()
        TableName = "Pai_TransOrgAndBed"
        ReDim PKAry(1)
        PKAry(0) = "SerialNo"
        PKAry(1) = "RowNo"
        ' Lists the same two key columns as the selection fields.
        ReDim SelFieldAry(1)
        SelFieldAry(0) = "SerialNo"
        SelFieldAry(1) = "RowNo"
    End Sub

    ''' <summary>
    ''' IsDirty is left as it was. Example: set PatiID so IsDirty becomes True, then call Backup;
    ''' the snapshots are now equal, but IsDirty stays True until the next setter or Restore
    ''' recomputes or resets it.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    ''' <summary>
    ''' Discards every edit made since the last Backup. Once the snapshots are equal again, IsDirty
    ''' is cleared directly instead of being recomputed.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    ''' <summary>
    ''' Always returns True, so the validation step in Save never blocks a save.
    ''' </summary>
    Public Overrides Function Validate() As Boolean

        Return True
    End Function

    ''' <summary>
    ''' Both snapshots return to the structure default, where strings are Nothing and integers are
    ''' 0. RowNo, TransType and IsReceive therefore read 0 after Clear.
    ''' </summary>
    Public Overrides Sub Clear()
        mRecord = New typPaiTransorgandbed
        mOldRecord = New typPaiTransorgandbed
        ResetStatus()
    End Sub

    ''' <summary>
    ''' Matches on SerialNo and IsReceive=0 without regard to RowNo. If two matching rows share the
    ''' serial, the lookup fails.
    ''' </summary>
    Public Overloads Function QueryData(ByVal strSerialNo As String) As Boolean
        Dim BRecord As Boolean
        Dim SQL As String
        Dim rsTmp As New DataResultSet
        ' SQL starts as Nothing, and string concatenation treats Nothing as an empty string.
        SQL = SQL & "Select * From " & TableName
        ' Single quotes in the serial are doubled so the value stays inside the literal. For
        ' example, A'1 becomes 'A''1'.
        SQL = SQL & " Where " & PKAry(0) & "='" & Replace(strSerialNo, "'", "''") & "' and IsReceive=0 "
        ' If GetRs returns False, the row count is never examined and the method returns False.
        BRecord = DataObj.GetRs(SQL, rsTmp)

        If BRecord = True Then
            Select Case rsTmp.RowCount
                Case 1
                    ' Loads the single row into this instance. On failure the result set's error
                    ' text is copied into ErrDes.
                    If rsTmp.FillObject(Me) = True Then
                        BRecord = True
                    Else
                        ErrDes = rsTmp.ErrDes
                        BRecord = False
                    End If
                ' Covers both zero rows and more than one row. In these cases the method returns
                ' False and ErrDes is not set.
                Case Else
                    BRecord = False
            End Select
        Else
            BRecord = False
        End If
        Return BRecord
    End Function
    ''' <summary>
    ''' Follows the same single-row rule and load path as QueryData(strSerialNo), with an extra
    ''' filter of TransType=0.
    ''' </summary>
    Public Function QueryDataForNewAdmit(ByVal SerialNo As String) As Boolean

        Dim BRecord As Boolean
        Dim SQL As String
        Dim rsTmp As New DataResultSet
        SQL = SQL & "Select * From " & TableName
        SQL = SQL & " Where " & PKAry(0) & "='" & Replace(SerialNo, "'", "''") & "' and IsReceive=0 AND TransType=0 "
        BRecord = DataObj.GetRs(SQL, rsTmp)
        If BRecord = True Then
            Select Case rsTmp.RowCount
                Case 1
                    If rsTmp.FillObject(Me) = True Then
                        BRecord = True
                    Else
                        ErrDes = rsTmp.ErrDes
                        BRecord = False
                    End If
                Case Else
                    BRecord = False
            End Select
        Else
            BRecord = False
        End If
        Return BRecord
    End Function
    ''' <summary>
    ''' Reads the key from the current SerialNo and RowNo properties. Set both before calling.
    ''' </summary>
    Public Overloads Overrides Function QueryData() As Boolean

        Dim BRecord As Boolean
        Dim SQL As String

        ' In service-entry mode, SyncDataBeforeQuery runs before the key properties are read into
        ' the SQL.
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If

        Dim rsTmp As New DataResultSet
        SQL = SQL & "Select * From " & TableName
        ' RowNo is appended as an unquoted number. For example, SerialNo S1 and RowNo 2 give:
        ' Where SerialNo='S1' and RowNo=2.
        SQL = SQL & " Where " & PKAry(0) & "='" & Replace(SerialNo, "'", "''") & "' and " & PKAry(1) & "=" & RowNo
        BRecord = DataObj.GetRs(SQL, rsTmp)

        If BRecord = True Then
            Select Case rsTmp.RowCount
                Case 1
                    If rsTmp.FillObject(Me) = True Then
                        BRecord = True
                    Else
                        ErrDes = rsTmp.ErrDes
                        BRecord = False
                    End If
                Case Else
                    BRecord = False
            End Select
        Else
            BRecord = False
        End If
        Return BRecord

    End Function
    ''' <summary>
    ''' Only in service-entry mode does this run SyncDataBeforeSave and Validate first, and a False
    ''' from Validate stops the save. Outside that mode, both steps are skipped and the base save
    ''' runs directly.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Validate() = False Then
                Return False
            End If
        End If
        Return MyBase.Save()
    End Function

    ''' <summary>
    ''' A fresh collection is built on each call, so no fields carry over from an earlier call. Each
    ''' entry gets the column name, the current value, an empty marker ("" for strings,
    ''' Integer.MinValue for integers), the value from mOldRecord, and an Equal select style.
    ''' </summary>
    Protected Overrides Sub InitSave()

        FieldsObj = New TBFieldCollection
        With FieldsObj
            ' IIf replaces Nothing with "" for the current value only. The old value is passed
            ' unchanged, so it can be Nothing, for example after Clear.
            .AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            ' Integers need no Nothing check, since a structure field of type Integer defaults to
            ' 0.
            .AddField("RowNo", mRecord.RowNo, Integer.MinValue, mOldRecord.RowNo, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("TransType", mRecord.TransType, Integer.MinValue, mOldRecord.TransType, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("PatiID", IIf(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            ' Date_Trans is passed without the IIf substitution, so a Nothing value reaches the
            ' collection unchanged. The same applies to Date_Receive and Date_Canc further down.
            .AddField("Date_Trans", mRecord.Date_Trans, "", mOldRecord.Date_Trans, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("OrgID_Scr", IIf(IsNothing(mRecord.OrgID_Scr), "", mRecord.OrgID_Scr), "", mOldRecord.OrgID_Scr, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("OrgName_Scr", IIf(IsNothing(mRecord.OrgName_Scr), "", mRecord.OrgName_Scr), "", mOldRecord.OrgName_Scr, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("OrgFullPathID_Scr", IIf(IsNothing(mRecord.OrgFullPathID_Scr), "", mRecord.OrgFullPathID_Scr), "", mOldRecord.OrgFullPathID_Scr, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("OrgID_Loc_Scr", IIf(IsNothing(mRecord.OrgID_Loc_Scr), "", mRecord.OrgID_Loc_Scr), "", mOldRecord.OrgID_Loc_Scr, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("OrgName_Loc_Scr", IIf(IsNothing(mRecord.OrgName_Loc_Scr), "", mRecord.OrgName_Loc_Scr), "", mOldRecord.OrgName_Loc_Scr, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("OrgFullPathID_Loc_Scr", IIf(IsNothing(mRecord.OrgFullPathID_Loc_Scr), "", mRecord.OrgFullPathID_Loc_Scr), "", mOldRecord.OrgFullPathID_Loc_Scr, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("BedID_Scr", IIf(IsNothing(mRecord.BedID_Scr), "", mRecord.BedID_Scr), "", mOldRecord.BedID_Scr, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("BedName_Scr", IIf(IsNothing(mRecord.BedName_Scr), "", mRecord.BedName_Scr), "", mOldRecord.BedName_Scr, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("OrgID_Dest", IIf(IsNothing(mRecord.OrgID_Dest), "", mRecord.OrgID_Dest), "", mOldRecord.OrgID_Dest, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("OrgName_Dest", IIf(IsNothing(mRecord.OrgName_Dest), "", mRecord.OrgName_Dest), "", mOldRecord.OrgName_Dest, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("OrgFullPathID_Dest", IIf(IsNothing(mRecord.OrgFullPathID_Dest), "", mRecord.OrgFullPathID_Dest), "", mOldRecord.OrgFullPathID_Dest, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("OrgID_Loc_Dest", IIf(IsNothing(mRecord.OrgID_Loc_Dest), "", mRecord.OrgID_Loc_Dest), "", mOldRecord.OrgID_Loc_Dest, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("OrgName_Loc_Dest", IIf(IsNothing(mRecord.OrgName_Loc_Dest), "", mRecord.OrgName_Loc_Dest), "", mOldRecord.OrgName_Loc_Dest, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("OrgFullPathID_Loc_Dest", IIf(IsNothing(mRecord.OrgFullPathID_Loc_Dest), "", mRecord.OrgFullPathID_Loc_Dest), "", mOldRecord.OrgFullPathID_Loc_Dest, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("BedID_Dest", IIf(IsNothing(mRecord.BedID_Dest), "", mRecord.BedID_Dest), "", mOldRecord.BedID_Dest, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("BedName_Dest", IIf(IsNothing(mRecord.BedName_Dest), "", mRecord.BedName_Dest), "", mOldRecord.BedName_Dest, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("Canc_EmpID", IIf(IsNothing(mRecord.Canc_EmpID), "", mRecord.Canc_EmpID), "", mOldRecord.Canc_EmpID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("Canc_EmpName", IIf(IsNothing(mRecord.Canc_EmpName), "", mRecord.Canc_EmpName), "", mOldRecord.Canc_EmpName, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("EmpID", IIf(IsNothing(mRecord.EmpID), "", mRecord.EmpID), "", mOldRecord.EmpID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("EmpName", IIf(IsNothing(mRecord.EmpName), "", mRecord.EmpName), "", mOldRecord.EmpName, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("Receive_EmpID", IIf(IsNothing(mRecord.Receive_EmpID), "", mRecord.Receive_EmpID), "", mOldRecord.Receive_EmpID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("Receive_EmpName", IIf(IsNothing(mRecord.Receive_EmpName), "", mRecord.Receive_EmpName), "", mOldRecord.Receive_EmpName, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("Date_Receive", mRecord.Date_Receive, "", mOldRecord.Date_Receive, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("Date_Canc", mRecord.Date_Canc, "", mOldRecord.Date_Canc, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            ' IsReceive is the column that both serial-number queries filter on.
            .AddField("IsReceive", mRecord.IsReceive, Integer.MinValue, mOldRecord.IsReceive, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("CancNote", IIf(IsNothing(mRecord.CancNote), "", mRecord.CancNote), "", mOldRecord.CancNote, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            ' The collection receives the same key array and table name that the constructor set
            ' up.
            .PKAry = PKAry
            .TableName = TableName
        End With


    End Sub

    ''' <summary>
    ''' This override is empty, so in service-entry mode Save goes straight on to Validate.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()

    End Sub

    ''' <summary>
    ''' Each setter compares against the baseline rather than recording that a write happened.
    ''' Example: after Backup with SerialNo S1, setting S2 makes IsDirty True, and setting S1 again
    ''' makes it False.
    ''' </summary>
    Public Property SerialNo() As String
        Get
            Return mRecord.SerialNo
        End Get
        Set(ByVal Value As String)
            mRecord.SerialNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Part of the key used by the parameterless QueryData; its default after Clear is 0.
    ''' </summary>
    Public Property RowNo() As Integer
        Get
            Return mRecord.RowNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.RowNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' A value other than 0 takes the row out of reach of QueryDataForNewAdmit.
    ''' </summary>
    Public Property TransType() As Integer
        Get
            Return mRecord.TransType
        End Get
        Set(ByVal Value As Integer)
            mRecord.TransType = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PatiID() As String
        Get
            Return mRecord.PatiID
        End Get
        Set(ByVal Value As String)
            mRecord.PatiID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Date_Trans() As String
        Get
            Return mRecord.Date_Trans
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Trans = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_Scr() As String
        Get
            Return mRecord.OrgID_Scr
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Scr = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgName_Scr() As String
        Get
            Return mRecord.OrgName_Scr
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_Scr = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgFullPathID_Scr() As String
        Get
            Return mRecord.OrgFullPathID_Scr
        End Get
        Set(ByVal Value As String)
            mRecord.OrgFullPathID_Scr = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_Loc_Scr() As String
        Get
            Return mRecord.OrgID_Loc_Scr
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Loc_Scr = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgName_Loc_Scr() As String
        Get
            Return mRecord.OrgName_Loc_Scr
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_Loc_Scr = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgFullPathID_Loc_Scr() As String
        Get
            Return mRecord.OrgFullPathID_Loc_Scr
        End Get
        Set(ByVal Value As String)
            mRecord.OrgFullPathID_Loc_Scr = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property BedID_Scr() As String
        Get
            Return mRecord.BedID_Scr
        End Get
        Set(ByVal Value As String)
            mRecord.BedID_Scr = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property BedName_Scr() As String
        Get
            Return mRecord.BedName_Scr
        End Get
        Set(ByVal Value As String)
            mRecord.BedName_Scr = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_Dest() As String
        Get
            Return mRecord.OrgID_Dest
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Dest = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgName_Dest() As String
        Get
            Return mRecord.OrgName_Dest
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_Dest = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgFullPathID_Dest() As String
        Get
            Return mRecord.OrgFullPathID_Dest
        End Get
        Set(ByVal Value As String)
            mRecord.OrgFullPathID_Dest = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_Loc_Dest() As String
        Get
            Return mRecord.OrgID_Loc_Dest
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Loc_Dest = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgName_Loc_Dest() As String
        Get
            Return mRecord.OrgName_Loc_Dest
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_Loc_Dest = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgFullPathID_Loc_Dest() As String
        Get
            Return mRecord.OrgFullPathID_Loc_Dest
        End Get
        Set(ByVal Value As String)
            mRecord.OrgFullPathID_Loc_Dest = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property BedID_Dest() As String
        Get
            Return mRecord.BedID_Dest
        End Get
        Set(ByVal Value As String)
            mRecord.BedID_Dest = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property BedName_Dest() As String
        Get
            Return mRecord.BedName_Dest
        End Get
        Set(ByVal Value As String)
            mRecord.BedName_Dest = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Canc_EmpID() As String
        Get
            Return mRecord.Canc_EmpID
        End Get
        Set(ByVal Value As String)
            mRecord.Canc_EmpID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Canc_EmpName() As String
        Get
            Return mRecord.Canc_EmpName
        End Get
        Set(ByVal Value As String)
            mRecord.Canc_EmpName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID() As String
        Get
            Return mRecord.EmpID
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpName() As String
        Get
            Return mRecord.EmpName
        End Get
        Set(ByVal Value As String)
            mRecord.EmpName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Receive_EmpID() As String
        Get
            Return mRecord.Receive_EmpID
        End Get
        Set(ByVal Value As String)
            mRecord.Receive_EmpID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Receive_EmpName() As String
        Get
            Return mRecord.Receive_EmpName
        End Get
        Set(ByVal Value As String)
            mRecord.Receive_EmpName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Date_Receive() As String
        Get
            Return mRecord.Date_Receive
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Receive = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Date_Canc() As String
        Get
            Return mRecord.Date_Canc
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Canc = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' A value other than 0 takes the row out of reach of both serial-number queries.
    ''' </summary>
    Public Property IsReceive() As Integer
        Get
            Return mRecord.IsReceive
        End Get
        Set(ByVal Value As Integer)
            mRecord.IsReceive = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Note() As String
        Get
            Return mRecord.Note
        End Get
        Set(ByVal Value As String)
            mRecord.Note = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' This property follows the same dirty-check pattern as the others. It is one of the text
    ''' columns that InitSave converts from Nothing to "".
    ''' </summary>
    Public Property CancNote() As String
        Get
            Return mRecord.CancNote
        End Get
        Set(ByVal Value As String)
            mRecord.CancNote = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

End Class
