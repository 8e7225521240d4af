' Maps one row of Pai_Visit_Field, keyed by SerialNo and RecID, holding a named entry with its
' content and content description, all as strings. Live values sit in mRecord and the Backup
' snapshot in mOldRecord. Each setter compares the two to update IsDirty, while Restore and Clear
' reset them. QueryData loads one row by both keys, and InitSave passes current and snapshot
' values of every column to a TBFieldCollection. Save hands off to the base class after the
' service-entry hook and Validate.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc

<DataContract(Namespace:="http://ndb.net/DB.HIS.CLN.ENT")> Public Class EnPaiVisitField
    Inherits DBOperBase


    ''' <summary>
    ''' All five members are strings, so InitSave replaces Nothing with an empty string for every
    ''' one of them.
    ''' </summary>
    <DataContract(Namespace:="http://ndb.net/DB.HIS.CLN.ENT")> Structure typPaiVisitField
        <DataMember()> Public SerialNo As String  '综合记录号
        <DataMember()> Public RecID As String
        <DataMember()> Public RecName As String
        <DataMember()> Public RecContent As String
        <DataMember()> Public RecContentDes As String
    End Structure
    <DataMember()> Private mRecord As typPaiVisitField
    <DataMember()> Private mOldRecord As typPaiVisitField
    Public Sub New()
        MyBase.New()
        TableName = "Pai_Visit_Field"
        PKAry = New String(1) {"SerialNo", "RecID"}
        'SelFieldAry    Eg: CodeID,CodeDes
        SelFieldAry = New String(1) {"SerialNo", "RecID"}
    End Sub

    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    Public Overrides Sub Restore()
        ' Copies the snapshot back and clears IsDirty directly, since no setter runs to recompute
        ' it.
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    Public Overrides Sub Clear()
        Dim aNullRecord As New typPaiVisitField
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
        ' Both keys are text, so both are quoted, with single quotes doubled; for example, RecID
        ' A'B becomes 'A''B'.
        aSql = "Select * From " & TableName & " Where " & PKAry(0) & _
            "='" & Replace(SerialNo, "'", "''") & "' and " & PKAry(1) & _
            "='" & Replace(RecID, "'", "''") & "'"
        ' Returns True only for exactly one row that FillObject copies in. No match, several
        ' matches or a failed query give False with ErrDes untouched.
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
            .AddField("RecID", IIf(IsNothing(mRecord.RecID), "", mRecord.RecID), "", mOldRecord.RecID)
            .AddField("RecName", IIf(IsNothing(mRecord.RecName), "", mRecord.RecName), "", mOldRecord.RecName)
            .AddField("RecContent", IIf(IsNothing(mRecord.RecContent), "", mRecord.RecContent), "", mOldRecord.RecContent)
            .AddField("RecContentDes", IIf(IsNothing(mRecord.RecContentDes), "", mRecord.RecContentDes), "", mOldRecord.RecContentDes)


            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub


    Public Overrides Function Save() As Boolean
        ' Outside a service entry the hook and Validate are skipped. Validate here returns True,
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

    Public Property RecID() As String
        Get
            Return mRecord.RecID
        End Get
        Set(ByVal Value As String)
            mRecord.RecID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)

        End Set
    End Property

    Public Property RecName() As String
        Get
            Return mRecord.RecName
        End Get
        Set(ByVal Value As String)
            mRecord.RecName = Value
            ' Equals compares every field, so undoing an edit clears the flag. After Backup with
            ' RecName X, setting Y marks the object dirty, and setting X again clears it.
            IsDirty = Not mOldRecord.Equals(mRecord)

        End Set
    End Property

    Public Property RecContent() As String
        Get
            Return mRecord.RecContent
        End Get
        Set(ByVal Value As String)
            mRecord.RecContent = Value
            IsDirty = Not mOldRecord.Equals(mRecord)

        End Set
    End Property

    Public Property RecContentDes() As String
        Get
            Return mRecord.RecContentDes
        End Get
        Set(ByVal Value As String)
            mRecord.RecContentDes = Value
            IsDirty = Not mOldRecord.Equals(mRecord)

        End Set
    End Property

End Class
