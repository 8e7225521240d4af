' Maps one row of the Pai_Rek table, keyed by RekID, onto a typPaiRek structure held in mRecord,
' and exposes each column as a property. A second copy, mOldRecord, is the baseline: Backup copies
' the current values into it, Restore copies them back, and every property setter recomputes
' IsDirty by comparing the two. QueryData loads the row for the current RekID through the base
' DataObj. InitSave gives the base save logic, through FieldsObj, every column with its current
' and baseline values plus the key and table name. On a service entry, Save first replaces RekID
' with a generated value and runs Validate, and QueryData first calls SyncDataBeforeQuery.
Imports DB.Base.Data.Svc
Imports DB.HIS.AppGlobal.Svc
Imports System.Runtime.Serialization

''' <summary>
''' The data contract Name and Namespace fix how this entity is identified when serialized, so
''' editing them breaks clients built against the existing contract, while renaming the class alone
''' does not.
''' </summary>
<DataContractAttribute([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnPaiRek")> _
Public Class EnPaiRek
    Inherits DBOperBase
#Region "Member Variables"

    ''' <summary>
    ''' Current column values. Because this is a structure, assigning it copies every field, which
    ''' is what lets mOldRecord act as an independent snapshot.
    ''' </summary>
    <DataMemberAttribute()> Private mRecord As typPaiRek
    ''' <summary>
    ''' Baseline from the last Backup. DataMember on a private field still makes
    ''' DataContractSerializer carry it, so the dirty comparison survives a trip between service and
    ''' client.
    ''' </summary>
    <DataMemberAttribute()> Private mOldRecord As typPaiRek
    ''' <summary>
    ''' Record-type flag kept beside the row. It is serialized with the entity but is not among the
    ''' columns InitSave lists, so it is not written to Pai_Rek through FieldsObj.
    ''' </summary>
    <DataMemberAttribute()> Private mTypeRekRecord As PaPubType.enumRecordType
#End Region

