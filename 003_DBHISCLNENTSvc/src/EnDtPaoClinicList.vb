' Maps one row of the Dt_Pao_Clinic_List table, keyed by CurDate, RegistID, DateTypeID and RowNo,
' onto two typDtPaoClinicList records: mRecord holds the live values and mOldRecord holds the last
' backed-up state. Property setters write into mRecord and recompute IsDirty by comparing the two
' records. QueryData loads a row by the four key values. When IsSvcEntry is set, Save first runs
' SyncDataBeforeSave and then Validate, which assigns the next RowNo, before handing off to the
' base save. InitSave gives the base save each column's current and backed-up value.
Imports DB.Base.AppGlobal.Svc
Imports DB.Base.Data.Svc

<Runtime.Serialization.DataContract([Namespace]:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnDtPaoClinicList")> _
Public Class EnDtPaoClinicList
    Inherits DBOperBase

''' <summary>
''' Live values that the properties read and write, and that InitSave sends as the new column
''' values.
''' </summary>
<Runtime.Serialization.DataMember()> _
Private mRecord As typDtPaoClinicList

''' <summary>
''' Copy taken by Backup; setters compare against it for IsDirty, and InitSave passes its fields as
''' the prior values.
''' </summary>
<Runtime.Serialization.DataMember()> _
Private mOldRecord As typDtPaoClinicList

Public Sub New()

        ' Used both in the SQL of Validate and QueryData and copied into FieldsObj by InitSave.
        TableName = "Dt_Pao_Clinic_List"

' QueryData reads these four key columns by position, so PKAry(3) must stay RowNo, the only one
' compared without quotes.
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

' Both records start empty, so the first setter call compares against an all-default record.
mRecord = New typDtPaoClinicList
mOldRecord = New typDtPaoClinicList

ResetStatus()
    End Sub

    ''' <summary>
    ''' typDtPaoClinicList is a structure, so this assignment copies every field, and later setter
    ''' changes leave mOldRecord untouched.
    ''' </summary>
    Public Overrides Sub Backup()
mOldRecord = mRecord
End Sub

Public Overrides Sub Restore()
' Copies the backup back and clears IsDirty, since the two records are now equal.
mRecord = mOldRecord
IsDirty = False
End Sub

    ''' <summary>
    ''' Assigns the next row number within the CurDate/RegistID/DateTypeID group rather than
    ''' checking fields. If the current maximum RowNo is 4, rn is "4" and RowNo becomes 5. When
    ''' GetScalar yields Nothing, RowNo is 0. Any exception, including a failed conversion of rn, is
    ''' stored in ErrDes and returns False, which makes Save stop.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Try
            Dim cmdtext As String
            Dim rn As String

            ' Single quotes in each key are doubled so the values stay inside their SQL string
            ' literals.
            cmdtext = "Select Max(RowNO) From DT_Pao_Clinic_List where CurDate='" & Replace(CurDate, "'", "''") & "' and RegistID='"
            cmdtext = cmdtext & Replace(RegistID, "'", "''") & "' and DateTypeID='" & Replace(DateTypeID, "'", "''") & "'"
            rn = DataObj.GetScalar(cmdtext)
            If Not rn Is Nothing Then
                Me.RowNo = rn + 1
            Else
                Me.RowNo = 0
            End If

            Return True
        Catch ex As Exception
            Me.ErrDes = ex.Message
            Return False
        End Try
    End Function
Public Overrides Sub Clear()
mRecord = New typDtPaoClinicList
mOldRecord = New typDtPaoClinicList
ResetStatus()
End Sub

    ''' <summary>
    ''' Looks up the record by all four key properties, so they must be set first. It returns True
    ''' only if exactly one row comes back and FillObject copies it into this object. Zero or
    ''' several rows return False without setting ErrDes.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        Dim cmdtext As String
        Dim dsRec As New DataResultSet

        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If

        ' RowNo is numeric, so it is appended without quotes.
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
    ''' Builds the column list the base Save works from. Each entry carries the column name, the
    ''' current value, a per-type default ("" for text, Int32.MinValue for integers) and the
    ''' backed-up value.
    ''' </summary>
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            .AddField("CurDate", mRecord.CurDate, "", mOldRecord.CurDate)
            ' Nothing strings are sent as ""; CurDate, ResDate and EditDate are passed as they
            ' are.
            .AddField("RegistID", IIf(IsNothing(mRecord.RegistID), "", mRecord.RegistID), "", mOldRecord.RegistID)
            .AddField("DateTypeID", IIf(IsNothing(mRecord.DateTypeID), "", mRecord.DateTypeID), "", mOldRecord.DateTypeID)
            .AddField("RowNo", mRecord.RowNo, Int32.MinValue, mOldRecord.RowNo)
            .AddField("ResEditTypeID", IIf(IsNothing(mRecord.ResEditTypeID), "", mRecord.ResEditTypeID), "", mOldRecord.ResEditTypeID)
            .AddField("ResDate", mRecord.ResDate, "", mOldRecord.ResDate)
            .AddField("Amount", mRecord.Amount, Int32.MinValue, mOldRecord.Amount)
            .AddField("EmpID", IIf(IsNothing(mRecord.EmpID), "", mRecord.EmpID), "", mOldRecord.EmpID)
            .AddField("EditDate", mRecord.EditDate, "", mOldRecord.EditDate)
            .AddField("ResEditRange", mRecord.ResEditRange, Int32.MinValue, mOldRecord.ResEditRange)
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note)

            ' The key list and table name let the base save locate the row.
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With
    End Sub

Public Overrides Sub SyncDataBeforeSave()
MyBase.SyncDataBeforeSave()
End Sub

''' <summary>
''' For service entries, the sync and then Validate run before the base save, so RowNo is replaced
''' by the next free number; a Validate failure aborts with ErrDes set. Other callers save with
''' whatever RowNo they set.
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
            ' Compares the whole record with the backup, so setting a field back to its backed-up
            ' value clears IsDirty again.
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

    Public Property ResEditTypeID() As String
        Get
            Return mRecord.ResEditTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.ResEditTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ResDate() As String
        Get
            Return mRecord.ResDate
        End Get
        Set(ByVal Value As String)
            mRecord.ResDate = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Amount() As String
        Get
            Return mRecord.Amount
        End Get
        Set(ByVal Value As String)
            mRecord.Amount = Value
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

    Public Property EditDate() As String
        Get
            Return mRecord.EditDate
        End Get
        Set(ByVal Value As String)
            mRecord.EditDate = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ResEditRange() As Int32
        Get
            Return mRecord.ResEditRange
        End Get
        Set(ByVal Value As Int32)
            mRecord.ResEditRange = Value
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
    ''' Value-type record used for both the live and backed-up copies; Equals on it compares field
    ''' values, which the setters' dirty check relies on.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typDtPaoClinicList")> _
    Public Structure typDtPaoClinicList
        <System.Runtime.Serialization.DataMember()> _
        Public CurDate As String
        <System.Runtime.Serialization.DataMember()> _
        Public RegistID As String
        <System.Runtime.Serialization.DataMember()> _
        Public DateTypeID As String
        <System.Runtime.Serialization.DataMember()> _
        Public RowNo As Int32
        <System.Runtime.Serialization.DataMember()> _
        Public ResEditTypeID As String
        <System.Runtime.Serialization.DataMember()> _
        Public ResDate As String
        <System.Runtime.Serialization.DataMember()> _
        Public Amount As Int32
        <System.Runtime.Serialization.DataMember()> _
        Public EmpID As String
        <System.Runtime.Serialization.DataMember()> _
        Public EditDate As String
        <System.Runtime.Serialization.DataMember()> _
        Public ResEditRange As Int32
        <System.Runtime.Serialization.DataMember()> _
        Public Note As String
    End Structure
End Class
