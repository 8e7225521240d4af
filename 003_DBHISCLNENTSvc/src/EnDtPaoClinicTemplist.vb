' Maps one row of Dt_Pao_Clinic_Templist, keyed by CurDate, RegistID, DateTypeID and RowNo, onto a
' live typDtPaoClinicTemplist record and a backed-up copy. Setters update the live record and
' recompute IsDirty against the copy. QueryData fills the object from the single row matching the
' four keys, and InitSave hands each column's current and prior value to the base save. Validate
' always succeeds and SyncDataBeforeSave is empty, so Save, even for service entries, passes
' straight through to the base save with the caller's RowNo.
Imports DB.Base.AppGlobal.Svc
Imports DB.Base.Data.Svc

<Runtime.Serialization.DataContract([Namespace]:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnDtPaoClinicTemplist")> _
Public Class EnDtPaoClinicTemplist
    Inherits DBOperBase

''' <summary>
''' Live values read by the properties and used as the key values in QueryData.
''' </summary>
<Runtime.Serialization.DataMember()> _
Private mRecord As typDtPaoClinicTemplist

''' <summary>
''' Backup copy used for the dirty check and as each column's prior value in InitSave.
''' </summary>
<Runtime.Serialization.DataMember()> _
Private mOldRecord As typDtPaoClinicTemplist

    ''' <summary>
    ''' Sets table and key names only; both records stay at their structure defaults until a setter,
    ''' Clear or Backup runs.
    ''' </summary>
    Public Sub New()
        TableName = "Dt_Pao_Clinic_Templist"

' QueryData builds its WHERE clause from these entries by position, and the fourth is compared as
' a number.
ReDim PKAry(3)
        PKAry(0) = "CurDate"
        PKAry(1) = "RegistID"
        PKAry(2) = "DateTypeID"
        PKAry(3) = "RowNo"

ReDim SelFieldAry(3)
        SelFieldAry(0) = "CurDate"
        SelFieldAry(1) = "RegistID"
        SelFieldAry(2) = "DateTypeID"
        SelFieldAry(3) = "RowNo"
    End Sub

    Public Overrides Sub Backup()
        ' Structure assignment copies all fields, so later edits to mRecord do not reach the
        ' backup.
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        ' Restores the backed-up values and marks the object clean.
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    ''' <summary>
    ''' No checks are made, so Save never stops here.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Resets both records to defaults, so a following setter compares against an empty record.
    ''' </summary>
    Public Overrides Sub Clear()
        mRecord = New typDtPaoClinicTemplist
        mOldRecord = New typDtPaoClinicTemplist
        ResetStatus()
    End Sub

    ''' <summary>
    ''' Needs all four key properties set. It returns True only when exactly one row matches and
    ''' FillObject succeeds; zero or several rows return False and leave ErrDes unchanged.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        Dim cmdtext As String
        Dim dsRec As New DataResultSet

        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If

        ' Quotes in the text keys are doubled for the SQL literals; RowNo goes in unquoted.
        cmdtext = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(CurDate, "'", "''") & "' and " & PKAry(1) & "='" & Replace(RegistID, "'", "''") & "' and " & PKAry(2) & "='" & Replace(DateTypeID, "'", "''") & "' and " & PKAry(3) & "=" & RowNo
        If Not DataObj.GetRs(cmdtext, dsRec) Then
            Return False
        End If

        If dsRec.RowCount = 1 Then
            If dsRec.FillObject(Me) Then
                Return True
            Else
                Me.ErrDes = dsRec.ErrDes
                Return False
            End If
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Each AddField gets the column name, the current value, a per-type default ("" for text,
    ''' Int32.MinValue for RowNo, StopFlag and UsedFlag) and the backed-up value.
    ''' </summary>
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            .AddField("CurDate", mRecord.CurDate, "", mOldRecord.CurDate)
            ' A Nothing string is sent as ""; CurDate is passed unchanged.
            .AddField("RegistID", IIf(IsNothing(mRecord.RegistID), "", mRecord.RegistID), "", mOldRecord.RegistID)
            .AddField("DateTypeID", IIf(IsNothing(mRecord.DateTypeID), "", mRecord.DateTypeID), "", mOldRecord.DateTypeID)
            .AddField("RowNo", mRecord.RowNo, Int32.MinValue, mOldRecord.RowNo)
            .AddField("EmpID", IIf(IsNothing(mRecord.EmpID), "", mRecord.EmpID), "", mOldRecord.EmpID)
            .AddField("StopFlag", mRecord.StopFlag, Int32.MinValue, mOldRecord.StopFlag)
            .AddField("PlusTypeID", IIf(IsNothing(mRecord.PlusTypeID), "", mRecord.PlusTypeID), "", mOldRecord.PlusTypeID)
            .AddField("PlusID", IIf(IsNothing(mRecord.PlusID), "", mRecord.PlusID), "", mOldRecord.PlusID)
            .AddField("UsedFlag", mRecord.UsedFlag, Int32.MinValue, mOldRecord.UsedFlag)

            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With
    End Sub

''' <summary>
''' Does nothing and does not call the base version.
''' </summary>
Public Overrides Sub SyncDataBeforeSave()
End Sub

''' <summary>
''' Service entries run the empty sync and the always-true Validate, so the result is always that of
''' MyBase.Save.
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

    '### Property Implement ###

    Public Property CurDate() As String
        Get
            Return mRecord.CurDate
        End Get
        Set(ByVal Value As String)
            mRecord.CurDate = Value
            ' Whole-record comparison: reverting a field to its backed-up value makes IsDirty
            ' False again.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RegistID() As String
        Get
            Return mRecord.RegistID
        End Get
        Set(ByVal Value As String)
            mRecord.RegistID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DateTypeID() As String
        Get
            Return mRecord.DateTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.DateTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RowNo() As Int32
        Get
            Return mRecord.RowNo
        End Get
        Set(ByVal Value As Int32)
            mRecord.RowNo = Value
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

    Public Property StopFlag() As Int32
        Get
            Return mRecord.StopFlag
        End Get
        Set(ByVal Value As Int32)
            mRecord.StopFlag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PlusTypeID() As String
        Get
            Return mRecord.PlusTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.PlusTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PlusID() As String
        Get
            Return mRecord.PlusID
        End Get
        Set(ByVal Value As String)
            mRecord.PlusID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property UsedFlag() As Int32
        Get
            Return mRecord.UsedFlag
        End Get
        Set(ByVal Value As Int32)
            mRecord.UsedFlag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Value type, so assignments copy it and Equals compares its field values, which both Backup
    ''' and the setters depend on.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typDtPaoClinicTemplist")> _
    Public Structure typDtPaoClinicTemplist
        <System.Runtime.Serialization.DataMember()> _
        Public CurDate As String
        <System.Runtime.Serialization.DataMember()> _
        Public RegistID As String
        <System.Runtime.Serialization.DataMember()> _
        Public DateTypeID As String
        <System.Runtime.Serialization.DataMember()> _
        Public RowNo As Int32
        <System.Runtime.Serialization.DataMember()> _
        Public EmpID As String
        <System.Runtime.Serialization.DataMember()> _
        Public StopFlag As Int32
        <System.Runtime.Serialization.DataMember()> _
        Public PlusTypeID As String
        <System.Runtime.Serialization.DataMember()> _
        Public PlusID As String
        <System.Runtime.Serialization.DataMember()> _
        Public UsedFlag As Int32
    End Structure
End Class