#Region "Properties"
    ''' <summary>
    ''' Sets up the base class with the table name and a one-element key array. QueryData reads
    ''' PKAry(0) to build its WHERE clause, so RekID must stay in that slot.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        MyBase.TableName = "Pai_Rek"
        ReDim MyBase.PKAry(0)
        MyBase.PKAry(0) = "RekID"

        ' Set the SELECT statement used by Query functions
        ReDim MyBase.SelFieldAry(0)
        ' QueryData below does not use this list; it selects every column with *.
        MyBase.SelFieldAry(0) = "RekID"
    End Sub

    Public Property TypeRekRecord() As PaPubType.enumRecordType
        Get
            Return mTypeRekRecord
        End Get
        Set(ByVal Value As PaPubType.enumRecordType)
            mTypeRekRecord = Value
        End Set
    End Property
#End Region

#Region "Methods"

    ''' <summary>
    ''' Struct assignment copies all fields, so later setters change mRecord without touching the
    ''' snapshot. IsDirty is left as it was and is only recalculated on the next property set.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    ''' <summary>
    ''' Reverts every column to the snapshot and forces IsDirty off, which matches what the setters
    ''' would compute since both copies are now equal.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        MyBase.IsDirty = False
    End Sub

    ''' <summary>
    ''' Always accepts, so the Validate check in Save never stops a save of this entity.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Both copies go back to the structure's default, with strings Nothing and numbers 0, so they
    ''' compare equal before ResetStatus resets the base status.
    ''' </summary>
    Public Overrides Sub Clear()
        mRecord = CType(Nothing, typPaiRek)
        mOldRecord = CType(Nothing, typPaiRek)

        MyBase.ResetStatus()
    End Sub

    ''' <summary>
    ''' Returns True only when the key finds exactly one row and FillObject copies it into this
    ''' instance. Zero or several rows, or a failed GetRs, return False, and ErrDes is set here only
    ''' when the fill fails.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        Dim rs As New DataResultSet
        Dim SqlStr As String

        If MyBase.IsSvcEntry Then
            Me.SyncDataBeforeQuery()
        End If

        ' Single quotes in the key are doubled to keep the literal intact; for example, RekID A'1
        ' gives Where RekID='A''1'.
        SqlStr = "Select * From " & MyBase.TableName & " Where " + MyBase.PKAry(0) & "='" & Replace(Me.RekID, "'", "''") & "'"

        If MyBase.DataObj.GetRs(SqlStr, rs) Then
            If rs.RowCount = 1 Then
                If rs.FillObject(Me) Then
                    Return True
                Else
                    MyBase.ErrDes = rs.ErrDes
                    Return False
                End If
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Rebuilds FieldsObj from scratch on each call. Each column is added with its current value, a
    ''' per-type value (empty string, Int32.MinValue or Decimal.MinValue), its snapshot value and
    ''' fixed conversion and select options. The key and table name are copied last so the
    ''' collection carries everything the base save reads.
    ''' </summary>
    Protected Overrides Sub InitSave()
        MyBase.FieldsObj = New TBFieldCollection

        With MyBase.FieldsObj
            ' String columns are wrapped in IIf so a Nothing value is handed over as an empty
            ' string; the snapshot value is passed as it stands.
            .AddField("RekID", IIf(IsNothing(mRecord.RekID), "", mRecord.RekID), "", mOldRecord.RekID, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("RekType", (mRecord.RekType), Int32.MinValue, mOldRecord.RekType, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("OrgID_Diag", IIf(IsNothing(mRecord.OrgID_Diag), "", mRecord.OrgID_Diag), "", mOldRecord.OrgID_Diag, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("OrgID_Loc", IIf(IsNothing(mRecord.OrgID_Loc), "", mRecord.OrgID_Loc), "", mOldRecord.OrgID_Loc, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("PatiID", IIf(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            ' Date_Rek, like CancDate, Date_BegRek, Date_EndRek and the two BackCheck columns, is
            ' passed without the IIf, so a Nothing value reaches AddField as Nothing rather than
            ' an empty string.
            .AddField("Date_Rek", (mRecord.Date_Rek), "", mOldRecord.Date_Rek, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            ' Numeric columns pass their value directly, so a cleared record supplies 0 here, not
            ' the MinValue given as the third argument.
            .AddField("Sum_Deposit", (mRecord.Sum_Deposit), Decimal.MinValue, mOldRecord.Sum_Deposit, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("Rek_Pay", (mRecord.Rek_Pay), Decimal.MinValue, mOldRecord.Rek_Pay, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("Sum_Fee", (mRecord.Sum_Fee), Decimal.MinValue, mOldRecord.Sum_Fee, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("Sum_Self", (mRecord.Sum_Self), Decimal.MinValue, mOldRecord.Sum_Self, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("Amount_PayType", (mRecord.Amount_PayType), Decimal.MinValue, mOldRecord.Amount_PayType, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("ResultFlag", (mRecord.ResultFlag), Int32.MinValue, mOldRecord.ResultFlag, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("Amount_Left", (mRecord.Amount_Left), Decimal.MinValue, mOldRecord.Amount_Left, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("EmpID", IIf(IsNothing(mRecord.EmpID), "", mRecord.EmpID), "", mOldRecord.EmpID, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("CancID", IIf(IsNothing(mRecord.CancID), "", mRecord.CancID), "", mOldRecord.CancID, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("CancEmpID", IIf(IsNothing(mRecord.CancEmpID), "", mRecord.CancEmpID), "", mOldRecord.CancEmpID, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("CancDate", (mRecord.CancDate), "", mOldRecord.CancDate, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("CancReason", IIf(IsNothing(mRecord.CancReason), "", mRecord.CancReason), "", mOldRecord.CancReason, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("FootID", IIf(IsNothing(mRecord.FootID), "", mRecord.FootID), "", mOldRecord.FootID, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("PrintTimes", (mRecord.PrintTimes), Int32.MinValue, mOldRecord.PrintTimes, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("SplitFlag", (mRecord.SplitFlag), Int32.MinValue, mOldRecord.SplitFlag, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("SplitType", (mRecord.SplitType), Int32.MinValue, mOldRecord.SplitType, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("ItemLeftFlag", (mRecord.ItemLeftFlag), Int32.MinValue, mOldRecord.ItemLeftFlag, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("Date_BegRek", (mRecord.Date_BegRek), "", mOldRecord.Date_BegRek, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("Date_EndRek", (mRecord.Date_EndRek), "", mOldRecord.Date_EndRek, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("EmpID_BackCheck", (mRecord.EmpID_BackCheck), "", mOldRecord.EmpID_BackCheck, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("EmpName_BackCheck", (mRecord.EmpName_BackCheck), "", mOldRecord.EmpName_BackCheck, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            ' Array assignment shares the base's instance, so the collection sees the single key
            ' column RekID.
            .PKAry = MyBase.PKAry
            .TableName = MyBase.TableName
        End With

    End Sub

    ''' <summary>
    ''' Replaces whatever RekID the caller set with the string GetOperDateTimeString returns for
    ''' this ClientID. Going through the property also recomputes IsDirty.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()

        Me.RekID = PaPubType.GetOperDateTimeString(MyBase.ClientID)
    End Sub

    ''' <summary>
    ''' Only a service entry gets the generated RekID and the Validate check; other callers go
    ''' straight to the base Save with the fields as they are. The sync runs before Validate so
    ''' validation sees the new key.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If MyBase.IsSvcEntry Then
            Me.SyncDataBeforeSave()

            If Not Me.Validate() Then
                Return False
            End If

        End If

        Return MyBase.Save
    End Function

