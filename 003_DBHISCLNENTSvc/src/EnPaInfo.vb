' Maps one row of the Pa_Info table onto an entity that inherits its query and save plumbing from
' DBOperBase. The column values live in a typPaInfo structure held twice: a working record and a
' snapshot taken by Backup. Each tracked property setter recomputes IsDirty by comparing the two.
' QueryData loads a single row, looked up by clinic card or by PatiID, into the object. Save, for
' a service entry, first runs SyncDataBeforeSave to assign a PatiID through GetNewPatiID and stamp
' server times, then calls the base Save; InitSave builds the column list that pairs each current
' value with its snapshot value.
Option Strict On
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc
''' <summary>
''' Both private record fields below carry DataMember, so a serialized instance carries the working
''' values and the snapshot together, and the dirty baseline stays intact on the other side.
''' </summary>
<System.Runtime.Serialization.DataContract([Namespace]:="http://contracts.example/DB.HIS.CLN.ENT", Name:="EnPaInfo")> _
Public Class EnPaInfo
    Inherits DBOperBase

#Region "Column Members"
    ''' <summary>
    ''' Working copy of the row. Every property reads and writes here, and QueryData's FillObject
    ''' populates the object through those properties.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMember()> _
    Private mRecord As typPaInfo = New typPaInfo()
    ''' <summary>
    ''' Snapshot used as the IsDirty baseline and as the old values in InitSave. Because typPaInfo
    ''' is a Structure, assigning it copies every field, so later edits to mRecord never change this
    ''' copy.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMember()> _
    Private mOldRecord As typPaInfo = New typPaInfo()
#End Region

#Region "Class DB relation define"

    ''' <summary>
    ''' PKAry holds one key column. QueryData uses PKAry(0) for its fallback lookup, and InitSave
    ''' copies PKAry onto the field collection, so both depend on PatiID being the first entry.
    ''' </summary>
    Public Sub New()
        TableName = "Pa_Info"
        PKAry = New String() {"PatiID"}
        SelFieldAry = New String() {"PatiID"}
    End Sub


    ''' <summary>
    ''' CardCode, PayerID, PayerName and OutPatiID setters write mRecord without recomputing
    ''' IsDirty, and InitSave adds no column for them. They are still fields of typPaInfo, though,
    ''' so after one of them changes, the next tracked setter's Equals comparison reports the record
    ''' as dirty even if that setter restores its own field.
    ''' </summary>
    Public Property CardCode() As String
        Get
            Return mRecord.CardCode
        End Get
        Set(ByVal value As String)
            mRecord.CardCode = value
        End Set
    End Property


    Public Property PayerID() As String
        Get
            Return mRecord.PayerID
        End Get
        Set(ByVal value As String)
            mRecord.PayerID = value
        End Set
    End Property

    Public Property PayerName() As String
        Get
            Return mRecord.PayerName
        End Get
        Set(ByVal value As String)
            mRecord.PayerName = value
        End Set
    End Property

    Public Property OutPatiID() As String
        Get
            Return mRecord.OutPatiID
        End Get
        Set(ByVal value As String)
            mRecord.OutPatiID = value
        End Set
    End Property

    ''' <summary>
    ''' Copies the whole structure, so mRecord and mOldRecord compare equal afterwards. IsDirty
    ''' itself is not reset here; it changes on the next tracked setter call or on Restore.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    ''' <summary>
    ''' Copies the snapshot back by value, discarding every change made since Backup, including
    ''' changes to the untracked fields. Clearing IsDirty matches the fact that both records are now
    ''' equal.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    ''' <summary>
    ''' Always returns True, so the Validate check in Save never stops a save of this entity.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Replaces both records with default structures, whose string fields are all Nothing, so the
    ''' empty object and its baseline compare equal before ResetStatus resets the base-class state.
    ''' </summary>
    Public Overrides Sub Clear()
        mRecord = New typPaInfo
        mOldRecord = New typPaInfo
        ResetStatus()
    End Sub

    ''' <summary>
    ''' Builds one SELECT, runs it through DataObj.GetRs and fills this object only when exactly one
    ''' row comes back. A False result comes from a failed query, a row count other than one, or a
    ''' failed FillObject; only the last case copies an error into ErrDes.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        Dim objDs As DataResultSet = New DataResultSet
        If IsSvcEntry Then SyncDataBeforeQuery()
        Dim strWhere As String
        ' Concatenating with "" turns Nothing into an empty string so Length cannot fail. Any
        ' non-empty ClinicCardID takes precedence over PatiID, even when PatiID is also set.
        If (Me.ClinicCardID & "").Length > 0 Then
            ' Single quotes are doubled to keep the value inside the SQL literal. For example, a
            ' card value A'1 becomes the literal 'A''1'.
            strWhere = "Select * From " & TableName & " Where ClinicCardID='" & Me.ClinicCardID.Replace("'", "''") & "'"
        Else
            ' PKAry(0) is PatiID as set in the constructor. A PatiID of Nothing becomes an empty
            ' literal, so the query searches for PatiID=''.
            strWhere = "Select * From " & TableName & " Where " & PKAry(0) & "='" & (Me.PatiID & "").Replace("'", "''") & "'"
        End If
        If DataObj.GetRs(strWhere, objDs) Then
            ' Zero rows and several matching rows are both rejected, so a clinic card shared by
            ' two patients never loads; ErrDes is left unchanged in that case.
            If objDs.RowCount = 1 Then
                If objDs.FillObject(Me) Then
                    Return True
                Else
                    ' Passes the fill error on to the caller through this object's ErrDes.
                    ErrDes = objDs.ErrDes
                    Return False
                End If
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' Rebuilds FieldsObj on each call with one AddField per persisted column. Each call passes the
    ''' column name, the current value, an empty string, the snapshot value, and the two option
    ''' values. For string columns, a current value of Nothing is sent as "", while snapshot values
    ''' are passed as they are and may be Nothing.
    ''' </summary>
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            .AddField("PatiID", IIf(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("IDCardTypeID", IIf(IsNothing(mRecord.IDCardTypeID), "", mRecord.IDCardTypeID), "", mOldRecord.IDCardTypeID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("IDCardTypeName", IIf(IsNothing(mRecord.IDCardTypeName), "", mRecord.IDCardTypeName), "", mOldRecord.IDCardTypeName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("IDCard", IIf(IsNothing(mRecord.IDCard), "", mRecord.IDCard), "", mOldRecord.IDCard, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("PatiName", IIf(IsNothing(mRecord.PatiName), "", mRecord.PatiName), "", mOldRecord.PatiName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("PatiEName", IIf(IsNothing(mRecord.PatiEName), "", mRecord.PatiEName), "", mOldRecord.PatiEName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("InputStr", IIf(IsNothing(mRecord.InputStr), "", mRecord.InputStr), "", mOldRecord.InputStr, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("SexID", IIf(IsNothing(mRecord.SexID), "", mRecord.SexID), "", mOldRecord.SexID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("SexName", IIf(IsNothing(mRecord.SexName), "", mRecord.SexName), "", mOldRecord.SexName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            ' BirthDate, like Date_Create and Date_Update below, is passed without the IIf guard,
            ' so a current value of Nothing reaches AddField unchanged.
            .AddField("BirthDate", mRecord.BirthDate, "", mOldRecord.BirthDate, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("OccupationID", IIf(IsNothing(mRecord.OccupationID), "", mRecord.OccupationID), "", mOldRecord.OccupationID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("OccupationName", IIf(IsNothing(mRecord.OccupationName), "", mRecord.OccupationName), "", mOldRecord.OccupationName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("RegiLocID", IIf(IsNothing(mRecord.RegiLocID), "", mRecord.RegiLocID), "", mOldRecord.RegiLocID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("RegiLocName", IIf(IsNothing(mRecord.RegiLocName), "", mRecord.RegiLocName), "", mOldRecord.RegiLocName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("RegiLocPostCode", IIf(IsNothing(mRecord.RegiLocPostCode), "", mRecord.RegiLocPostCode), "", mOldRecord.RegiLocPostCode, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("MarriedID", IIf(IsNothing(mRecord.MarriedID), "", mRecord.MarriedID), "", mOldRecord.MarriedID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("MarriedName", IIf(IsNothing(mRecord.MarriedName), "", mRecord.MarriedName), "", mOldRecord.MarriedName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("CountryID", IIf(IsNothing(mRecord.CountryID), "", mRecord.CountryID), "", mOldRecord.CountryID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("CountryName", IIf(IsNothing(mRecord.CountryName), "", mRecord.CountryName), "", mOldRecord.CountryName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("NativePlaceID", IIf(IsNothing(mRecord.NativePlaceID), "", mRecord.NativePlaceID), "", mOldRecord.NativePlaceID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("NativePlaceName", IIf(IsNothing(mRecord.NativePlaceName), "", mRecord.NativePlaceName), "", mOldRecord.NativePlaceName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("NationalityID", IIf(IsNothing(mRecord.NationalityID), "", mRecord.NationalityID), "", mOldRecord.NationalityID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("NationalityName", IIf(IsNothing(mRecord.NationalityName), "", mRecord.NationalityName), "", mOldRecord.NationalityName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("RetireTypeID", IIf(IsNothing(mRecord.RetireTypeID), "", mRecord.RetireTypeID), "", mOldRecord.RetireTypeID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("RetireTypename", IIf(IsNothing(mRecord.RetireTypename), "", mRecord.RetireTypename), "", mOldRecord.RetireTypename, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("PatiEmail", IIf(IsNothing(mRecord.PatiEmail), "", mRecord.PatiEmail), "", mOldRecord.PatiEmail, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("FLAreaID", IIf(IsNothing(mRecord.FLAreaID), "", mRecord.FLAreaID), "", mOldRecord.FLAreaID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("FLAreaName", IIf(IsNothing(mRecord.FLAreaName), "", mRecord.FLAreaName), "", mOldRecord.FLAreaName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("FLAddr", IIf(IsNothing(mRecord.FLAddr), "", mRecord.FLAddr), "", mOldRecord.FLAddr, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("FLPostcode", IIf(IsNothing(mRecord.FLPostcode), "", mRecord.FLPostcode), "", mOldRecord.FLPostcode, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("FLTeleNum", IIf(IsNothing(mRecord.FLTeleNum), "", mRecord.FLTeleNum), "", mOldRecord.FLTeleNum, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("EntID", IIf(IsNothing(mRecord.EntID), "", mRecord.EntID), "", mOldRecord.EntID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("EntName", IIf(IsNothing(mRecord.EntName), "", mRecord.EntName), "", mOldRecord.EntName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("EntAddr", IIf(IsNothing(mRecord.EntAddr), "", mRecord.EntAddr), "", mOldRecord.EntAddr, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("EntTeleNum", IIf(IsNothing(mRecord.EntTeleNum), "", mRecord.EntTeleNum), "", mOldRecord.EntTeleNum, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("EntContactor", IIf(IsNothing(mRecord.EntContactor), "", mRecord.EntContactor), "", mOldRecord.EntContactor, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("EntPostCode", IIf(IsNothing(mRecord.EntPostCode), "", mRecord.EntPostCode), "", mOldRecord.EntPostCode, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("CTName", IIf(IsNothing(mRecord.CTName), "", mRecord.CTName), "", mOldRecord.CTName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("CTRoleID", IIf(IsNothing(mRecord.CTRoleID), "", mRecord.CTRoleID), "", mOldRecord.CTRoleID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("CTTeleNum", IIf(IsNothing(mRecord.CTTeleNum), "", mRecord.CTTeleNum), "", mOldRecord.CTTeleNum, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("CTAddr", IIf(IsNothing(mRecord.CTAddr), "", mRecord.CTAddr), "", mOldRecord.CTAddr, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("CTHandset", IIf(IsNothing(mRecord.CTHandset), "", mRecord.CTHandset), "", mOldRecord.CTHandset, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            ' ClinicCardID is persisted here, which lets the clinic-card branch of QueryData find
            ' rows saved by this class.
            .AddField("ClinicCardID", IIf(IsNothing(mRecord.ClinicCardID), "", mRecord.ClinicCardID), "", mOldRecord.ClinicCardID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("AccID", IIf(IsNothing(mRecord.AccID), "", mRecord.AccID), "", mOldRecord.AccID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("ID1_Value", IIf(IsNothing(mRecord.ID1_Value), "", mRecord.ID1_Value), "", mOldRecord.ID1_Value, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("ID2_Value", IIf(IsNothing(mRecord.ID2_Value), "", mRecord.ID2_Value), "", mOldRecord.ID2_Value, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("PatiPayTypeID", IIf(IsNothing(mRecord.PatiPayTypeID), "", mRecord.PatiPayTypeID), "", mOldRecord.PatiPayTypeID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("FullPYCode", IIf(IsNothing(mRecord.FullPYCode), "", mRecord.FullPYCode), "", mOldRecord.FullPYCode, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("CTRoleName", IIf(IsNothing(mRecord.CTRoleName), "", mRecord.CTRoleName), "", mOldRecord.CTRoleName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("Date_Create", mRecord.Date_Create, "", mOldRecord.Date_Create, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("Date_Update", mRecord.Date_Update, "", mOldRecord.Date_Update, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            ' The collection receives the key list and table name alongside the values, so it
            ' holds everything needed for the row's key and target table.
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub
    ''' <summary>
    ''' Prepares the record just before saving: it fills a missing PatiID, then stamps server time.
    ''' The ID step comes first so that a newly assigned ID on an existing record has already made
    ''' it dirty when the update stamp is decided.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
        ' GetNewPatiID can return "" (rule "0", unknown rules, exhausted IDs, or no PatiIDBegin),
        ' in which case PatiID stays empty. The assignment goes through the property, so IsDirty
        ' is recomputed.
        If Me.PatiID Is Nothing OrElse Me.PatiID.Length = 0 Then Me.PatiID = Me.GetNewPatiID
        ' Time is taken from the database server, not the client clock, and stored as text in the
        ' pattern yyyy-MM-dd HH:mm:ss, which is 19 characters.
        Dim strCurrentTime As String = DataObj.GetServerTime("yyyy-MM-dd HH:mm:ss")
        ' New rows get only Date_Create. Existing rows get Date_Update only when IsDirty is True,
        ' so saving an unchanged record keeps its old update stamp.
        If Me.IsNew Then
            Me.Date_Create = strCurrentTime
        Else
            If Me.IsDirty Then Me.Date_Update = strCurrentTime
        End If
    End Sub

    ''' <summary>
    ''' Only service entries are synchronised and validated here. Other callers reach the base Save
    ''' without any ID assignment or time stamps from this class.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If Me.IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then Return False
        End If
        Return MyBase.Save()
    End Function

#End Region

#Region "Properties and methods"

    ''' <summary>
    ''' Each tracked setter stores the value and then sets IsDirty from a full structure comparison.
    ''' ValueType.Equals compares every field, with strings compared by content. For example, with
    ''' PatiName backed up as "A", setting "B" makes IsDirty True, and setting "A" again makes it
    ''' False, provided no other field differs.
    ''' </summary>
    Public Property PatiID() As System.String
        Get
            Return mRecord.PatiID
        End Get
        Set(ByVal value As System.String)
            mRecord.PatiID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property IDCardTypeID() As System.String
        Get
            Return mRecord.IDCardTypeID
        End Get
        Set(ByVal value As System.String)
            mRecord.IDCardTypeID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property IDCardTypeName() As System.String
        Get
            Return mRecord.IDCardTypeName
        End Get
        Set(ByVal value As System.String)
            mRecord.IDCardTypeName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property IDCard() As System.String
        Get
            Return mRecord.IDCard
        End Get
        Set(ByVal value As System.String)
            mRecord.IDCard = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PatiName() As System.String
        Get
            Return mRecord.PatiName
        End Get
        Set(ByVal value As System.String)
            mRecord.PatiName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PatiEName() As System.String
        Get
            Return mRecord.PatiEName
        End Get
        Set(ByVal value As System.String)
            mRecord.PatiEName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property InputStr() As System.String
        Get
            Return mRecord.InputStr
        End Get
        Set(ByVal value As System.String)
            mRecord.InputStr = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property SexID() As System.String
        Get
            Return mRecord.SexID
        End Get
        Set(ByVal value As System.String)
            mRecord.SexID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property SexName() As System.String
        Get
            Return mRecord.SexName
        End Get
        Set(ByVal value As System.String)
            mRecord.SexName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Birth date is kept as text. Nothing here parses or checks its format, and InitSave sends it
    ''' as it is.
    ''' </summary>
    Public Property BirthDate() As System.String
        Get
            Return mRecord.BirthDate
        End Get
        Set(ByVal value As System.String)
            mRecord.BirthDate = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OccupationID() As System.String
        Get
            Return mRecord.OccupationID
        End Get
        Set(ByVal value As System.String)
            mRecord.OccupationID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OccupationName() As System.String
        Get
            Return mRecord.OccupationName
        End Get
        Set(ByVal value As System.String)
            mRecord.OccupationName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RegiLocID() As System.String
        Get
            Return mRecord.RegiLocID
        End Get
        Set(ByVal value As System.String)
            mRecord.RegiLocID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RegiLocName() As System.String
        Get
            Return mRecord.RegiLocName
        End Get
        Set(ByVal value As System.String)
            mRecord.RegiLocName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RegiLocPostCode() As System.String
        Get
            Return mRecord.RegiLocPostCode
        End Get
        Set(ByVal value As System.String)
            mRecord.RegiLocPostCode = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property MarriedID() As System.String
        Get
            Return mRecord.MarriedID
        End Get
        Set(ByVal value As System.String)
            mRecord.MarriedID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property MarriedName() As System.String
        Get
            Return mRecord.MarriedName
        End Get
        Set(ByVal value As System.String)
            mRecord.MarriedName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CountryID() As System.String
        Get
            Return mRecord.CountryID
        End Get
        Set(ByVal value As System.String)
            mRecord.CountryID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CountryName() As System.String
        Get
            Return mRecord.CountryName
        End Get
        Set(ByVal value As System.String)
            mRecord.CountryName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property NativePlaceID() As System.String
        Get
            Return mRecord.NativePlaceID
        End Get
        Set(ByVal value As System.String)
            mRecord.NativePlaceID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property NativePlaceName() As System.String
        Get
            Return mRecord.NativePlaceName
        End Get
        Set(ByVal value As System.String)
            mRecord.NativePlaceName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property NationalityID() As System.String
        Get
            Return mRecord.NationalityID
        End Get
        Set(ByVal value As System.String)
            mRecord.NationalityID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property NationalityName() As System.String
        Get
            Return mRecord.NationalityName
        End Get
        Set(ByVal value As System.String)
            mRecord.NationalityName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RetireTypeID() As System.String
        Get
            Return mRecord.RetireTypeID
        End Get
        Set(ByVal value As System.String)
            mRecord.RetireTypeID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RetireTypename() As System.String
        Get
            Return mRecord.RetireTypename
        End Get
        Set(ByVal value As System.String)
            mRecord.RetireTypename = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PatiEmail() As System.String
        Get
            Return mRecord.PatiEmail
        End Get
        Set(ByVal value As System.String)
            mRecord.PatiEmail = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property FLAreaID() As System.String
        Get
            Return mRecord.FLAreaID
        End Get
        Set(ByVal value As System.String)
            mRecord.FLAreaID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property FLAreaName() As System.String
        Get
            Return mRecord.FLAreaName
        End Get
        Set(ByVal value As System.String)
            mRecord.FLAreaName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property FLAddr() As System.String
        Get
            Return mRecord.FLAddr
        End Get
        Set(ByVal value As System.String)
            mRecord.FLAddr = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property FLPostcode() As System.String
        Get
            Return mRecord.FLPostcode
        End Get
        Set(ByVal value As System.String)
            mRecord.FLPostcode = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property FLTeleNum() As System.String
        Get
            Return mRecord.FLTeleNum
        End Get
        Set(ByVal value As System.String)
            mRecord.FLTeleNum = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EntID() As System.String
        Get
            Return mRecord.EntID
        End Get
        Set(ByVal value As System.String)
            mRecord.EntID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EntName() As System.String
        Get
            Return mRecord.EntName
        End Get
        Set(ByVal value As System.String)
            mRecord.EntName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EntAddr() As System.String
        Get
            Return mRecord.EntAddr
        End Get
        Set(ByVal value As System.String)
            mRecord.EntAddr = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EntTeleNum() As System.String
        Get
            Return mRecord.EntTeleNum
        End Get
        Set(ByVal value As System.String)
            mRecord.EntTeleNum = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EntContactor() As System.String
        Get
            Return mRecord.EntContactor
        End Get
        Set(ByVal value As System.String)
            mRecord.EntContactor = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EntPostCode() As System.String
        Get
            Return mRecord.EntPostCode
        End Get
        Set(ByVal value As System.String)
            mRecord.EntPostCode = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CTName() As System.String
        Get
            Return mRecord.CTName
        End Get
        Set(ByVal value As System.String)
            mRecord.CTName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CTRoleID() As System.String
        Get
            Return mRecord.CTRoleID
        End Get
        Set(ByVal value As System.String)
            mRecord.CTRoleID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CTTeleNum() As System.String
        Get
            Return mRecord.CTTeleNum
        End Get
        Set(ByVal value As System.String)
            mRecord.CTTeleNum = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CTAddr() As System.String
        Get
            Return mRecord.CTAddr
        End Get
        Set(ByVal value As System.String)
            mRecord.CTAddr = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CTHandset() As System.String
        Get
            Return mRecord.CTHandset
        End Get
        Set(ByVal value As System.String)
            mRecord.CTHandset = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' A non-empty value here switches QueryData from the PatiID lookup to the clinic-card lookup.
    ''' </summary>
    Public Property ClinicCardID() As System.String
        Get
            Return mRecord.ClinicCardID
        End Get
        Set(ByVal value As System.String)
            mRecord.ClinicCardID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property AccID() As System.String
        Get
            Return mRecord.AccID
        End Get
        Set(ByVal value As System.String)
            mRecord.AccID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ID1_Value() As System.String
        Get
            Return mRecord.ID1_Value
        End Get
        Set(ByVal value As System.String)
            mRecord.ID1_Value = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ID2_Value() As System.String
        Get
            Return mRecord.ID2_Value
        End Get
        Set(ByVal value As System.String)
            mRecord.ID2_Value = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PatiPayTypeID() As System.String
        Get
            Return mRecord.PatiPayTypeID
        End Get
        Set(ByVal value As System.String)
            mRecord.PatiPayTypeID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property FullPYCode() As System.String
        Get
            Return mRecord.FullPYCode
        End Get
        Set(ByVal value As System.String)
            mRecord.FullPYCode = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CTRoleName() As System.String
        Get
            Return mRecord.CTRoleName
        End Get
        Set(ByVal value As System.String)
            mRecord.CTRoleName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' SyncDataBeforeSave writes this through the property on new records, so the recomputed
    ''' IsDirty becomes True for a new record once the stamp differs from the snapshot.
    ''' </summary>
    Public Property Date_Create() As System.String
        Get
            Return mRecord.Date_Create
        End Get
        Set(ByVal value As System.String)
            mRecord.Date_Create = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Written by SyncDataBeforeSave only for existing records that are already dirty; the write
    ''' goes through the property and recomputes IsDirty.
    ''' </summary>
    Public Property Date_Update() As System.String
        Get
            Return mRecord.Date_Update
        End Get
        Set(ByVal value As System.String)
            mRecord.Date_Update = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property


    ''' <summary>
    ''' Returns a candidate PatiID chosen by the PatiIDIssueRule configuration value: an empty
    ''' string, an operator date-time string, or the next value after the largest existing ID of the
    ''' configured length. An empty result means no ID; a failure while computing the next ID also
    ''' sets ErrDes.
    ''' </summary>
    Public Function GetNewPatiID() As String
        ' Length defaults to "6" when PatiIDLen is not configured. A configured empty value
        ' removes the length filter altogether.
        Dim strLen As String = "6"
        Dim strSendValue As String
        Dim objValue As Object
        Dim strSQL, strCurrentTime, strPatiLen As String
        strPatiLen = ""
        ' Configuration comes from gApp.SysConfigs. Each key is checked with ContainsKey before it
        ' is read, so missing keys fall back to the defaults in this method.
        If gApp.SysConfigs.ContainsKey("PatiIDLen") Then
            strLen = gApp.SysConfigs("PatiIDLen").CfgValue
        End If
        If strLen = "" Then
            strPatiLen = ""
        Else
            ' Builds the length filter in the dialect of DataObj.DBType: Len for MSSQL and Length
            ' for the others listed. For example, PatiIDLen "8" on MSSQL gives " Where
            ' Len(PatiID)=8". A database type not listed leaves the filter empty. The length text
            ' is inserted into the SQL as it is.
            Select Case DataObj.DBType
                Case DataBaseType.MSSQL
                    strPatiLen = " Where Len(PatiID)=" & strLen
                Case DataBaseType.ORACLE
                    strPatiLen = " Where Length(PatiID)=" & strLen
                Case DataBaseType.DB2, DataBaseType.MySql
                    strPatiLen = " Where Length(PatiID)=" & strLen
            End Select
        End If
        ' With no rule configured, the result is the same as rule "1": an operator date-time
        ' string.
        If Not gApp.SysConfigs.ContainsKey("PatiIDIssueRule") Then
            strCurrentTime = PaPubType.GetOperDateTimeString(ClientID)
            Return strCurrentTime
        End If
        ' Rule values are matched as exact strings, so a value such as " 2" with a space falls to
        ' Case Else.
        Select Case gApp.SysConfigs("PatiIDIssueRule").CfgValue
            ' Rule "0" issues no ID, so SyncDataBeforeSave leaves PatiID empty.
            Case "0"
                Return ""
            Case "1"
                ' The string comes from PaPubType.GetOperDateTimeString for this object's ClientID
                ' and is returned without checking it against Pa_Info.
                strCurrentTime = PaPubType.GetOperDateTimeString(ClientID)
                Return strCurrentTime
            Case "2"
                ' Takes the largest PatiID of strLen characters in Pa_Info and derives the
                ' next number from it.
                strSQL = "Select Max(PatiID) From Pa_Info " & strPatiLen
                ' MAX over a text column compares text. Restricting it to one length keeps that
                ' order numeric for all-digit IDs: without the filter, "99" ranks above "100",
                ' while with length 6, "000100" correctly ranks above "000099".
                objValue = DataObj.GetScalar(strSQL)
                ' When the scalar is Nothing, numbering starts from PatiIDBegin if it is
                ' configured, and otherwise no ID is issued.
                If IsNothing(objValue) Then
                    If gApp.SysConfigs.ContainsKey("PatiIDBegin") Then
                        Return gApp.SysConfigs("PatiIDBegin").CfgValue
                    Else
                        Return ""
                    End If
                Else
                    ' MAX over no matching rows yields SQL NULL. If that comes back as DBNull, its
                    ' ToString is empty, so an empty table or no IDs of the configured length also
                    ' lands here and starts from PatiIDBegin.
                    If objValue.ToString = "" Then
                        If gApp.SysConfigs.ContainsKey("PatiIDBegin") Then
                            Return gApp.SysConfigs("PatiIDBegin").CfgValue
                        Else
                            Return ""
                        End If
                    End If

                    Try
                        ' The next ID is derived from the current maximum alone. The result is
                        ' returned without a further check against Pa_Info, so two callers that
                        ' read the same maximum receive the same value.
                        strSendValue = DB.Base.Pub.PubLib.StrGetNextID(objValue.ToString, True)
                    Catch ex As Exception
                        ' Any exception from StrGetNextID is reported through ErrDes as a message
                        ' that includes the configured length, and the caller receives an empty
                        ' ID.
                        ErrDes = strLen & "位患者编码资源用尽,请升级编码位数"
                        Return ""
                    End Try
                    Return strSendValue
                End If
            ' Any other configured rule value issues no ID.
            Case Else
                Return ""
        End Select
    End Function

#End Region

#Region "Column Structure"
    ''' <summary>
    ''' Plain value type holding one Pa_Info row. Being a Structure is what makes Backup and Restore
    ''' copy it by value and lets Equals compare it field by field. DataContract and the DataMember
    ''' fields let it travel inside the serialized EnPaInfo.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataContract([Namespace]:="http://contracts.example/DB.HIS.CLN.ENT", Name:="typPaInfo")> _
    Public Structure typPaInfo
        <Global.System.Runtime.Serialization.DataMember()> _
        Public PatiID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public IDCardTypeID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public IDCardTypeName As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public IDCard As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public PatiName As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public PatiEName As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public InputStr As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public SexID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public SexName As System.String
        ''' <summary>
        ''' Dates are held as strings, like every other field here, so any formatting or conversion
        ''' is left to the database layer and to callers.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMember()> _
        Public BirthDate As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public OccupationID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public OccupationName As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public RegiLocID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public RegiLocName As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public RegiLocPostCode As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public MarriedID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public MarriedName As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public CountryID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public CountryName As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public NativePlaceID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public NativePlaceName As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public NationalityID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public NationalityName As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public RetireTypeID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public RetireTypename As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public PatiEmail As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public FLAreaID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public FLAreaName As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public FLAddr As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public FLPostcode As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public FLTeleNum As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public EntID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public EntName As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public EntAddr As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public EntTeleNum As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public EntContactor As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public EntPostCode As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public CTName As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public CTRoleID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public CTTeleNum As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public CTAddr As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public CTHandset As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public ClinicCardID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public AccID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public ID1_Value As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public ID2_Value As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public PatiPayTypeID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public FullPYCode As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public CTRoleName As System.String
        ''' <summary>
        ''' Holds the server time text written by SyncDataBeforeSave, in the pattern yyyy-MM-dd
        ''' HH:mm:ss.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMember()> _
        Public Date_Create As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public Date_Update As System.String
        '医保接口
        <Global.System.Runtime.Serialization.DataMember()> _
        Public CardCode As System.String
        ''' <summary>
        ''' These last fields belong to the group that starts at CardCode. They are serialized and
        ''' take part in Equals, but InitSave writes none of them and their setters do not update
        ''' IsDirty.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMember()> _
        Public PayerID As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public PayerName As System.String
        <Global.System.Runtime.Serialization.DataMember()> _
        Public OutPatiID As System.String

    End Structure

#End Region

End Class
