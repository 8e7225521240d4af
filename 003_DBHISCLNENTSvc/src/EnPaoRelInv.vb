' Maps one row of Pao_Rel_Inv, whose key is the three columns InvTypeID, RekID and InvID. Current
' values are kept in mRecord and a Backup snapshot in mOldRecord. Property setters keep IsDirty
' equal to whether the two differ. QueryData fills the object only when all three key values match
' exactly one row. Under service entry, Save runs the empty SyncDataBeforeSave and the always-true
' Validate before calling the base save.
Imports DB.Base.Data.Svc
Imports System.Runtime.Serialization

<DataContract([Namespace]:="http://schemas.example/DB.HIS.CLN.ENT", Name:="EnPaoRelInv")> _
Public Class EnPaoRelInv
    Inherits DBOperBase


    <DataContract([Namespace]:="http://schemas.example/DB.HIS.CLN.ENT", Name:="typPaoRelInv")> _
    Public Structure typPaoRelInv
        <DataMember()> _
        Public InvTypeID As String
        <DataMember()> _
        Public RekID As String
        <DataMember()> _
        Public InvID As String

    End Structure

    <DataMember()> _
    Private mRecord As New typPaoRelInv
    <DataMember()> _
    Private mOldRecord As New typPaoRelInv

    Public Sub New()
        TableName = "Pao_Rel_Inv"

        ' The order here fixes the order of the WHERE clause in QueryData: PKAry(0) pairs with
        ' InvTypeID, PKAry(1) with RekID and PKAry(2) with InvID.
        ReDim PKAry(2)
        PKAry(0) = "InvTypeID"
        PKAry(1) = "RekID"
        PKAry(2) = "InvID"

        ReDim SelFieldAry(2)
        SelFieldAry(0) = "InvTypeID"
        SelFieldAry(1) = "RekID"
        SelFieldAry(2) = "InvID"
    End Sub

    Public Overrides Sub Backup()
        ' Structure copy, so later setter calls leave this snapshot unchanged.
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        ' Returning to the snapshot makes the records equal, so IsDirty is cleared directly.
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    Public Overrides Function Validate() As Boolean

        Return True
    End Function

    Public Overrides Sub Clear()
        ' Resets both records to defaults, so the next setter compares against an empty snapshot.
        mRecord = New typPaoRelInv
        mOldRecord = New typPaoRelInv
        ResetStatus()
    End Sub

    Public Overrides Function QueryData() As Boolean
        Dim aryData As New DataResultSet
        Dim mySQL As String

        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If

        ' Each key has its apostrophes doubled, and a Nothing key becomes '' in the SQL text. For
        ' example, InvTypeID 1, RekID R1 and InvID I'9 give InvTypeID='1' and RekID='R1' and
        ' InvID='I''9'.
        mySQL = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(InvTypeID, "'", "''") & "' and " & PKAry(1) & "='" & Replace(RekID, "'", "''") & "' and " & PKAry(2) & "='" & Replace(InvID, "'", "''") & "'"
        If DataObj.GetRs(mySQL, aryData) = True Then
            ' Zero or several matches both return False and leave ErrDes untouched.
            If aryData.RowCount = 1 Then
                If aryData.FillObject(Me) = True Then
                    Return True
                Else
                    ErrDes = aryData.ErrDes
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

            ' Nothing key values become empty strings before they are added with their snapshot
            ' values.
            .AddField("InvTypeID", IIf(IsNothing(mRecord.InvTypeID), "", mRecord.InvTypeID), "", mOldRecord.InvTypeID)
            .AddField("RekID", IIf(IsNothing(mRecord.RekID), "", mRecord.RekID), "", mOldRecord.RekID)
            .AddField("InvID", IIf(IsNothing(mRecord.InvID), "", mRecord.InvID), "", mOldRecord.InvID)


            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    ''' <summary>
    ''' Left empty, so the service path adds nothing before Validate.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()

    End Sub

    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Validate() = False Then
                Return False
            End If
        End If

        Return MyBase.Save
    End Function

    ''' <summary>
    ''' Setters keep IsDirty in step with a full comparison against mOldRecord.
    ''' </summary>
    Public Property InvTypeID() As String
        Get
            Return mRecord.InvTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.InvTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property RekID() As String
        Get
            Return mRecord.RekID
        End Get
        Set(ByVal Value As String)
            mRecord.RekID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property InvID() As String
        Get
            Return mRecord.InvID
        End Get
        Set(ByVal Value As String)
            mRecord.InvID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

End Class
