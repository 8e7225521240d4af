' Holds one line of a Pao_Bill_Item bill as an in-memory record that can be loaded, checked and
' written back. All values live in a serializable structure, and a second copy of that structure
' is kept as a snapshot for change tracking. QueryData fills the record from the row keyed by
' BillID and RowNo, property setters recompute IsDirty against the snapshot, and InitSave hands
' current and snapshot values to the field collection that MyBase.Save writes. Save runs the local
' Validate rules only when IsSvcEntry is set, and skips lines whose ChoosedFlag is False.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc

''' <summary>
''' The data contract covers the private record, its snapshot and both selection flags. A serialized
''' instance therefore carries its change-tracking baseline with it, and IsDirty comparisons still
''' work after transport.
''' </summary>
<DataContractAttribute(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnPaoBillItem")> _
Public Class EnPaoBillItem
    Inherits DBOperBase


    ''' <summary>
    ''' Plain value type holding every column of the line plus four working values that InitSave
    ''' never writes. Assigning it copies all fields, and Equals compares them field by field, which
    ''' the dirty check relies on.
    ''' </summary>
    <DataContractAttribute(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typPaoBillItem")> _
    Public Structure typPaoBillItem
        <DataMember()> Public BillID As String
        <DataMember()> Public RowNo As Integer
        <DataMember()> Public ItemID As String
        <DataMember()> Public ItemCateID As String
        <DataMember()> Public ItemName As String
        <DataMember()> Public ItemSpec As String
        <DataMember()> Public UnitTypeID As String
        <DataMember()> Public UnitName As String
        <DataMember()> Public UnitQuantity As Decimal
        <DataMember()> Public Quantity As Decimal
        <DataMember()> Public Quantity_Return As Decimal
        <DataMember()> Public SalesPrice As Decimal
        ''' <summary>
        ''' RetailFactor and Factor are the two conversion values that Amount_BackPati reads when it
        ''' turns a returned unit quantity into money.
        ''' </summary>
        <DataMember()> Public RetailFactor As Integer
        <DataMember()> Public Factor As Decimal
        <DataMember()> Public Amount_Total As Decimal
        <DataMember()> Public Amount_Pati As Decimal
        <DataMember()> Public Amount_PayType As Decimal
        <DataMember()> Public EmpID_Diag As String
        <DataMember()> Public EmpName_Diag As String
        <DataMember()> Public OrgID_Input As String
        <DataMember()> Public OrgName_Input As String
        <DataMember()> Public OrgFullPathID_Input As String
        <DataMember()> Public OrgID_Exec As String
        <DataMember()> Public OrgName_Exec As String
        <DataMember()> Public OrgFullPathID_Exec As String
        <DataMember()> Public Quantity_Exec As Decimal
        <DataMember()> Public OrdID As String
        <DataMember()> Public OrdRowNo As Integer
        <DataMember()> Public ItemInputType As Integer
        <DataMember()> Public OrgID_Diag As String
        <DataMember()> Public OrgName_Diag As String
        <DataMember()> Public OrgFullPathID_Diag As String

        ''' <summary>
        ''' BackUnitQuantity and CustCateFactor exist only in memory. Neither appears in InitSave,
        ''' and their setters leave IsDirty alone.
        ''' </summary>
        <DataMember()> Public BackUnitQuantity As Decimal
        <DataMember()> Public CustCateFactor As Integer

        <DataMember()> Public CustItemID As String
        <DataMember()> Public CustItemName As String

        ''' <summary>
        ''' These two row indexes are in-memory positions only. They are never saved or queried, and
        ''' their setters do not update IsDirty.
        ''' </summary>
        <DataMember()> Public OrdsRowIndex As Integer
        <DataMember()> Public OrdItemsRowIndex As Integer
    End Structure

    ''' <summary>
    ''' mRecord holds the current values and mOldRecord the snapshot taken by Backup. Setters
    ''' compare the two whole structures, so a field that is set back to its snapshot value clears
    ''' IsDirty again, as long as no other field differs.
    ''' </summary>
    <DataMember()> Private mRecord As New typPaoBillItem
    <DataMember()> Private mOldRecord As New typPaoBillItem

    ''' <summary>
    ''' By default a line is not chooseable and is chosen, so Save processes it unless a caller
    ''' changes these flags.
    ''' </summary>
    <DataMember()> Private mChooseableFlag As Boolean = False
    <DataMember()> Private mChoosedFlag As Boolean = True

    ''' <summary>
    ''' PKAry order matters: QueryData reads element 0 as the quoted BillID and element 1 as the
    ''' unquoted integer RowNo. The same array is also copied into the field collection by InitSave.
    ''' </summary>
    Public Sub New()
        TableName = "Pao_Bill_Item"

        ReDim PKAry(1)
        PKAry(0) = "BillID"
        PKAry(1) = "RowNo"

        ReDim SelFieldAry(1)
        SelFieldAry(0) = "BillID"
        SelFieldAry(1) = "RowNo"
    End Sub

    ''' <summary>
    ''' Because typPaoBillItem is a structure, this assignment takes an independent copy. Later
    ''' setters then change mRecord without touching the snapshot.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    ''' <summary>
    ''' Copies the snapshot back over the current values and clears IsDirty, undoing every property
    ''' change made since the last Backup.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    ''' <summary>
    ''' Sets ErrDes to a message that includes ItemName and returns False on the first rule that
    ''' fails. Save calls it only on the IsSvcEntry path.
    ''' </summary>
    Public Overrides Function Validate() As Boolean

        ' A line is rejected when its custom category is Nothing or is an empty string.
        If IsNothing(CustItemID) OrElse CustItemID = "" Then
            ErrDes = "项目 " & ItemName & " 所属自定义分类为空!"
            Return False
        End If

        ' Both the base quantity and the unit quantity must be non-zero. For example, Quantity 3
        ' with UnitQuantity 0 is rejected. Negative values pass this check.
        If Quantity = 0 Or UnitQuantity = 0 Then
            ErrDes = "项目 " & ItemName & " 数量为零!"
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Assigning Nothing to a structure resets every field to its default: strings become Nothing
    ''' and numbers 0. The flags go back to their constructor defaults before ResetStatus runs.
    ''' </summary>
    Public Overrides Sub Clear()
        mRecord = Nothing
        mOldRecord = Nothing
        mChooseableFlag = False
        mChoosedFlag = True
        ResetStatus()
    End Sub

    ''' <summary>
    ''' Loads the single row matching the current BillID and RowNo into this object. It returns
    ''' False when the query fails, when zero or several rows match, or when FillObject fails, and
    ''' it copies ErrDes only in that last case.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        Dim wstrSQL As String
        Dim moRS As New DataResultSet

        ' On the service entry path, SyncDataBeforeQuery runs first so that the key values used
        ' below are current.
        If IsSvcEntry = True Then
            SyncDataBeforeQuery()
        End If

        ' Single quotes inside BillID are doubled before being embedded in the literal. RowNo is
        ' an Integer and is concatenated without quotes. For example, BillID A'1 and RowNo 2 give
        ' BillID='A''1' and RowNo=2.
        wstrSQL = "Select * From " & TableName & " Where " & _
            PKAry(0) & "='" & Replace(BillID, "'", "''") & "' and " & _
            PKAry(1) & "=" & RowNo

        If DataObj.GetRs(wstrSQL, moRS) = False Then
            Return False
        Else
            ' An exact count of one is required. An empty result and a duplicate key are both
            ' treated as failure.
            If moRS.RowCount <> 1 Then
                Return False
            Else
                If moRS.FillObject(Me) Then
                    Return True
                Else
                    ErrDes = moRS.ErrDes
                    Return False
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Rebuilds the field collection before each save from the current record and the snapshot.
    ''' Only the listed columns are written, so BackUnitQuantity, CustCateFactor and the two row
    ''' indexes never reach the table.
    ''' </summary>
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection


        With FieldsObj
            ' The current string value is passed as "" when it is Nothing, while the snapshot
            ' value is passed as is. The third argument is "" for strings and the type's MinValue
            ' for numeric fields.
            .AddField("BillID", IIf(IsNothing(mRecord.BillID), "", mRecord.BillID), "", _
                mOldRecord.BillID, FieldDefaultConversion.none, SelectStyle.isPRI)
            ' Numeric fields pass their value directly. After Clear the value is 0, not the
            ' MinValue given as the third argument.
            .AddField("RowNo", mRecord.RowNo, Integer.MinValue, _
                mOldRecord.RowNo, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("ItemID", IIf(IsNothing(mRecord.ItemID), "", mRecord.ItemID), "", _
                mOldRecord.ItemID, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("ItemCateID", IIf(IsNothing(mRecord.ItemCateID), "", mRecord.ItemCateID), "", _
                mOldRecord.ItemCateID, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("ItemName", IIf(IsNothing(mRecord.ItemName), "", mRecord.ItemName), "", _
                mOldRecord.ItemName, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("ItemSpec", IIf(IsNothing(mRecord.ItemSpec), "", mRecord.ItemSpec), "", _
                mOldRecord.ItemSpec, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("UnitTypeID", IIf(IsNothing(mRecord.UnitTypeID), "", mRecord.UnitTypeID), "", _
                mOldRecord.UnitTypeID, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("UnitName", IIf(IsNothing(mRecord.UnitName), "", mRecord.UnitName), "", _
                mOldRecord.UnitName, FieldDefaultConversion.none, SelectStyle.isPRI)

            .AddField("UnitQuantity", mRecord.UnitQuantity, Decimal.MinValue, _
                mOldRecord.UnitQuantity, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("Quantity", mRecord.Quantity, Decimal.MinValue, _
                mOldRecord.Quantity, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("Quantity_Return", mRecord.Quantity_Return, Decimal.MinValue, _
                mOldRecord.Quantity_Return, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("SalesPrice", mRecord.SalesPrice, Decimal.MinValue, _
                mOldRecord.SalesPrice, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("RetailFactor", mRecord.RetailFactor, Integer.MinValue, _
                mOldRecord.RetailFactor, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("Factor", mRecord.Factor, Decimal.MinValue, _
                mOldRecord.Factor, FieldDefaultConversion.none, SelectStyle.isPRI)

            .AddField("Amount_Total", mRecord.Amount_Total, Decimal.MinValue, _
                mOldRecord.Amount_Total, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("Amount_Pati", mRecord.Amount_Pati, Decimal.MinValue, _
                mOldRecord.Amount_Pati, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("Amount_PayType", mRecord.Amount_PayType, Decimal.MinValue, _
                mOldRecord.Amount_PayType, FieldDefaultConversion.none, SelectStyle.isPRI)

            .AddField("EmpID_Diag", IIf(IsNothing(mRecord.EmpID_Diag), "", mRecord.EmpID_Diag), "", _
                mOldRecord.EmpID_Diag, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("EmpName_Diag", IIf(IsNothing(mRecord.EmpName_Diag), "", mRecord.EmpName_Diag), "", _
                mOldRecord.EmpName_Diag, FieldDefaultConversion.none, SelectStyle.isPRI)

            .AddField("OrgID_Input", IIf(IsNothing(mRecord.OrgID_Input), "", mRecord.OrgID_Input), "", _
                mOldRecord.OrgID_Input, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("OrgName_Input", IIf(IsNothing(mRecord.OrgName_Input), "", mRecord.OrgName_Input), "", _
                mOldRecord.OrgName_Input, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("OrgFullPathID_Input", IIf(IsNothing(mRecord.OrgFullPathID_Input), "", mRecord.OrgFullPathID_Input), "", _
                mOldRecord.OrgFullPathID_Input, FieldDefaultConversion.none, SelectStyle.isPRI)

            .AddField("OrgID_Exec", IIf(IsNothing(mRecord.OrgID_Exec), "", mRecord.OrgID_Exec), "", _
                mOldRecord.OrgID_Exec, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("OrgName_Exec", IIf(IsNothing(mRecord.OrgName_Exec), "", mRecord.OrgName_Exec), "", _
                mOldRecord.OrgName_Exec, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("OrgFullPathID_Exec", IIf(IsNothing(mRecord.OrgFullPathID_Exec), "", mRecord.OrgFullPathID_Exec), "", _
                mOldRecord.OrgFullPathID_Exec, FieldDefaultConversion.none, SelectStyle.isPRI)

            .AddField("Quantity_Exec", mRecord.Quantity_Exec, Decimal.MinValue, _
                mOldRecord.Quantity_Exec, FieldDefaultConversion.none, SelectStyle.isPRI)

            .AddField("OrdID", IIf(IsNothing(mRecord.OrdID), "", mRecord.OrdID), "", _
                mOldRecord.OrdID, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("OrdRowNo", mRecord.OrdRowNo, Integer.MinValue, _
                mOldRecord.OrdRowNo, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("ItemInputType", mRecord.ItemInputType, Integer.MinValue, _
                mOldRecord.ItemInputType, FieldDefaultConversion.none, SelectStyle.isPRI)

            .AddField("CustItemID", IIf(IsNothing(mRecord.CustItemID), "", mRecord.CustItemID), "", _
                mOldRecord.CustItemID, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("CustItemName", IIf(IsNothing(mRecord.CustItemName), "", mRecord.CustItemName), "", _
                mOldRecord.CustItemName, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("OrgID_Diag", IIf(IsNothing(mRecord.OrgID_Diag), "", mRecord.OrgID_Diag), "", _
                mOldRecord.OrgID_Diag, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("OrgName_Diag", IIf(IsNothing(mRecord.OrgName_Diag), "", mRecord.OrgName_Diag), "", _
                mOldRecord.OrgName_Diag, FieldDefaultConversion.none, SelectStyle.isPRI)
            .AddField("OrgFullPathID_Diag", IIf(IsNothing(mRecord.OrgFullPathID_Diag), "", mRecord.OrgFullPathID_Diag), "", _
                mOldRecord.OrgFullPathID_Diag, FieldDefaultConversion.none, SelectStyle.isPRI)
            ' The collection receives the same key array and table name that the constructor set,
            ' so the base save addresses the row by BillID and RowNo.
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With

    End Sub

    ''' <summary>
    ''' Empty here. Save still calls it on the service entry path before Validate, so any
    ''' preparation added here runs ahead of validation.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
    End Sub

    ''' <summary>
    ''' An unchosen line counts as saved without touching the table. Otherwise validation runs only
    ''' when IsSvcEntry is True, and the actual write is left to the base class.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If Not Me.ChoosedFlag Then Return True
        If IsSvcEntry = True Then
            SyncDataBeforeSave()
            If Validate() = False Then
                Return False
            End If
        End If

        Return MyBase.Save()
    End Function

    ''' <summary>
    ''' Every persisted property follows this pattern: the setter writes into mRecord and then sets
    ''' IsDirty by comparing the whole record with the snapshot.
    ''' </summary>
    Public Property BillID() As String
        Get
            Return mRecord.BillID
        End Get
        Set(ByVal Value As String)
            mRecord.BillID = Value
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

    Public Property ItemID() As String
        Get
            Return mRecord.ItemID
        End Get
        Set(ByVal Value As String)
            mRecord.ItemID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ItemCateID() As String
        Get
            Return mRecord.ItemCateID
        End Get
        Set(ByVal Value As String)
            mRecord.ItemCateID = Value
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

    Public Property UnitTypeID() As String
        Get
            Return mRecord.UnitTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.UnitTypeID = Value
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

    Public Property UnitQuantity() As Decimal
        Get
            Return mRecord.UnitQuantity
        End Get
        Set(ByVal Value As Decimal)
            mRecord.UnitQuantity = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Quantity() As Decimal
        Get
            Return mRecord.Quantity
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Quantity = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Quantity_Return() As Decimal
        Get
            Return mRecord.Quantity_Return
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Quantity_Return = Value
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

    Public Property RetailFactor() As Integer
        Get
            Return mRecord.RetailFactor
        End Get
        Set(ByVal Value As Integer)
            mRecord.RetailFactor = Value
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


    Public Property Amount_Total() As Decimal
        Get
            Return mRecord.Amount_Total
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Amount_Total = Value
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

    ''' <summary>
    ''' Computes a refund amount from BackUnitQuantity each time it is read. The implicit return
    ''' variable starts at 0, so += acts as a plain assignment on every call.
    ''' </summary>
    Public ReadOnly Property Amount_BackPati() As Decimal
        Get

            Dim iFactor As Integer
            ' A Factor of 0 is treated as 1, so lines without a factor still produce an amount.
            If Factor = 0 Then
                iFactor = 1
            Else
                ' Convert.ToInt32 rounds a fractional Decimal to the nearest integer, with halves
                ' going to the even neighbour. For example, Factor 2.5 gives 2 and 3.5 gives 4.
                iFactor = Convert.ToInt32(Factor)
            End If
            ' Example: BackUnitQuantity 2, iFactor 10, RetailFactor 5 and SalesPrice 3.456 give
            ' 2*10/5 = 4, then 4*3.456 = 13.824, which Math.Round to two places turns into 13.82.
            Amount_BackPati += System.Math.Round(BackUnitQuantity * iFactor / Me.RetailFactor * SalesPrice, 2)

        End Get
    End Property

    Public Property EmpID_Diag() As String
        Get
            Return mRecord.EmpID_Diag
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Diag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpName_Diag() As String
        Get
            Return mRecord.EmpName_Diag
        End Get
        Set(ByVal Value As String)
            mRecord.EmpName_Diag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_Input() As String
        Get
            Return mRecord.OrgID_Input
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Input = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgName_Input() As String
        Get
            Return mRecord.OrgName_Input
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_Input = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgFullPathID_Input() As String
        Get
            Return mRecord.OrgFullPathID_Input
        End Get
        Set(ByVal Value As String)
            mRecord.OrgFullPathID_Input = Value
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

    Public Property OrgName_Exec() As String
        Get
            Return mRecord.OrgName_Exec
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_Exec = Value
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

    Public Property Quantity_Exec() As Decimal
        Get
            Return mRecord.Quantity_Exec
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Quantity_Exec = Value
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

    Public Property OrdRowNo() As Integer
        Get
            Return mRecord.OrdRowNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.OrdRowNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ItemInputType As Integer
        Get
            Return mRecord.ItemInputType
        End Get
        Set(ByVal value As Integer)
            mRecord.ItemInputType = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' This setter writes into mRecord without recomputing IsDirty. Because later setters compare
    ''' the whole structure, a changed BackUnitQuantity can still make them report the record as
    ''' dirty.
    ''' </summary>
    Public Property BackUnitQuantity() As Decimal
        Get
            Return mRecord.BackUnitQuantity
        End Get
        Set(ByVal Value As Decimal)
            mRecord.BackUnitQuantity = Value
        End Set
    End Property

    Public Property CustCateFactor() As Integer
        Get
            Return mRecord.CustCateFactor
        End Get
        Set(ByVal Value As Integer)
            mRecord.CustCateFactor = Value
        End Set
    End Property


    ''' <summary>
    ''' Turning chooseability off forces the line back to chosen, so a line that cannot be chosen is
    ''' never skipped by Save.
    ''' </summary>
    Property ChooseableFlag() As Boolean
        Get
            Return mChooseableFlag
        End Get
        Set(ByVal value As Boolean)
            mChooseableFlag = value
            If Not mChooseableFlag Then ChoosedFlag = True
        End Set
    End Property

    ''' <summary>
    ''' When False, Save returns True immediately without validating or writing the line.
    ''' </summary>
    Property ChoosedFlag() As Boolean
        Get
            Return mChoosedFlag
        End Get
        Set(ByVal value As Boolean)
            mChoosedFlag = value
        End Set
    End Property


    ''' <summary>
    ''' Validate requires this value to be neither Nothing nor "" before the line may be saved.
    ''' </summary>
    Property CustItemID() As String
        Get
            Return mRecord.CustItemID
        End Get
        Set(ByVal value As String)
            mRecord.CustItemID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Property CustItemName() As String
        Get
            Return mRecord.CustItemName
        End Get
        Set(ByVal value As String)
            mRecord.CustItemName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' OrdsRowIndex and OrdItemsRowIndex are stored in mRecord, but InitSave does not send them to
    ''' the table.
    ''' </summary>
    Public Property OrdsRowIndex() As Integer
        Get
            Return mRecord.OrdsRowIndex
        End Get
        Set(ByVal value As Integer)
            mRecord.OrdsRowIndex = value
        End Set
    End Property

    Public Property OrdItemsRowIndex() As Integer
        Get
            Return mRecord.OrdItemsRowIndex
        End Get
        Set(ByVal value As Integer)
            mRecord.OrdItemsRowIndex = value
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

    Public Property OrgName_Diag() As String
        Get
            Return mRecord.OrgName_Diag
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_Diag = Value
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

End Class
