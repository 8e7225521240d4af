' Represents one row of Cmo_Ord_Medsheet_Item identified by the pair PRINTID and ORDID, using the
' DBOperBase pattern of a working record, a Backup snapshot and IsDirty recomputed by comparison.
' Only the two key setters recompute IsDirty, and InitSave passes only those two columns, so the
' order name, date, organisation and employee names, note and group name are carried for reading
' and serialization but not written back. QueryData selects by both keys and succeeds only when
' exactly one row matches.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc

<DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT")> _
Public Class EnCmoOrdMedsheetItem
    Inherits DB.Base.Data.Svc.DBOperBase

#Region " data method and property "
    <DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT")> _
    Structure typCmoOrdMedsheetItem

        <DataMember()> _
        Dim PRINTID As String

        <DataMember()> _
        Dim ORDID As String
        <DataMember()> _
        Dim ORDNAME As String
        <DataMember()> _
        Dim ORDDATE As Date
        <DataMember()> _
        Dim ORGNAME_DIAG As String
        <DataMember()> _
        Dim EMPNAME_INPUT As String
        <DataMember()> _
        Dim EMPNAME_DOCT As String
        <DataMember()> _
        Dim ORDNOTE As String
        <DataMember()> _
        Dim ORDGRPNAME As String
    End Structure

    <DataMember()> _
    Private mRecord As New typCmoOrdMedsheetItem
    <DataMember()> _
    Private mOldRecord As New typCmoOrdMedsheetItem

    Public Sub New()
        TableName = "Cmo_Ord_Medsheet_Item"
        ' Key order matters: QueryData pairs PKAry(0) with PRINTID and PKAry(1) with ORDID.
        ReDim PKAry(1)
        PKAry(0) = "PRINTID"
        PKAry(1) = "ORDID"
        ReDim SelFieldAry(1)
        SelFieldAry(0) = "PRINTID"
        SelFieldAry(1) = "ORDID"
    End Sub

    ''' <summary>
    ''' This and the other descriptive setters leave IsDirty alone, so editing only them does not
    ''' mark the object changed.
    ''' </summary>
    Public Property ORDNAME() As String
        Get
            Return mRecord.ORDNAME
        End Get
        Set(ByVal Value As String)
            mRecord.ORDNAME = Value
        End Set
    End Property

    Public Property ORDDATE() As Date
        Get
            Return mRecord.ORDDATE
        End Get
        Set(ByVal Value As Date)
            mRecord.ORDDATE = Value
        End Set
    End Property

    Public Property ORGNAME_DIAG() As String
        Get
            Return mRecord.ORGNAME_DIAG
        End Get
        Set(ByVal Value As String)
            mRecord.ORGNAME_DIAG = Value
        End Set
    End Property

    Public Property EMPNAME_INPUT() As String
        Get
            Return mRecord.EMPNAME_INPUT
        End Get
        Set(ByVal Value As String)
            mRecord.EMPNAME_INPUT = Value
        End Set
    End Property

    Public Property EMPNAME_DOCT() As String
        Get
            Return mRecord.EMPNAME_DOCT
        End Get
        Set(ByVal Value As String)
            mRecord.EMPNAME_DOCT = Value
        End Set
    End Property

    Public Property ORDNOTE() As String
        Get
            Return mRecord.ORDNOTE
        End Get
        Set(ByVal Value As String)
            mRecord.ORDNOTE = Value
        End Set
    End Property

    Public Property ORDGRPNAME() As String
        Get
            Return mRecord.ORDGRPNAME
        End Get
        Set(ByVal Value As String)
            mRecord.ORDGRPNAME = Value
        End Set
    End Property

    Public Overrides Sub Backup()
        ' Copies the whole structure, descriptive fields included, as the baseline for later
        ' comparisons.
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    Public Overrides Sub Clear()
        mRecord = New typCmoOrdMedsheetItem
        mOldRecord = New typCmoOrdMedsheetItem
        ResetStatus()
    End Sub

    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    Public Overrides Function QueryData() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If
        Dim rs As New DataResultSet
        Dim SqlStr As String
        ' Builds the WHERE clause from the key names; PRINTID P1 and ORDID 9 give Where
        ' PRINTID='P1' and ORDID='9', with single quotes in either value doubled.
        SqlStr = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(PRINTID, "'", "''") & "' and " & PKAry(1) & "='" & Replace(ORDID, "'", "''") & "'"
        If DataObj.GetRs(SqlStr, rs) Then
            ' Zero or several matches return False without setting ErrDes.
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
        End If
        Return False
    End Function

    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            ' Nothing keys become empty strings, with an empty string as the third argument and
            ' the snapshot key as the last.
            .AddField("PRINTID", IIf(IsNothing(mRecord.PRINTID), "", mRecord.PRINTID), "", mOldRecord.PRINTID)
            .AddField("ORDID", IIf(IsNothing(mRecord.ORDID), "", mRecord.ORDID), "", mOldRecord.ORDID)
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    Public Overrides Function Save() As Boolean
        ' Syncing and Validate apply only to service entries; other callers go straight to the
        ' base Save.
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then Return False
        End If
        Return MyBase.Save()
    End Function

    Public Overrides Sub SyncDataBeforeSave()

    End Sub

    Public Property PRINTID() As String
        Get
            Return mRecord.PRINTID
        End Get
        Set(ByVal Value As String)
            mRecord.PRINTID = Value
            ' Equals compares the whole structure, so a descriptive field changed earlier also
            ' counts once this setter recomputes IsDirty.
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ORDID() As String
        Get
            Return mRecord.ORDID
        End Get
        Set(ByVal Value As String)
            mRecord.ORDID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
#End Region

End Class
