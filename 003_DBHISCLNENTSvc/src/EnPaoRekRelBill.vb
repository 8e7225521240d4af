' Maps one row of Pao_Rek_Rel_Bill, identified by the pair RekID and BillID, using a current
' record and a snapshot record. Setters recompute IsDirty against the snapshot taken by Backup.
' QueryData loads the row matching both key values. InitSave hands both records' values to the
' base save path, which Save reaches after the service-side steps.
Imports DB.Base.Data.Svc
Imports System.Runtime.Serialization

<DataContract([Namespace]:="http://schemas.example/DB.HIS.CLN.ENT", Name:="EnPaoRekRelBill")> _
Public Class EnPaoRekRelBill
    Inherits DBOperBase


    <DataContract([Namespace]:="http://schemas.example/DB.HIS.CLN.ENT", Name:="typPaoRekRelBill")> _
    Public Structure typPaoRekRelBill
        <DataMember()> _
        Public RekID As String
        <DataMember()> _
        Public BillID As String

    End Structure

    <DataMember()> _
    Private mRecord As New typPaoRekRelBill
    <DataMember()> _
    Private mOldRecord As New typPaoRekRelBill

    Public Sub New()
        TableName = "Pao_Rek_Rel_Bill"

        ' There are two key columns, and QueryData uses them in this order: PKAry(0) with RekID
        ' and PKAry(1) with BillID.
        ReDim PKAry(1)
        PKAry(0) = "RekID"
        PKAry(1) = "BillID"

        ReDim SelFieldAry(1)
        SelFieldAry(0) = "RekID"
        SelFieldAry(1) = "BillID"
    End Sub

    Public Overrides Sub Backup()
        ' Structure copy, so later edits to mRecord leave this snapshot unchanged.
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
        mRecord = New typPaoRekRelBill
        mOldRecord = New typPaoRekRelBill
        ResetStatus()
    End Sub

    Public Overrides Function QueryData() As Boolean
        Dim aryData As New DataResultSet
        Dim mySQL As String

        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If

        ' Both values have their quotes doubled and are joined with AND, so a row is found only
        ' when both match. For example, RekID R1 and BillID B'2 give RekID='R1' and BillID='B''2'.
        mySQL = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(RekID, "'", "''") & "' and " & PKAry(1) & "='" & Replace(BillID, "'", "''") & "'"
        If DataObj.GetRs(mySQL, aryData) = True Then
            ' The match must be exactly one row; zero or several rows return False.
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

            ' Nothing keys are stored as empty strings, and the snapshot values are passed
            ' alongside.
            .AddField("RekID", IIf(IsNothing(mRecord.RekID), "", mRecord.RekID), "", mOldRecord.RekID)
            .AddField("BillID", IIf(IsNothing(mRecord.BillID), "", mRecord.BillID), "", mOldRecord.BillID)


            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    ''' <summary>
    ''' Overridden with no body, so under IsSvcEntry Save proceeds straight to Validate.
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
    ''' Each setter recomputes IsDirty by comparing the whole record with the snapshot.
    ''' </summary>
    Public Property RekID() As String
        Get
            Return mRecord.RekID
        End Get
        Set(ByVal Value As String)
            mRecord.RekID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property BillID() As String
        Get
            Return mRecord.BillID
        End Get
        Set(ByVal Value As String)
            mRecord.BillID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

End Class
