' Maps one row of the Pai_Transreport table, keyed by date, transfer type ID and OrgID_TransRep,
' to an editable object that QueryData loads and Save writes back. Live values sit in mRecord and
' the snapshot taken by Backup sits in mOldRecord. Each property setter compares the two to keep
' IsDirty current, and InitSave sends both to a TBFieldCollection for the base save. When
' IsSvcEntry is set, Save first runs SyncDataBeforeSave, which marks the row deleted once the
' quantity is zero or below.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc
Imports DB.His.AppGlobal.Svc
<DataContract(Namespace:="http://ndb.net/DB.HIS.CLN.ENT")> Public Class EnPaiTransreport
    Inherits DBOperBase
    ''' <summary>
    ''' Because this is a structure, assigning it copies all five fields at once, so Backup, Restore
    ''' and Clear each need only one assignment.
    ''' </summary>
    <DataContract(Namespace:="http://ndb.net/DB.HIS.CLN.ENT")> Structure typPaiTransreport
        <DataMember()> Public Date_TransRep As String  '转入转出日期
        <DataMember()> Public TransRepTypeID As String  '转入转出去向ID,转入/转出
        <DataMember()> Public OrgID_TransRep As String  '转入转出去向,代码表：DT_Departs
        <DataMember()> Public OrgName_TransRep As String  '转入转出去向
        <DataMember()> Public TransRepQuan As Integer  '转入转出

    End Structure
    <DataMember()> Private mRecord As New typPaiTransreport
    <DataMember()> Private mOldRecord As New typPaiTransreport
    Public Sub New()
        MyBase.New()
        TableName = "Pai_Transreport"
        ' QueryData reads PKAry(0), PKAry(1) and PKAry(2) by position, so the entries must stay
        ' Date_TransRep, TransRepTypeID and OrgID_TransRep in that order.
        PKAry = New String(2) {"Date_TransRep", "TransRepTypeID", "OrgID_TransRep"}
        'SelFieldAry    Eg: CodeID,CodeDes
        SelFieldAry = New String(2) {"Date_TransRep", "TransRepTypeID", "OrgID_TransRep"}
    End Sub

    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    Public Overrides Sub Clear()
        ' A new structure has Nothing in each string and 0 in TransRepQuan. Putting it in both
        ' records makes the current values and the snapshot compare equal before ResetStatus runs.
        Dim aNullRecord As New typPaiTransreport
        mRecord = aNullRecord
        mOldRecord = aNullRecord
        ResetStatus()
    End Sub
    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    Public Overrides Function QueryData() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If
        Dim ds As New DataResultSet
        Dim aSql As String
        ' The date, type and department values have their single quotes doubled before going
        ' into the literals.
        aSql = "Select * From " & TableName & " Where " & PKAry(0) & _
           "='" & Replace(Date_TransRep, "'", "''") & "' and " & PKAry(1) & _
           "='" & Replace(TransRepTypeID, "'", "''") & "' and " & PKAry(2) & _
           "='" & Replace(OrgID_TransRep, "'", "''") & "'"
        ' Returns True only when GetRs succeeds, exactly one row matches and FillObject copies
        ' that row into this object's properties. A failed query, no match or several matches
        ' return False and leave ErrDes untouched, so ErrDes is set only when filling fails.
        If DataObj.GetRs(aSql, ds) = True Then
            If ds.RowCount = 1 Then
                If ds.FillObject(Me) Then
                    Return True
                Else
                    ErrDes = ds.ErrDes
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
            ' Each column gets its current value, with Nothing strings turned into empty strings.
            ' Next comes an empty string or Integer.MinValue depending on type, then the snapshot
            ' value from mOldRecord.
            .AddField("Date_TransRep", IIf(IsNothing(mRecord.Date_TransRep), "", mRecord.Date_TransRep), "", mOldRecord.Date_TransRep)
            .AddField("TransRepTypeID", IIf(IsNothing(mRecord.TransRepTypeID), "", mRecord.TransRepTypeID), "", mOldRecord.TransRepTypeID)
            .AddField("OrgID_TransRep", IIf(IsNothing(mRecord.OrgID_TransRep), "", mRecord.OrgID_TransRep), "", mOldRecord.OrgID_TransRep)
            .AddField("OrgName_TransRep", IIf(IsNothing(mRecord.OrgName_TransRep), "", mRecord.OrgName_TransRep), "", mOldRecord.OrgName_TransRep)
            .AddField("TransRepQuan", mRecord.TransRepQuan, Integer.MinValue, mOldRecord.TransRepQuan)


            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub


    Public Overrides Function Save() As Boolean
        ' Outside a service entry the sync hook and Validate are skipped and the base save runs
        ' directly. This class's Validate returns True, so the early return is not reached.
        If IsSvcEntry = True Then
            SyncDataBeforeSave()
            If Validate() = False Then
                Return False
            End If
        End If
        Return MyBase.Save()
    End Function
    Public Overrides Sub SyncDataBeforeSave()
        ' A quantity of 0 or less marks the row deleted; for example, TransRepQuan = 0 or -2 sets
        ' IsDeleted. A positive quantity leaves IsDeleted as it was rather than clearing it.
        If Me.TransRepQuan <= 0 Then
            Me.IsDeleted = True
        End If
    End Sub
    '转入转出日期
    Public Property Date_TransRep() As String
        Get
            Return mRecord.Date_TransRep
        End Get
        Set(ByVal Value As String)
            mRecord.Date_TransRep = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '转入转出去向ID,转入/转出
    Public Property TransRepTypeID() As String
        Get
            Return mRecord.TransRepTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.TransRepTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '转入转出去向,代码表：DT_Departs
    Public Property OrgID_TransRep() As String
        Get
            Return mRecord.OrgID_TransRep
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_TransRep = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '转入转出去向
    Public Property OrgName_TransRep() As String
        Get
            Return mRecord.OrgName_TransRep
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_TransRep = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '转入转出
    Public Property TransRepQuan() As Integer
        Get
            Return mRecord.TransRepQuan
        End Get
        Set(ByVal Value As Integer)
            mRecord.TransRepQuan = Value
            ' Equals on the structure compares every field, so undoing an edit clears the flag.
            ' After Backup with TransRepQuan 5, setting 7 makes IsDirty True, and setting 5 again
            ' makes it False.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

End Class
