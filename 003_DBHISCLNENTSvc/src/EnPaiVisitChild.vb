' Maps one child row of Pai_Visit_Child, keyed by SerialNo and ChildNo, to an editable object
' holding name, sex, birth date, length and weight. Live values sit in mRecord and the Backup
' snapshot in mOldRecord. Each setter compares the two to update IsDirty, and Restore copies the
' snapshot back. QueryData loads a single row by both keys, and InitSave lists current and
' snapshot values for the base class's save. Save runs SyncDataBeforeSave and Validate first only
' when IsSvcEntry is set.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc

Imports DB.His.AppGlobal.Svc
<DataContract(Namespace:="http://ndb.net/DB.HIS.CLN.ENT")> Public Class EnPaiVisitChild
    Inherits DBOperBase
    ''' <summary>
    ''' Serialized under the contract name typPaiDiag rather than its own name, so typPaiDiag is the
    ''' name that serialized data for this structure must carry.
    ''' </summary>
    <DataContract(Namespace:="http://ndb.net/DB.HIS.CLN.ENT", Name:="typPaiDiag")> Structure typPaiVisitChild
        <DataMember()> Public SerialNo As String  '综合记录号
        <DataMember()> Public ChildNo As Integer  '序号
        <DataMember()> Public ChildName As String
        <DataMember()> Public SexID As String
        <DataMember()> Public SexName As String
        <DataMember()> Public BirthDate As String
        <DataMember()> Public ChildLength As Decimal
        <DataMember()> Public ChildWeight As Decimal

    End Structure
    ''' <summary>
    ''' Declared without New, but a structure field still starts with Nothing strings and zero
    ''' numbers, so the getters work before Clear or QueryData.
    ''' </summary>
    <DataMember()> Private mRecord As typPaiVisitChild
    <DataMember()> Private mOldRecord As typPaiVisitChild
    Public Sub New()
        MyBase.New()
        TableName = "Pai_Visit_Child"
        PKAry = New String(1) {"SerialNo", "ChildNo"}
        'SelFieldAry    Eg: CodeID,CodeDes
        SelFieldAry = New String(1) {"SerialNo", "ChildNo"}
    End Sub

    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    Public Overrides Sub Clear()
        ' Both records receive the same empty structure, so the current values and the snapshot
        ' compare equal afterwards.
        Dim aNullRecord As New typPaiVisitChild
        mRecord = aNullRecord
        mOldRecord = aNullRecord
        ResetStatus()
    End Sub

    Public Overrides Function QueryData() As Boolean
        Dim ds As New DataResultSet
        Dim aSql As String
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If
        ' PKAry must stay SerialNo then ChildNo, because the first key is quoted as text and the
        ' second is written bare as a number. For example, SerialNo A'1 with ChildNo 2 gives Where
        ' SerialNo='A''1' and ChildNo=2.
        aSql = "Select * From " & TableName & " Where " & PKAry(0) & _
            "='" & Replace(SerialNo, "'", "''") & "' and " & PKAry(1) & _
            "=" & ChildNo
        ' Returns True only for exactly one matching row that FillObject copies in. Zero or
        ' several rows, or a failed query, return False without touching ErrDes.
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
            .AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo)
            ' Numeric columns pass Integer.MinValue or Decimal.MinValue in the slot where string
            ' columns pass an empty string.
            .AddField("ChildNo", mRecord.ChildNo, Integer.MinValue, mOldRecord.ChildNo)
            .AddField("ChildName", IIf(IsNothing(mRecord.ChildName), "", mRecord.ChildName), "", mOldRecord.ChildName)
            .AddField("SexID", IIf(IsNothing(mRecord.SexID), "", mRecord.SexID), "", mOldRecord.SexID)
            .AddField("SexName", IIf(IsNothing(mRecord.SexName), "", mRecord.SexName), "", mOldRecord.SexName)
            ' BirthDate goes in as stored, without the empty-string substitution the other strings
            ' get, so a Nothing birth date reaches the collection as Nothing.
            .AddField("BirthDate", mRecord.BirthDate, "", mOldRecord.BirthDate)
            .AddField("ChildLength", mRecord.ChildLength, Decimal.MinValue, mOldRecord.ChildLength)
            .AddField("ChildWeight", mRecord.ChildWeight, Decimal.MinValue, mOldRecord.ChildWeight)
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub


    Public Overrides Function Save() As Boolean
        ' Only a service entry runs SyncDataBeforeSave and Validate. Validate here returns True,
        ' so the base save decides the result.
        If IsSvcEntry = True Then
            SyncDataBeforeSave()
            If Validate() = False Then
                Return False
            End If
        End If
        Return MyBase.Save()
    End Function

    '综合记录号
    Public Property SerialNo() As String
        Get
            Return mRecord.SerialNo
        End Get
        Set(ByVal Value As String)
            mRecord.SerialNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '序号
    Public Property ChildNo() As Integer
        Get
            Return mRecord.ChildNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.ChildNo = Value
            ' Equals compares the whole structure, so undoing an edit clears the flag. After
            ' Backup with ChildNo 1, setting 2 makes IsDirty True, and setting 1 again makes it
            ' False.
            IsDirty = Not mOldRecord.Equals(mRecord)

        End Set
    End Property

    Public Property ChildName() As String
        Get
            Return mRecord.ChildName
        End Get
        Set(ByVal Value As String)
            mRecord.ChildName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)

        End Set
    End Property

    Public Property SexID() As String
        Get
            Return mRecord.SexID
        End Get
        Set(ByVal Value As String)
            mRecord.SexID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)

        End Set
    End Property

    Public Property SexName() As String
        Get
            Return mRecord.SexName
        End Get
        Set(ByVal Value As String)
            mRecord.SexName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)

        End Set
    End Property

    Public Property BirthDate() As String
        Get
            Return mRecord.BirthDate
        End Get
        Set(ByVal Value As String)
            mRecord.BirthDate = Value
            IsDirty = Not mOldRecord.Equals(mRecord)

        End Set
    End Property

    Public Property ChildLength() As Decimal
        Get
            Return mRecord.ChildLength
        End Get
        Set(ByVal Value As Decimal)
            mRecord.ChildLength = Value
            IsDirty = Not mOldRecord.Equals(mRecord)

        End Set
    End Property

    Public Property ChildWeight() As Decimal
        Get
            Return mRecord.ChildWeight
        End Get
        Set(ByVal Value As Decimal)
            mRecord.ChildWeight = Value
            IsDirty = Not mOldRecord.Equals(mRecord)

        End Set
    End Property
End Class