#End Region

#Region "Pai_Rek Fields"
    ''' <summary>
    ''' Every column property follows this pattern: the getter reads mRecord, and the setter writes
    ''' it and then compares the whole structure with the snapshot.
    ''' </summary>
    Public Property RekID() As System.String
        Get
            Return mRecord.RekID
        End Get
        Set(ByVal Value As System.String)
            mRecord.RekID = Value
            ' Structure Equals compares field by field, so IsDirty reflects any differing column,
            ' not just this one. For example, with Sum_Fee backed up as 100, setting it to 120
            ' makes IsDirty True, and setting it back to 100 makes it False again.
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RekType() As System.Int32
        Get
            Return mRecord.RekType
        End Get
        Set(ByVal Value As System.Int32)
            mRecord.RekType = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property SerialNo() As System.String
        Get
            Return mRecord.SerialNo
        End Get
        Set(ByVal Value As System.String)
            mRecord.SerialNo = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_Diag() As System.String
        Get
            Return mRecord.OrgID_Diag
        End Get
        Set(ByVal Value As System.String)
            mRecord.OrgID_Diag = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_Loc() As System.String
        Get
            Return mRecord.OrgID_Loc
        End Get
        Set(ByVal Value As System.String)
            mRecord.OrgID_Loc = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PatiID() As System.String
        Get
            Return mRecord.PatiID
        End Get
        Set(ByVal Value As System.String)
            mRecord.PatiID = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Dates are held as strings and handed to the save as given; nothing in this class parses or
    ''' checks their format.
    ''' </summary>
    Public Property Date_Rek() As System.String
        Get
            Return mRecord.Date_Rek
        End Get
        Set(ByVal Value As System.String)
            mRecord.Date_Rek = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Decimal amounts are copied in and out unchanged; InitSave pairs them with Decimal.MinValue
    ''' as the per-type value.
    ''' </summary>
    Public Property Sum_Deposit() As System.Decimal
        Get
            Return mRecord.Sum_Deposit
        End Get
        Set(ByVal Value As System.Decimal)
            mRecord.Sum_Deposit = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Rek_Pay() As System.Decimal
        Get
            Return mRecord.Rek_Pay
        End Get
        Set(ByVal Value As System.Decimal)
            mRecord.Rek_Pay = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Sum_Fee() As System.Decimal
        Get
            Return mRecord.Sum_Fee
        End Get
        Set(ByVal Value As System.Decimal)
            mRecord.Sum_Fee = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Sum_Self() As System.Decimal
        Get
            Return mRecord.Sum_Self
        End Get
        Set(ByVal Value As System.Decimal)
            mRecord.Sum_Self = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Amount_PayType() As System.Decimal
        Get
            Return mRecord.Amount_PayType
        End Get
        Set(ByVal Value As System.Decimal)
            mRecord.Amount_PayType = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ResultFlag() As System.Int32
        Get
            Return mRecord.ResultFlag
        End Get
        Set(ByVal Value As System.Int32)
            mRecord.ResultFlag = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Amount_Left() As System.Decimal
        Get
            Return mRecord.Amount_Left
        End Get
        Set(ByVal Value As System.Decimal)
            mRecord.Amount_Left = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID() As System.String
        Get
            Return mRecord.EmpID
        End Get
        Set(ByVal Value As System.String)
            mRecord.EmpID = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CancID() As System.String
        Get
            Return mRecord.CancID
        End Get
        Set(ByVal Value As System.String)
            mRecord.CancID = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CancEmpID() As System.String
        Get
            Return mRecord.CancEmpID
        End Get
        Set(ByVal Value As System.String)
            mRecord.CancEmpID = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CancDate() As System.String
        Get
            Return mRecord.CancDate
        End Get
        Set(ByVal Value As System.String)
            mRecord.CancDate = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CancReason() As System.String
        Get
            Return mRecord.CancReason
        End Get
        Set(ByVal Value As System.String)
            mRecord.CancReason = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property FootID() As System.String
        Get
            Return mRecord.FootID
        End Get
        Set(ByVal Value As System.String)
            mRecord.FootID = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Int32 columns such as this one read 0 after Clear, since the structure default is used.
    ''' </summary>
    Public Property PrintTimes() As System.Int32
        Get
            Return mRecord.PrintTimes
        End Get
        Set(ByVal Value As System.Int32)
            mRecord.PrintTimes = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property SplitFlag() As System.Int32
        Get
            Return mRecord.SplitFlag
        End Get
        Set(ByVal Value As System.Int32)
            mRecord.SplitFlag = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property SplitType() As System.Int32
        Get
            Return mRecord.SplitType
        End Get
        Set(ByVal Value As System.Int32)
            mRecord.SplitType = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ItemLeftFlag() As System.Int32
        Get
            Return mRecord.ItemLeftFlag
        End Get
        Set(ByVal Value As System.Int32)
            mRecord.ItemLeftFlag = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Note() As System.String
        Get
            Return mRecord.Note
        End Get
        Set(ByVal Value As System.String)
            mRecord.Note = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Like Date_Rek, this string goes to AddField without the Nothing-to-empty conversion.
    ''' </summary>
    Public Property Date_BegRek() As System.String
        Get
            Return mRecord.Date_BegRek
        End Get
        Set(ByVal Value As System.String)
            mRecord.Date_BegRek = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Date_EndRek() As System.String
        Get
            Return mRecord.Date_EndRek
        End Get
        Set(ByVal Value As System.String)
            mRecord.Date_EndRek = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID_BackCheck() As System.String
        Get
            Return mRecord.EmpID_BackCheck
        End Get
        Set(ByVal Value As System.String)
            mRecord.EmpID_BackCheck = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpName_BackCheck() As System.String
        Get
            Return mRecord.EmpName_BackCheck
        End Get
        Set(ByVal Value As System.String)
            mRecord.EmpName_BackCheck = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Plain value holder whose field names match the Pai_Rek columns named in InitSave. A new
    ''' column needs a field here, a property above and an AddField entry, or it will not be saved.
    ''' </summary>
    <DataContractAttribute([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typPaiRek")> _
    Public Structure typPaiRek

        ''' <summary>
        ''' Key field read by QueryData's WHERE clause and overwritten on service-entry saves.
        ''' </summary>
        <DataMemberAttribute()> Public RekID As System.String
        <DataMemberAttribute()> Public RekType As System.Int32
        <DataMemberAttribute()> Public SerialNo As System.String
        <DataMemberAttribute()> Public OrgID_Diag As System.String
        <DataMemberAttribute()> Public OrgID_Loc As System.String
        <DataMemberAttribute()> Public PatiID As System.String
        ''' <summary>
        ''' Stored as a string, matching the string-typed Date_Rek property and its AddField entry.
        ''' </summary>
        <DataMemberAttribute()> Public Date_Rek As System.String
        <DataMemberAttribute()> Public Sum_Deposit As System.Decimal
        <DataMemberAttribute()> Public Rek_Pay As System.Decimal
        <DataMemberAttribute()> Public Sum_Fee As System.Decimal
        <DataMemberAttribute()> Public Sum_Self As System.Decimal
        <DataMemberAttribute()> Public Amount_PayType As System.Decimal
        <DataMemberAttribute()> Public ResultFlag As System.Int32
        <DataMemberAttribute()> Public Amount_Left As System.Decimal
        <DataMemberAttribute()> Public EmpID As System.String
        <DataMemberAttribute()> Public CancID As System.String
        <DataMemberAttribute()> Public CancEmpID As System.String
        <DataMemberAttribute()> Public CancDate As System.String
        <DataMemberAttribute()> Public CancReason As System.String
        <DataMemberAttribute()> Public FootID As System.String
        <DataMemberAttribute()> Public PrintTimes As System.Int32
        <DataMemberAttribute()> Public SplitFlag As System.Int32
        <DataMemberAttribute()> Public SplitType As System.Int32
        <DataMemberAttribute()> Public ItemLeftFlag As System.Int32
        <DataMemberAttribute()> Public Note As System.String
        <DataMemberAttribute()> Public Date_BegRek As System.String
        <DataMemberAttribute()> Public Date_EndRek As System.String
        <DataMemberAttribute()> Public EmpID_BackCheck As System.String
        <DataMemberAttribute()> Public EmpName_BackCheck As System.String
    End Structure

#End Region

End Class
