' Maps one row of the Pai_Bill table, keyed by BillID, onto a serializable value record and tracks
' edits against a snapshot of that record. Every property setter writes into mRecord and then
' recomputes IsDirty by comparing the whole record with mOldRecord. Backup and Restore copy the
' structure between the two fields. QueryData loads a single row by BillID through DataObj and
' FillObject. Save optionally syncs and validates before deferring to the base Save, and InitSave
' packs each column's current and previous value into FieldsObj together with the key list and
' table name.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
''' <summary>
''' Because the private fields below carry DataMember, a data contract serializer sends both the
''' current record and the snapshot, so edited values and the values they replace travel together.
''' </summary>
<DataContract([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT")> _
Public Class EnPaiBill
    Inherits DBOperBase
    ''' <summary>
    ''' Holds the current column values. typPaiBill is a Structure, so assigning it copies every
    ''' field rather than sharing one instance.
    ''' </summary>
    <DataMember()> Private mRecord As typPaiBill
    ''' <summary>
    ''' Holds the snapshot that every setter compares against to derive IsDirty. InitSave passes it
    ''' as the previous value of each column.
    ''' </summary>
    <DataMember()> Private mOldRecord As typPaiBill
    ''' <summary>
    ''' A protected constructor, so instances come only from this class or derived ones. It names
    ''' the table and sets up one-element key and select-field arrays; QueryData builds its WHERE
    ''' clause from PKAry(0).
    ''' </summary>
    Protected Sub New()
        TableName = "Pai_Bill"
        ReDim PKAry(0)
        PKAry(0) = "BillID"
        ReDim SelFieldAry(0)
        SelFieldAry(0) = "BillID"
    End Sub
    ''' <summary>
    ''' Copies the current record into the snapshot by value, so later setters measure changes from
    ''' this point. IsDirty itself is not touched here; the next setter call recomputes it.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    ''' <summary>
    ''' Reverts the current values to the snapshot. IsDirty can be cleared outright because both
    ''' records are now field-for-field equal.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    ''' <summary>
    ''' Accepts every record, so in Save the validation branch never stops a save while this returns
    ''' True.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Replaces both records with fresh default structures (strings Nothing, numbers zero). The two
    ''' records therefore compare equal, and a following setter reports dirty only for real
    ''' differences.
    ''' </summary>
    Public Overrides Sub Clear()
        mRecord = New typPaiBill
        mOldRecord = New typPaiBill
        ResetStatus()
    End Sub

    ''' <summary>
    ''' Returns True only when the query succeeds, exactly one row matches, and FillObject succeeds.
    ''' ErrDes is set only in the FillObject failure case.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        ' For service entry calls, the base SyncDataBeforeQuery runs before BillID is read into
        ' the SQL text.
        If IsSvcEntry Then SyncDataBeforeQuery()
        Dim rs As New DataResultSet, sql As String
        ' Single quotes in the key are doubled so the literal stays closed. For example, a BillID
        ' of A'7 becomes 'A''7' in the WHERE clause.
        sql = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(BillID, "'", "''") & "'"
        If DataObj.GetRs(sql, rs) Then
            ' Zero rows or several rows both return False here without setting ErrDes, so callers
            ' cannot tell "not found" apart from "ambiguous" through ErrDes.
            If rs.RowCount = 1 Then
                ' FillObject is handed this entity itself, and its own ErrDes is copied over when
                ' it fails.
                If rs.FillObject(Me) = True Then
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

    ''' <summary>
    ''' The order matters: the sync hook runs before Validate, so validation sees the synced values.
    ''' Non-service callers skip both steps and go straight to the base Save.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Validate() = False Then Return False
        End If
        Return MyBase.Save
    End Function

    Protected Overrides Sub InitSave()
        ' A new collection is built on every call, so fields from an earlier save cannot leak into
        ' this one.
        FieldsObj = New TBFieldCollection
        With FieldsObj
            ' String columns turn a Nothing current value into an empty string and pass "" as the
            ' third argument. The old value goes in as it is, so a Nothing in the snapshot is not
            ' converted. IIf evaluates both branches, which is harmless here because neither
            ' branch has side effects.
            .AddField("BillID", IIf(IsNothing(mRecord.BillID), "", mRecord.BillID), "", mOldRecord.BillID)
            ' Date_Bill is passed without the IsNothing check the other string columns get, so a
            ' Nothing current value reaches AddField unchanged. Date_Rek below is handled the same
            ' way, while Date_Charge is checked.
            .AddField("Date_Bill", mRecord.Date_Bill, "", mOldRecord.Date_Bill)
            .AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo)
            .AddField("PatiID", IIf(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID)
            ' Int32 columns omit the third argument, so whatever default AddField declares for it
            ' applies.
            .AddField("ChildNo", mRecord.ChildNo, , mOldRecord.ChildNo)
            .AddField("OrgID_Diag", IIf(IsNothing(mRecord.OrgID_Diag), "", mRecord.OrgID_Diag), "", mOldRecord.OrgID_Diag)

            .AddField("OrgFullPathID_Diag", IIf(IsNothing(mRecord.OrgFullPathID_Diag), "", mRecord.OrgFullPathID_Diag), "", mOldRecord.OrgFullPathID_Diag)

            .AddField("OrgID_Loc", IIf(IsNothing(mRecord.OrgID_Loc), "", mRecord.OrgID_Loc), "", mOldRecord.OrgID_Loc)

            .AddField("OrgFullPathID_Loc", IIf(IsNothing(mRecord.OrgFullPathID_Loc), "", mRecord.OrgFullPathID_Loc), "", mOldRecord.OrgFullPathID_Loc)

            .AddField("OrgID_Ord", IIf(IsNothing(mRecord.OrgID_Ord), "", mRecord.OrgID_Ord), "", mOldRecord.OrgID_Ord)

            .AddField("OrgFullPathID_Ord", IIf(IsNothing(mRecord.OrgFullPathID_Ord), "", mRecord.OrgFullPathID_Ord), "", mOldRecord.OrgFullPathID_Ord)

            .AddField("OrgID_Exec", IIf(IsNothing(mRecord.OrgID_Exec), "", mRecord.OrgID_Exec), "", mOldRecord.OrgID_Exec)

            .AddField("OrgFullPathID_Exec", IIf(IsNothing(mRecord.OrgFullPathID_Exec), "", mRecord.OrgFullPathID_Exec), "", mOldRecord.OrgFullPathID_Exec)

            .AddField("OrgID_Chg", IIf(IsNothing(mRecord.OrgID_Chg), "", mRecord.OrgID_Chg), "", mOldRecord.OrgID_Chg)

            .AddField("ApplyType", mRecord.ApplyType, , mOldRecord.ApplyType)

            .AddField("ApplyID", IIf(IsNothing(mRecord.ApplyID), "", mRecord.ApplyID), "", mOldRecord.ApplyID)

            .AddField("OrgFullPathID_Chg", IIf(IsNothing(mRecord.OrgFullPathID_Chg), "", mRecord.OrgFullPathID_Chg), "", mOldRecord.OrgFullPathID_Chg)

            .AddField("EmpID_Bill", IIf(IsNothing(mRecord.EmpID_Bill), "", mRecord.EmpID_Bill), "", mOldRecord.EmpID_Bill)

            .AddField("EmpID_Doct", IIf(IsNothing(mRecord.EmpID_Doct), "", mRecord.EmpID_Doct), "", mOldRecord.EmpID_Doct)

            .AddField("EmpID_Nurs", IIf(IsNothing(mRecord.EmpID_Nurs), "", mRecord.EmpID_Nurs), "", mOldRecord.EmpID_Nurs)

            .AddField("OrdID", IIf(IsNothing(mRecord.OrdID), "", mRecord.OrdID), "", mOldRecord.OrdID)

            .AddField("OrdRowNo", mRecord.OrdRowNo, , mOldRecord.OrdRowNo)

            .AddField("ItemID", IIf(IsNothing(mRecord.ItemID), "", mRecord.ItemID), "", mOldRecord.ItemID)

            .AddField("ItemName", IIf(IsNothing(mRecord.ItemName), "", mRecord.ItemName), "", mOldRecord.ItemName)

            .AddField("ItemSpec", IIf(IsNothing(mRecord.ItemSpec), "", mRecord.ItemSpec), "", mOldRecord.ItemSpec)

            .AddField("UnitName", IIf(IsNothing(mRecord.UnitName), "", mRecord.UnitName), "", mOldRecord.UnitName)

            ' Decimal columns pass Decimal.MinValue as the third argument instead of "".
            .AddField("Factor", mRecord.Factor, Decimal.MinValue, mOldRecord.Factor)

            .AddField("RetailFactor ", mRecord.RetailFactor, Decimal.MinValue, mOldRecord.RetailFactor)

            .AddField("Quantity", mRecord.Quantity, Decimal.MinValue, mOldRecord.Quantity)

            .AddField("UnitQuantity", mRecord.UnitQuantity, Decimal.MinValue, mOldRecord.UnitQuantity)
            .AddField("ExecQuantity", mRecord.ExecQuantity, Decimal.MinValue, mOldRecord.ExecQuantity)
            .AddField("SalesPrice", mRecord.SalesPrice, Decimal.MinValue, mOldRecord.SalesPrice)
            .AddField("Amount_Tot", mRecord.Amount_Tot, Decimal.MinValue, mOldRecord.Amount_Tot)
            .AddField("Amount_Pati", mRecord.Amount_Pati, Decimal.MinValue, mOldRecord.Amount_Pati)
            .AddField("Amount_PayType", mRecord.Amount_PayType, Decimal.MinValue, mOldRecord.Amount_PayType)
            .AddField("OutTakeFlag", mRecord.OutTakeFlag, , mOldRecord.OutTakeFlag)
            .AddField("ExecFlag", mRecord.ExecFlag, , mOldRecord.ExecFlag)
            .AddField("RekID", IIf(IsNothing(mRecord.RekID), "", mRecord.RekID), "", mOldRecord.RekID)
            .AddField("ApportID", IIf(IsNothing(mRecord.ApportID), "", mRecord.ApportID), "", mOldRecord.ApportID)
            .AddField("Date_Rek", mRecord.Date_Rek, "", mOldRecord.Date_Rek)
            .AddField("BillIDNeg", IIf(IsNothing(mRecord.BillIDNeg), "", mRecord.BillIDNeg), "", mOldRecord.BillIDNeg)
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note)
            .AddField("BillIDAutoStatus", mRecord.BillIDAutoStatus, , mOldRecord.BillIDAutoStatus)
            .AddField("Date_Charge", IIf(IsNothing(mRecord.Date_Charge), "", mRecord.Date_Charge), "", mOldRecord.Date_Charge)
            ' The key array is assigned by reference, so FieldsObj shares the same array instance
            ' as this entity. The key list and the table name are attached after all the fields
            ' have been added.
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    ''' <summary>
    ''' An empty override, so the sync step in Save does nothing for this entity.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()

    End Sub

    ''' <summary>
    ''' Because this is a value type containing reference fields, Equals compares it field by field.
    ''' Strings are compared by content, so Nothing and "" count as different. For example, after
    ''' Clear, setting Note to "" marks the entity dirty even though nothing visible changed.
    ''' </summary>
    <DataContract([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT")> _
    Public Structure typPaiBill
        ''' <summary>
        ''' The key column: QueryData looks rows up by this value, and the constructor lists it in
        ''' PKAry.
        ''' </summary>
        <DataMember()> Public BillID As String
        <DataMember()> Public Date_Bill As String
        <DataMember()> Public SerialNo As String
        <DataMember()> Public PatiID As String
        <DataMember()> Public ChildNo As Int32
        <DataMember()> Public OrgID_Diag As String
        <DataMember()> Public OrgFullPathID_Diag As String
        <DataMember()> Public OrgID_Loc As String
        <DataMember()> Public OrgFullPathID_Loc As String
        <DataMember()> Public OrgID_Ord As String
        <DataMember()> Public OrgFullPathID_Ord As String
        <DataMember()> Public OrgID_Exec As String
        <DataMember()> Public OrgFullPathID_Exec As String
        <DataMember()> Public OrgID_Chg As String
        <DataMember()> Public ApplyType As Int32
        <DataMember()> Public ApplyID As String
        <DataMember()> Public OrgFullPathID_Chg As String
        <DataMember()> Public EmpID_Bill As String
        <DataMember()> Public EmpID_Doct As String
        <DataMember()> Public EmpID_Nurs As String
        <DataMember()> Public OrdID As String
        <DataMember()> Public OrdRowNo As Int32
        <DataMember()> Public ItemID As String
        <DataMember()> Public ItemName As String
        <DataMember()> Public ItemSpec As String
        <DataMember()> Public UnitName As String
        <DataMember()> Public Factor As Decimal
        <DataMember()> Public RetailFactor As Decimal
        <DataMember()> Public Quantity As Decimal
        <DataMember()> Public UnitQuantity As Decimal
        <DataMember()> Public ExecQuantity As Decimal
        <DataMember()> Public SalesPrice As Decimal
        <DataMember()> Public Amount_Tot As Decimal
        <DataMember()> Public Amount_Pati As Decimal
        <DataMember()> Public Amount_PayType As Decimal
        <DataMember()> Public OutTakeFlag As Int32
        <DataMember()> Public ExecFlag As Int32
        <DataMember()> Public RekID As String
        <DataMember()> Public Date_Rek As String
        <DataMember()> Public ApportID As String
        <DataMember()> Public BillIDNeg As String
        <DataMember()> Public Note As String
        <DataMember()> Public BillIDAutoStatus As Int32
        <DataMember()> Public Date_Charge As String
    End Structure

    ''' <summary>
    ''' Changing BillID changes which row a later QueryData will load.
    ''' </summary>
    Public Property BillID() As String
        Get
            Return mRecord.BillID
        End Get
        Set(ByVal Value As String)
            mRecord.BillID = Value
            ' The whole record is compared, not just this field, so IsDirty reflects all pending
            ' edits. For example, with the snapshot ChildNo at 0, setting it to 2 gives True, and
            ' setting it back to 0 gives False again, provided no other field differs.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Date_Bill() As String
        Get
            Return mRecord.Date_Bill
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Bill = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property SerialNo() As String
        Get
            Return mRecord.SerialNo
        End Get
        Set(ByVal Value As String)
            mRecord.SerialNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property PatiID() As String
        Get
            Return mRecord.PatiID
        End Get
        Set(ByVal Value As String)
            mRecord.PatiID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    ''' <summary>
    ''' Like every setter here, this one runs a full 44-field comparison on each assignment, so
    ''' setting many properties in a row repeats that work each time.
    ''' </summary>
    Public Property ChildNo() As Int32
        Get
            Return mRecord.ChildNo
        End Get
        Set(ByVal Value As Int32)
            mRecord.ChildNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_Diag() As String
        Get
            Return mRecord.OrgID_Diag
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Diag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgFullPathID_Diag() As String
        Get
            Return mRecord.OrgFullPathID_Diag
        End Get
        Set(ByVal Value As String)
            mRecord.OrgFullPathID_Diag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_Loc() As String
        Get
            Return mRecord.OrgID_Loc
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Loc = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgFullPathID_Loc() As String
        Get
            Return mRecord.OrgFullPathID_Loc
        End Get
        Set(ByVal Value As String)
            mRecord.OrgFullPathID_Loc = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_Ord() As String
        Get
            Return mRecord.OrgID_Ord
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Ord = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgFullPathID_Ord() As String
        Get
            Return mRecord.OrgFullPathID_Ord
        End Get
        Set(ByVal Value As String)
            mRecord.OrgFullPathID_Ord = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_Exec() As String
        Get
            Return mRecord.OrgID_Exec
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Exec = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgFullPathID_Exec() As String
        Get
            Return mRecord.OrgFullPathID_Exec
        End Get
        Set(ByVal Value As String)
            mRecord.OrgFullPathID_Exec = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_Chg() As String
        Get
            Return mRecord.OrgID_Chg
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Chg = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Int32 columns such as this default to zero after Clear, so assigning zero to a cleared
    ''' record leaves IsDirty False.
    ''' </summary>
    Public Property ApplyType() As Int32
        Get
            Return mRecord.ApplyType
        End Get
        Set(ByVal Value As Int32)
            mRecord.ApplyType = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ApplyID() As String
        Get
            Return mRecord.ApplyID
        End Get
        Set(ByVal Value As String)
            mRecord.ApplyID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgFullPathID_Chg() As String
        Get
            Return mRecord.OrgFullPathID_Chg
        End Get
        Set(ByVal Value As String)
            mRecord.OrgFullPathID_Chg = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID_Bill() As String
        Get
            Return mRecord.EmpID_Bill
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Bill = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID_Doct() As String
        Get
            Return mRecord.EmpID_Doct
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Doct = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID_Nurs() As String
        Get
            Return mRecord.EmpID_Nurs
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Nurs = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrdID() As String
        Get
            Return mRecord.OrdID
        End Get
        Set(ByVal Value As String)
            mRecord.OrdID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrdRowNo() As Int32
        Get
            Return mRecord.OrdRowNo
        End Get
        Set(ByVal Value As Int32)
            mRecord.OrdRowNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' String properties return Nothing after Clear until they are assigned; InitSave then writes
    ''' them as empty strings.
    ''' </summary>
    Public Property ItemID() As String
        Get
            Return mRecord.ItemID
        End Get
        Set(ByVal Value As String)
            mRecord.ItemID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ItemName() As String
        Get
            Return mRecord.ItemName
        End Get
        Set(ByVal Value As String)
            mRecord.ItemName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ItemSpec() As String
        Get
            Return mRecord.ItemSpec
        End Get
        Set(ByVal Value As String)
            mRecord.ItemSpec = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property UnitName() As String
        Get
            Return mRecord.UnitName
        End Get
        Set(ByVal Value As String)
            mRecord.UnitName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Factor() As Decimal
        Get
            Return mRecord.Factor
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Factor = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RetailFactor() As Decimal
        Get
            Return mRecord.RetailFactor
        End Get
        Set(ByVal Value As Decimal)
            mRecord.RetailFactor = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' A Decimal set here is written by InitSave together with Decimal.MinValue as AddField's third
    ''' argument.
    ''' </summary>
    Public Property Quantity() As Decimal
        Get
            Return mRecord.Quantity
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Quantity = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property UnitQuantity() As Decimal
        Get
            Return mRecord.UnitQuantity
        End Get
        Set(ByVal Value As Decimal)
            mRecord.UnitQuantity = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ExecQuantity() As Decimal
        Get
            Return mRecord.ExecQuantity
        End Get
        Set(ByVal Value As Decimal)
            mRecord.ExecQuantity = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property SalesPrice() As Decimal
        Get
            Return mRecord.SalesPrice
        End Get
        Set(ByVal Value As Decimal)
            mRecord.SalesPrice = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' The setter does not cross-check amounts against Quantity or SalesPrice. Validate accepts any
    ''' combination, so consistency between these columns is up to the caller.
    ''' </summary>
    Public Property Amount_Tot() As Decimal
        Get
            Return mRecord.Amount_Tot
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Amount_Tot = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Amount_Pati() As Decimal
        Get
            Return mRecord.Amount_Pati
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Amount_Pati = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Amount_PayType() As Decimal
        Get
            Return mRecord.Amount_PayType
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Amount_PayType = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OutTakeFlag() As Int32
        Get
            Return mRecord.OutTakeFlag
        End Get
        Set(ByVal Value As Int32)
            mRecord.OutTakeFlag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ExecFlag() As Int32
        Get
            Return mRecord.ExecFlag
        End Get
        Set(ByVal Value As Int32)
            mRecord.ExecFlag = Value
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

    Public Property ApportID() As String
        Get
            Return mRecord.ApportID
        End Get
        Set(ByVal Value As String)
            mRecord.ApportID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Date_Rek() As String
        Get
            Return mRecord.Date_Rek
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Rek = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Stored and compared like any other string column; nothing in this class links it to BillID.
    ''' </summary>
    Public Property BillIDNeg() As String
        Get
            Return mRecord.BillIDNeg
        End Get
        Set(ByVal Value As String)
            mRecord.BillIDNeg = Value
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
    ''' Int32 like the flag columns above, so it is sent without a third argument in InitSave.
    ''' </summary>
    Public Property BillIDAutoStatus() As Int32
        Get
            Return mRecord.BillIDAutoStatus
        End Get
        Set(ByVal Value As Int32)
            mRecord.BillIDAutoStatus = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Unlike Date_Bill and Date_Rek, this column gets the Nothing-to-"" conversion in InitSave,
    ''' even though all three are plain strings here.
    ''' </summary>
    Public Property Date_Charge() As String
        Get
            Return mRecord.Date_Charge
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Charge = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

End Class
