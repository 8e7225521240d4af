' Maps one row of Pao_Visit_Rel, identified by a three-column key, onto a serializable DBOperBase
' entity. Setters edit a working structure and recompute IsDirty against a snapshot taken by
' Backup, and Restore and Clear reset the pair. QueryData loads the row matching all three key
' properties, and InitSave gives the base class the field list that Save uses.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc


<DataContractAttribute([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnPaoVisitRel")> _
Public Class EnPaoVisitRel
    Inherits DBOperBase

    ''' <summary>
    ''' The key spans three columns, and ReDim with an upper bound of 2 makes room for exactly three
    ''' names; the order here fixes which key property QueryData pairs with each index.
    ''' </summary>
    Public Sub New()
        Me.TableName = "Pao_Visit_Rel"
        ReDim Me.PKAry(2)
        Me.PKAry(0) = "VisitRelTypeID"
        Me.PKAry(1) = "SerialNo_Main"
        Me.PKAry(2) = "RowNo"

        ReDim Me.SelFieldAry(2)
        Me.SelFieldAry(0) = "VisitRelTypeID"
        Me.SelFieldAry(1) = "SerialNo_Main"
        Me.SelFieldAry(2) = "RowNo"
    End Sub


    <DataContractAttribute([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typPaoVisitRel")> _
    Public Structure typPaoVisitRel
        <DataMember()> Dim VisitRelTypeID As String
        <DataMember()> Dim SerialNo_Main As String
        <DataMember()> Dim RowNo As Integer
        <DataMember()> Dim SerialNo_Sub As String
    End Structure
    ''' <summary>
    ''' Both records are plain structures that start at their defaults and are serialized with the
    ''' entity, so the dirty comparison survives a service round trip.
    ''' </summary>
    <DataMember()> Private mRecord As typPaoVisitRel
    <DataMember()> Private mOldRecord As typPaoVisitRel


    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    ''' <summary>
    ''' Copies the snapshot back over the working record and clears the dirty flag directly, since
    ''' both records are now equal.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    Public Overrides Function Validate() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Assigning Nothing resets both structures to their defaults: strings become Nothing and RowNo
    ''' becomes 0.
    ''' </summary>
    Public Overrides Sub Clear()
        mRecord = Nothing
        mOldRecord = Nothing
        ResetStatus()
    End Sub
    Public Overrides Function QueryData() As Boolean
        Dim strSQL As String
        Dim rs As New DataResultSet

        If Me.IsSvcEntry Then SyncDataBeforeQuery()
        ' Both text key parts have single quotes doubled, while RowNo is an integer and is written
        ' without quotes; for example, type A, main serial S1 and row 3 give VisitRelTypeID='A'
        ' and SerialNo_Main='S1' and RowNo=3.
        strSQL = "Select * From " & Me.TableName & " Where " & _
                             Me.PKAry(0) & "='" & Replace(Me.VisitRelTypeID, "'", "''") & "' and " & _
                             Me.PKAry(1) & "='" & Replace(Me.SerialNo_Main, "'", "''") & "' and " & _
                             Me.PKAry(2) & "=" & Me.RowNo

        If Me.DataObj.GetRs(strSQL, rs) Then
            ' Anything other than exactly one matching row is a failure, and ErrDes is set only
            ' when FillObject fails.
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
        Me.FieldsObj = New TBFieldCollection
        With Me.FieldsObj
            .AddField("VisitRelTypeID", IIf(IsNothing(mRecord.VisitRelTypeID), "", mRecord.VisitRelTypeID), "", mOldRecord.VisitRelTypeID)
            .AddField("SerialNo_Main", IIf(IsNothing(mRecord.SerialNo_Main), "", mRecord.SerialNo_Main), "", mOldRecord.SerialNo_Main)
            ' RowNo passes Integer.MinValue as its third argument, whereas the text columns pass
            ' an empty string and have any Nothing current value replaced with one.
            .AddField("RowNo", mRecord.RowNo, Integer.MinValue, mOldRecord.RowNo)
            .AddField("SerialNo_Sub", IIf(IsNothing(mRecord.SerialNo_Sub), "", mRecord.SerialNo_Sub), "", mOldRecord.SerialNo_Sub)
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With
    End Sub

    Public Overrides Sub SyncDataBeforeSave()
    End Sub
    ''' <summary>
    ''' On the service-entry path, the save stops when Validate returns False; otherwise the call
    ''' goes straight to the base Save.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If Me.IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then Return False
        End If
        Return MyBase.Save
    End Function

    Public Property VisitRelTypeID() As String
        Get
            Return mRecord.VisitRelTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.VisitRelTypeID = Value
            ' Setters compare the whole record with the snapshot, so changing any key part back to
            ' its backed-up value clears IsDirty.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property SerialNo_Main() As String
        Get
            Return mRecord.SerialNo_Main
        End Get
        Set(ByVal Value As String)
            mRecord.SerialNo_Main = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property RowNo() As Integer
        Get
            Return mRecord.RowNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.RowNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property SerialNo_Sub() As String
        Get
            Return mRecord.SerialNo_Sub
        End Get
        Set(ByVal Value As String)
            mRecord.SerialNo_Sub = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
End Class
