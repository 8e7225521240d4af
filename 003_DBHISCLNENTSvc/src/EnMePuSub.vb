' Maps one purchase line of table Me_Pu_Sub onto a serializable object, keyed by the pair PUID and
' RowNo; PUID is also the key column of the Me_Pu_Hd header rows. It follows the header's pattern:
' typMePuSub mRecord holds the values, mOldRecord holds the Backup snapshot, and every setter
' recomputes isDirty by comparing the two. QueryData selects the row by both key columns, InitSave
' lists the saved columns with their new and old values, and Save validates only when IsSvcEntry
' is set.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
<DataContract([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnMePuSub")> _
Public Class EnMePuSub : Inherits DBOperBase
    ''' <summary>
    ''' Current values and the Backup snapshot; both are structures, so assignments between them
    ''' copy the fields, and each setter compares them whole.
    ''' </summary>
    <DataMember()> Private mRecord As typMePuSub
    <DataMember()> Private mOldRecord As typMePuSub
    Public Sub New()
        MyBase.New()
        TableName = "Me_Pu_Sub"
        ' Composite key: QueryData reads PKAry(0) as the quoted text key and PKAry(1) as the
        ' unquoted integer, so the two entries must stay in this order.
        ReDim PKAry(1)
        PKAry(0) = "PUID"
        PKAry(1) = "RowNo"

        ReDim SelFieldAry(1)
        SelFieldAry(0) = "PUID"
        SelFieldAry(1) = "RowNo"
    End Sub
    Public Overrides Sub Backup()

        mOldRecord = mRecord
    End Sub


    Public Overrides Sub Restore()
        ' Discards every change since the last Backup and clears isDirty, since both records are
        ' now equal.
        mRecord = mOldRecord
        isDirty = False
    End Sub

    Public Overrides Sub Clear()
        ' After Clear, RowNo and every Decimal are 0, so Validate rejects the record on
        ' UnitQuantity even once ItemID and PUID are filled.
        mRecord = New typMePuSub
        mOldRecord = New typMePuSub
        ResetStatus()

    End Sub

    ''' <summary>
    ''' Checks run in the order ItemID, PUID, UnitQuantity; only an exact zero fails the quantity
    ''' test, so a negative UnitQuantity passes, and Quantity, Price and RowNo are not checked.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        If ItemID = "" Then
            ErrDes = "药品编码为空！"
            Return False
        End If
        If PUID = "" Then
            ErrDes = "采购单编码为空！"
            Return False
        End If
        If UnitQuantity = 0 Then
            ErrDes = "采购数量为空！"
            Return False
        End If

        Return True
    End Function
    Public Overrides Function QueryData() As Boolean
        If IsSvcEntry Then SyncDataBeforeQuery()
        Dim RS As DataResultSet = New DataResultSet()
        Dim sql As String
        ' PUID is quoted with doubled apostrophes, while RowNo, an Integer, is appended unquoted;
        ' e.g. PUID P1 with RowNo 3 gives Where PUID='P1' and RowNo=3.
        sql = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(PUID, "'", "''") & "' and " & PKAry(1) & "=" & RowNo
        If DataObj.GetRs(sql, RS) Then
            ' Zero rows, duplicate rows and a failed GetRs all return False without setting
            ' ErrDes; only a FillObject failure copies a message into it.
            If RS.RowCount = 1 Then
                If RS.FillObject(Me) Then    ' Fill this object by the resultset
                    Return True
                Else
                    ErrDes = RS.ErrDes  'Some error happened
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

        ' Set the fields, TableName and PKAry for current object
        With FieldsObj
            .AddField("PUID", IIf(IsNothing(mRecord.PUID), "", mRecord.PUID), "", mOldRecord.PUID)
            ' RowNo, like the other numeric columns, takes Integer.MinValue or Decimal.MinValue as
            ' its third argument, while string columns use "".
            .AddField("RowNo", mRecord.RowNo, Integer.MinValue, mOldRecord.RowNo)
            .AddField("ItemID", IIf(IsNothing(mRecord.ItemID), "", mRecord.ItemID), "", mOldRecord.ItemID)
            .AddField("Quantity", mRecord.Quantity, Decimal.MinValue, mOldRecord.Quantity)
            .AddField("UnitName", IIf(IsNothing(mRecord.UnitName), "", mRecord.UnitName), "", mOldRecord.UnitName)
            .AddField("UnitQuantity", mRecord.UnitQuantity, Decimal.MinValue, mOldRecord.UnitQuantity)
            .AddField("Factor", mRecord.Factor, Decimal.MinValue, mOldRecord.Factor)
            .AddField("Price", mRecord.Price, Decimal.MinValue, mOldRecord.Price)
            .AddField("TotAmount", mRecord.TotAmount, Decimal.MinValue, mOldRecord.TotAmount)
            ' NeedDate is a string but is passed without mapping Nothing to "".
            .AddField("NeedDate", mRecord.NeedDate, "", mOldRecord.NeedDate)
            .AddField("Quantity_In", mRecord.Quantity_In, Decimal.MinValue, mOldRecord.Quantity_In)
            .AddField("PaidAmount", mRecord.PaidAmount, Decimal.MinValue, mOldRecord.PaidAmount)
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note)
            .AddField("OrgID", IIf(IsNothing(mRecord.OrgID), "", mRecord.OrgID), "", mOldRecord.OrgID)
            ' ItemName and ItemSpec are not added, so this save does not write them, yet their
            ' setters still change isDirty.
            .AddField("PurFLID", IIf(IsNothing(mRecord.PurFLID), "", mRecord.PurFLID), "", mOldRecord.PurFLID)

            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With


    End Sub

    ''' <summary>
    ''' The sync step and Validate run only when IsSvcEntry is set; a failed check returns False
    ''' before the base save, and the reason stays in ErrDes.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If validate() = False Then
                Return False
            End If
        End If
        Save = MyBase.Save()

    End Function
    ''' <summary>
    ''' Empty override, so the sync step in Save does nothing for this table.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
    End Sub
    ''' <summary>
    ''' The last two fields, ItemName and ItemSpec, exist only on the object; every other field
    ''' matches a column added in InitSave.
    ''' </summary>
    <DataContract([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typMePuSub")> Public Structure typMePuSub
        <DataMember()> Public PUID As String
        <DataMember()> Public RowNo As Integer
        <DataMember()> Public ItemID As String
        <DataMember()> Public Quantity As Decimal
        <DataMember()> Public UnitName As String
        <DataMember()> Public UnitQuantity As Decimal
        <DataMember()> Public Factor As Decimal
        <DataMember()> Public Price As Decimal
        <DataMember()> Public TotAmount As Decimal
        <DataMember()> Public NeedDate As String
        <DataMember()> Public Quantity_In As Decimal
        <DataMember()> Public PaidAmount As Decimal
        <DataMember()> Public Note As String
        <DataMember()> Public OrgID As String
        <DataMember()> Public PurFLID As String
        <DataMember()> Public ItemName As String
        <DataMember()> Public ItemSpec As String

    End Structure
    Public Property ItemName() As String
        Get
            Return mRecord.ItemName
        End Get
        Set(ByVal Value As String)
            mRecord.ItemName = Value
            ' Like every setter, this compares the whole structure, so changing even a field that
            ' is never saved marks the object dirty.
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property ItemSpec() As String
        Get
            Return mRecord.ItemSpec
        End Get
        Set(ByVal Value As String)
            mRecord.ItemSpec = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PUID() As String
        Get
            Return mRecord.PUID
        End Get
        Set(ByVal Value As String)
            mRecord.PUID = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property RowNo() As Integer
        Get
            Return mRecord.RowNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.RowNo = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property ItemID() As String
        Get
            Return mRecord.ItemID
        End Get
        Set(ByVal Value As String)
            mRecord.ItemID = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Quantity() As Decimal
        Get
            Return mRecord.Quantity
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Quantity = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property UnitName() As String
        Get
            Return mRecord.UnitName
        End Get
        Set(ByVal Value As String)
            mRecord.UnitName = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property UnitQuantity() As Decimal
        Get
            Return mRecord.UnitQuantity
        End Get
        Set(ByVal Value As Decimal)
            ' This is the value Validate requires to be nonzero; Quantity and Factor are stored
            ' independently, and no setter derives one of them from another.
            mRecord.UnitQuantity = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Factor() As Decimal
        Get
            Return mRecord.Factor
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Factor = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Price() As Decimal
        Get
            Return mRecord.Price
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Price = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property TotAmount() As Decimal
        Get
            Return mRecord.TotAmount
        End Get
        Set(ByVal Value As Decimal)
            ' Stored as given; no setter computes it from Price or the quantities.
            mRecord.TotAmount = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property NeedDate() As String
        Get
            Return mRecord.NeedDate
        End Get
        Set(ByVal Value As String)
            mRecord.NeedDate = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Quantity_In() As Decimal
        Get
            Return mRecord.Quantity_In
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Quantity_In = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property PaidAmount() As Decimal
        Get
            Return mRecord.PaidAmount
        End Get
        Set(ByVal Value As Decimal)
            mRecord.PaidAmount = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Note() As String
        Get
            Return mRecord.Note
        End Get
        Set(ByVal Value As String)
            mRecord.Note = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property OrgID() As String
        Get
            Return mRecord.OrgID
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PurFLID() As String
        Get
            Return mRecord.PurFLID
        End Get
        Set(ByVal Value As String)
            mRecord.PurFLID = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

End Class
