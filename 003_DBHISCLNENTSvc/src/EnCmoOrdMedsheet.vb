' Maps one row of Cmo_Ord_Medsheet, keyed by PRINTID, onto a serializable class built on
' DBOperBase. Setters write into the working record mRecord and recompute IsDirty by comparing it
' with the mOldRecord snapshot that Backup takes, so the usual order is QueryData or property
' assignment, then Backup, then edits, then Save or Restore. QueryData reads the row together with
' an organisation name and an employee name from two left joins. InitSave hands the stored columns
' to the base class as current and snapshot values, and both records are serialized, so the
' snapshot travels with the object.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc

<DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT")> _
Public Class EnCmoOrdMedsheet
    Inherits DB.Base.Data.Svc.DBOperBase

#Region " data method and property "
    <DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT")> _
    Structure typCmoOrdMedsheet

        <DataMember()> _
        Dim ROWNO As String

        <DataMember()> _
        Dim ORGID_OUTMED As String

        <DataMember()> _
        Dim WINDOWNO_OUTMED As String

        <DataMember()> _
        Dim EMPID_OUTMED As String

        <DataMember()> _
        Dim EMPID_MEDSHEET As String

        <DataMember()> _
        Dim STATEID As String

        <DataMember()> _
        Dim REKID As String

        <DataMember()> _
        Dim SERIALNO As String

        <DataMember()> _
        Dim OUTMEDDATE As String

        <DataMember()> _
        Dim MEDSHEETDATE As String

        <DataMember()> _
        Dim PRINTID As String
        <DataMember()> _
        Dim ORGNAME_OUTMED As String
        <DataMember()> _
        Dim EMPNAME_MEDSHEET As String

    End Structure

    ''' <summary>
    ''' Working copy read and written by the properties; because the type is a Structure,
    ''' assignments between mRecord and mOldRecord copy all fields instead of sharing one instance.
    ''' </summary>
    <DataMember()> _
    Private mRecord As New typCmoOrdMedsheet
    ''' <summary>
    ''' Comparison baseline for the tracked setters, marked DataMember so it survives serialization
    ''' alongside the current values.
    ''' </summary>
    <DataMember()> _
    Private mOldRecord As New typCmoOrdMedsheet

    ''' <summary>
    ''' PRINTID is the sole key and select field; QueryData's WHERE clause and the PKAry handed over
    ''' in InitSave both rely on this setup.
    ''' </summary>
    Public Sub New()
        TableName = "Cmo_Ord_Medsheet"
        ReDim PKAry(0)
        PKAry(0) = "PRINTID"
        ReDim SelFieldAry(0)
        SelFieldAry(0) = "PRINTID"
    End Sub

    Public Overrides Sub Backup()
        ' Copies the structure, so later setters change only mRecord and the difference shows in
        ' IsDirty; IsDirty itself is not touched here.
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        ' Rolls back every field, including the join-only names, and marks the object clean since
        ' both records are now equal.
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    Public Overrides Sub Clear()
        ' Fresh structures leave every string Nothing; InitSave turns Nothing into an empty string
        ' for all columns except the two dates.
        mRecord = New typCmoOrdMedsheet
        mOldRecord = New typCmoOrdMedsheet
        ResetStatus()
    End Sub

    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    Public Overrides Function QueryData() As Boolean
        ' SyncDataBeforeQuery runs only for service entries.
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If
        Dim rs As New DataResultSet
        ' Single quotes in PRINTID are doubled so the value stays inside its literal, e.g. A'7
        ' becomes 'A''7'. The left joins keep the sheet row even when ORGID_OUTMED or
        ' EMPID_MEDSHEET has no match, in which case that joined name is empty.
        Dim SqlStr As String = "Select Cmo_Ord_Medsheet.*,DT_ORG.ORGNAME AS ORGNAME_OUTMED,DT_EMP.EMPNAME AS EMPNAME_MEDSHEET From Cmo_Ord_Medsheet " & _
        " LEFT JOIN DT_ORG ON Cmo_Ord_Medsheet.ORGID_OUTMED = DT_ORG.ORGID " & _
        " LEFT JOIN DT_EMP ON CMO_ORD_MEDSHEET.EMPID_MEDSHEET = DT_EMP.EMPID " & _
        " Where Cmo_Ord_Medsheet.PRINTID='" & Replace(PRINTID, "'", "''") & "'"
        If DataObj.GetRs(SqlStr, rs) Then
            ' Exactly one row counts as found; zero or several rows return False without setting
            ' ErrDes, and so does a failed GetRs.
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
            ' Each call passes the column name, the current value with Nothing turned into an
            ' empty string, an empty string as the third argument, and the snapshot value.
            .AddField("ROWNO", IIf(IsNothing(mRecord.ROWNO), "", mRecord.ROWNO), "", mOldRecord.ROWNO)
            .AddField("ORGID_OUTMED", IIf(IsNothing(mRecord.ORGID_OUTMED), "", mRecord.ORGID_OUTMED), "", mOldRecord.ORGID_OUTMED)
            .AddField("WINDOWNO_OUTMED", IIf(IsNothing(mRecord.WINDOWNO_OUTMED), "", mRecord.WINDOWNO_OUTMED), "", mOldRecord.WINDOWNO_OUTMED)
            .AddField("EMPID_OUTMED", IIf(IsNothing(mRecord.EMPID_OUTMED), "", mRecord.EMPID_OUTMED), "", mOldRecord.EMPID_OUTMED)
            .AddField("EMPID_MEDSHEET", IIf(IsNothing(mRecord.EMPID_MEDSHEET), "", mRecord.EMPID_MEDSHEET), "", mOldRecord.EMPID_MEDSHEET)
            .AddField("STATEID", IIf(IsNothing(mRecord.STATEID), "", mRecord.STATEID), "", mOldRecord.STATEID)
            .AddField("REKID", IIf(IsNothing(mRecord.REKID), "", mRecord.REKID), "", mOldRecord.REKID)
            .AddField("SERIALNO", IIf(IsNothing(mRecord.SERIALNO), "", mRecord.SERIALNO), "", mOldRecord.SERIALNO)
            ' The two date strings go in as they are, without the Nothing-to-empty conversion used
            ' for the other columns.
            .AddField("OUTMEDDATE", mRecord.OUTMEDDATE, "", mOldRecord.OUTMEDDATE)
            .AddField("MEDSHEETDATE", mRecord.MEDSHEETDATE, "", mOldRecord.MEDSHEETDATE)
            .AddField("PRINTID", IIf(IsNothing(mRecord.PRINTID), "", mRecord.PRINTID), "", mOldRecord.PRINTID)
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    Public Overrides Function Save() As Boolean
        ' Syncing and validation run only for service entries; other callers go straight to the
        ' base Save, and a False from Validate stops before MyBase.Save is reached.
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then Return False
        End If
        Return MyBase.Save()
    End Function

    Public Overrides Sub SyncDataBeforeSave()

    End Sub

    Public Property ROWNO() As String
        Get
            Return mRecord.ROWNO
        End Get
        Set(ByVal Value As String)
            mRecord.ROWNO = Value
            ' Recomputed from a field-by-field comparison rather than set to True, so changing
            ' ROWNO from 3 to 5 and back to 3 after Backup leaves IsDirty False again.
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ORGNAME_OUTMED() As String
        Get
            Return mRecord.ORGNAME_OUTMED
        End Get
        Set(ByVal value As String)
            ' Unlike the stored columns, this setter leaves IsDirty unchanged.
            mRecord.ORGNAME_OUTMED = value
        End Set
    End Property

    Public Property ORGID_OUTMED() As String
        Get
            Return mRecord.ORGID_OUTMED
        End Get
        Set(ByVal Value As String)
            mRecord.ORGID_OUTMED = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property WINDOWNO_OUTMED() As String
        Get
            Return mRecord.WINDOWNO_OUTMED
        End Get
        Set(ByVal Value As String)
            mRecord.WINDOWNO_OUTMED = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property EMPID_OUTMED() As String
        Get
            Return mRecord.EMPID_OUTMED
        End Get
        Set(ByVal Value As String)
            mRecord.EMPID_OUTMED = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property EMPNAME_MEDSHEET() As String
        Get
            Return mRecord.EMPNAME_MEDSHEET
        End Get
        Set(ByVal Value As String)
            ' Join-only value, so assigning it does not recompute IsDirty.
            mRecord.EMPNAME_MEDSHEET = Value
        End Set
    End Property

    Public Property EMPID_MEDSHEET() As String
        Get
            Return mRecord.EMPID_MEDSHEET
        End Get
        Set(ByVal Value As String)
            mRecord.EMPID_MEDSHEET = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property STATEID() As String
        Get
            Return mRecord.STATEID
        End Get
        Set(ByVal Value As String)
            mRecord.STATEID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property REKID() As String
        Get
            Return mRecord.REKID
        End Get
        Set(ByVal Value As String)
            mRecord.REKID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property SERIALNO() As String
        Get
            Return mRecord.SERIALNO
        End Get
        Set(ByVal Value As String)
            mRecord.SERIALNO = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property OUTMEDDATE() As String
        Get
            Return mRecord.OUTMEDDATE
        End Get
        Set(ByVal Value As String)
            mRecord.OUTMEDDATE = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property MEDSHEETDATE() As String
        Get
            Return mRecord.MEDSHEETDATE
        End Get
        Set(ByVal Value As String)
            mRecord.MEDSHEETDATE = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property PRINTID() As String
        Get
            Return mRecord.PRINTID
        End Get
        Set(ByVal Value As String)
            mRecord.PRINTID = Value
            ' The key is tracked like the other stored columns, and QueryData reads this value for
            ' its lookup.
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
#End Region

End Class
