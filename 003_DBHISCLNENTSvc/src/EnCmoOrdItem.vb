' Maps one row of the Cmo_Ord_Item table, keyed by OrdID and RowNo, onto an entity built on
' DBOperBase. Live values sit in mRecord and a snapshot sits in mOldRecord. Every property setter
' writes into mRecord and then recomputes IsDirty by comparing the whole structure with the
' snapshot. QueryData reads the row through DataObj and fills this object. Save optionally derives
' Quantity, runs Validate, and then hands off to the base Save. InitSave describes each column to
' the base class as a TBFieldCollection that pairs current values with snapshot values.
Imports DB.Base.Data.Svc
Imports System.Runtime.Serialization
''' <summary>
''' The contract name and namespace here, and on typCmoOrdItem, are part of the serialized shape, so
''' renaming them changes what callers exchange.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute(Name:="EnCmoOrdItem", [Namespace]:="http://vendor.example/DB.HIS.CLN.ENT")> _
Public Class EnCmoOrdItem
    Inherits DB.Base.Data.Svc.DBOperBase


#Region " 数据定义 "


    ''' <summary>
    ''' Holds the current column values. Because typCmoOrdItem is a structure, assigning it copies
    ''' every field instead of sharing an instance.
    ''' </summary>
    <DataMemberAttribute()> _
    Private mRecord As typCmoOrdItem
    ''' <summary>
    ''' Holds the snapshot that IsDirty and Restore compare against. It is also the source of the
    ''' old value passed for each column in InitSave.
    ''' </summary>
    <DataMemberAttribute()> _
    Private mOldRecord As typCmoOrdItem


#End Region

#Region " 属性定义 "
    ''' <summary>
    ''' Fixes the table name and the two key columns. QueryData relies on this order: PKAry(0) is
    ''' quoted as text and PKAry(1) is appended as a bare number.
    ''' </summary>
    Public Sub New()
        Me.TableName = "Cmo_Ord_Item"
        ' ReDim with an upper bound of 1 gives two slots, indices 0 and 1, one for each key
        ' column.
        ReDim Me.PKAry(1)
        Me.PKAry(0) = "OrdID"
        Me.PKAry(1) = "RowNo"
        ReDim Me.SelFieldAry(1)
        Me.SelFieldAry(0) = "OrdID"
        Me.SelFieldAry(1) = "RowNo"
    End Sub


    ''' <summary>
    ''' Copies the current record into the snapshot by value, so later setter calls change only
    ''' mRecord. IsDirty then measures changes made since this point.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    ''' <summary>
    ''' Reverts the live record to the snapshot. IsDirty is cleared by hand here because no property
    ''' setter runs to recompute it.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        Me.IsDirty = False
    End Sub
    ''' <summary>
    ''' Save calls this only on the service-entry path, after SyncDataBeforeSave. As written it
    ''' accepts every record, so a derived override is the only way for that check to stop a save.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' pRecord is never assigned, so it holds the structure's defaults: Nothing for every string
    ''' and 0 for every number. Both records receive the same copy, so the two start out equal
    ''' before ResetStatus resets the base state.
    ''' </summary>
    Public Overrides Sub Clear()
        Dim pRecord As typCmoOrdItem
        Me.mRecord = pRecord
        Me.mOldRecord = pRecord
        Me.ResetStatus()
    End Sub
    ''' <summary>
    ''' Looks up the one row matching both keys and fills this entity from it. For OrdID A1 and
    ''' RowNo 3 the text is Select * From Cmo_Ord_Item Where OrdID='A1' and RowNo=3. Single quotes
    ''' in OrdID are doubled, so O'1 becomes 'O''1'. The function returns True only when exactly one
    ''' row comes back and FillObject succeeds.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        ' The pre-query sync runs only for service-entry calls and is not overridden in this
        ' class.
        If Me.IsSvcEntry Then Me.SyncDataBeforeQuery()
        Dim pRs As New DB.Base.Data.Svc.DataResultSet
        Dim pSql As String
        pSql = "Select * From " & Me.TableName & " Where " & Me.PKAry(0) & "='" & Replace(Me.OrdID, "'", "''") & "' and " & Me.PKAry(1) & "=" & Me.RowNo
        ' If GetRs fails, the method returns False without copying an error description into
        ' ErrDes.
        If Me.DataObj.GetRs(pSql, pRs) Then
            ' Zero rows or more than one row also give False, and ErrDes is left untouched here.
            If pRs.RowCount = 1 Then
                ' FillObject receives this entity itself. When filling fails, its error text is
                ' copied into ErrDes so the caller can see why.
                If pRs.FillObject(Me) Then
                    Return True
                Else
                    Me.ErrDes = pRs.ErrDes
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
    ''' Only service-entry calls derive missing data and validate before saving. Other callers go
    ''' straight to the base Save with the record unchanged.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If Me.IsSvcEntry Then
            ' Sync must come before Validate so that a Quantity derived from UnitQuantity and
            ' Factor is already in place when the record is checked.
            Me.SyncDataBeforeSave()
            If Me.Validate = False Then
                Return False
            End If
        End If
        Return MyBase.Save()
    End Function
    ''' <summary>
    ''' Rebuilds the field list from scratch on every call, so it always reflects the latest mRecord
    ''' and mOldRecord. Each AddField call passes the column name, the current value, a
    ''' type-specific value (an empty string for text, the type's MinValue for numbers), and the
    ''' snapshot value. Nothing strings in mRecord are turned into empty strings through IIf, but
    ''' the snapshot strings are passed as they are.
    ''' </summary>
    Protected Overrides Sub InitSave()
        Me.FieldsObj = New DB.Base.Data.Svc.TBFieldCollection
        With Me.FieldsObj
            ' Only the two key columns carry the extra 0 argument and SelectStyle.IsPrimaryKey,
            ' which matches the two entries in PKAry.
            .AddField("OrdID", IIf(IsNothing(mRecord.OrdID) = True, "", mRecord.OrdID), "", mOldRecord.OrdID, 0, DB.Base.Data.Svc.SelectStyle.IsPrimaryKey)
            .AddField("RowNo", mRecord.RowNo, Integer.MinValue, mOldRecord.RowNo, 0, DB.Base.Data.Svc.SelectStyle.IsPrimaryKey)
            .AddField("ItemID", IIf(IsNothing(mRecord.ItemID) = True, "", mRecord.ItemID), "", mOldRecord.ItemID)
            .AddField("ItemCateID", IIf(IsNothing(mRecord.ItemCateID) = True, "", mRecord.ItemCateID), "", mOldRecord.ItemCateID)
            .AddField("ItemName", IIf(IsNothing(mRecord.ItemName) = True, "", mRecord.ItemName), "", mOldRecord.ItemName)
            .AddField("ItemSpec", IIf(IsNothing(mRecord.ItemSpec) = True, "", mRecord.ItemSpec), "", mOldRecord.ItemSpec)
            .AddField("UnitTypeID", IIf(IsNothing(mRecord.UnitTypeID) = True, "", mRecord.UnitTypeID), "", mOldRecord.UnitTypeID)
            .AddField("UnitName", IIf(IsNothing(mRecord.UnitName) = True, "", mRecord.UnitName), "", mOldRecord.UnitName)
            ' Decimal columns pass Decimal.MinValue as their third argument, while the integer
            ' columns further down pass Integer.MinValue.
            .AddField("UnitQuantity", mRecord.UnitQuantity, Decimal.MinValue, mOldRecord.UnitQuantity)
            .AddField("Quantity", mRecord.Quantity, Decimal.MinValue, mOldRecord.Quantity)
            .AddField("SalesPrice", mRecord.SalesPrice, Decimal.MinValue, mOldRecord.SalesPrice)
            .AddField("RetailFactor", mRecord.RetailFactor, Decimal.MinValue, mOldRecord.RetailFactor)
            .AddField("Factor", mRecord.Factor, Decimal.MinValue, mOldRecord.Factor)
            .AddField("Amount_Total", mRecord.Amount_Total, Decimal.MinValue, mOldRecord.Amount_Total)
            .AddField("Amount_Pati", mRecord.Amount_Pati, Decimal.MinValue, mOldRecord.Amount_Pati)
            .AddField("Amount_PayType", mRecord.Amount_PayType, Decimal.MinValue, mOldRecord.Amount_PayType)
            .AddField("OrgID_Exec", IIf(IsNothing(mRecord.OrgID_Exec) = True, "", mRecord.OrgID_Exec), "", mOldRecord.OrgID_Exec)
            .AddField("OrgName_Exec", IIf(IsNothing(mRecord.OrgName_Exec) = True, "", mRecord.OrgName_Exec), "", mOldRecord.OrgName_Exec)
            .AddField("OrgFullPathID_Exec", IIf(IsNothing(mRecord.OrgFullPathID_Exec) = True, "", mRecord.OrgFullPathID_Exec), "", mOldRecord.OrgFullPathID_Exec)
            .AddField("EditPriceFlag", mRecord.EditPriceFlag, Integer.MinValue, mOldRecord.EditPriceFlag)
            .AddField("UsageID", IIf(IsNothing(mRecord.UsageID) = True, "", mRecord.UsageID), "", mOldRecord.UsageID)
            .AddField("UsageName", IIf(IsNothing(mRecord.UsageName) = True, "", mRecord.UsageName), "", mOldRecord.UsageName)
            .AddField("MedUnit", IIf(IsNothing(mRecord.MedUnit) = True, "", mRecord.MedUnit), "", mOldRecord.MedUnit)
            .AddField("PKGUnit", IIf(IsNothing(mRecord.PKGUnit) = True, "", mRecord.PKGUnit), "", mOldRecord.PKGUnit)
            .AddField("MedQuantity", mRecord.MedQuantity, Decimal.MinValue, mOldRecord.MedQuantity)
            .AddField("FreqID", IIf(IsNothing(mRecord.FreqID) = True, "", mRecord.FreqID), "", mOldRecord.FreqID)
            .AddField("FreqUnit", IIf(IsNothing(mRecord.FreqUnit) = True, "", mRecord.FreqUnit), "", mOldRecord.FreqUnit)
            .AddField("FreqQuantity", mRecord.FreqQuantity, Integer.MinValue, mOldRecord.FreqQuantity)
            .AddField("PerMedQuantity", mRecord.PerMedQuantity, Decimal.MinValue, mOldRecord.PerMedQuantity)
            .AddField("PerQuantity", mRecord.PerQuantity, Decimal.MinValue, mOldRecord.PerQuantity)
            .AddField("OrdItemNote ", IIf(IsNothing(mRecord.OrdItemNote) = True, "", mRecord.OrdItemNote), "", mOldRecord.OrdItemNote)
            .AddField("DTOrdID", IIf(IsNothing(mRecord.DTOrdID) = True, "", mRecord.DTOrdID), "", mOldRecord.DTOrdID)
            .AddField("ItemTypeID", IIf(IsNothing(mRecord.ItemTypeID) = True, "", mRecord.ItemTypeID), "", mOldRecord.ItemTypeID)
            .AddField("FixFlag", mRecord.FixFlag, Integer.MinValue, mOldRecord.FixFlag)
            .AddField("EmpID_Input", IIf(IsNothing(mRecord.EmpID_Input) = True, "", mRecord.EmpID_Input), "", mOldRecord.EmpID_Input)
            .AddField("EmpName_Input", IIf(IsNothing(mRecord.EmpName_Input) = True, "", mRecord.EmpName_Input), "", mOldRecord.EmpName_Input)

            ' ItemGrpID is added after the employee fields, although the structure declares it
            ' before them. The order of AddField calls is independent of the structure layout.
            .AddField("ItemGrpID", mRecord.ItemGrpID, Integer.MinValue, mOldRecord.ItemGrpID)


            ' The collection receives the same key array and table name that QueryData uses, so
            ' reads and writes target the same row definition.
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With

    End Sub

    ''' <summary>
    ''' Fills in Quantity only when it is exactly 0, as the product of UnitQuantity and Factor. For
    ''' UnitQuantity 2 and Factor 10, Quantity becomes 20. A nonzero Quantity is kept as it is. The
    ''' assignment goes through the property setter, so IsDirty is recomputed.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
        If Me.Quantity = 0 Then
            Me.Quantity = Me.UnitQuantity * Me.Factor
        End If
    End Sub

#End Region
    ''' <summary>
    ''' Comparing two instances of this structure with Equals checks every field. Every property
    ''' setter depends on that check, so a field added here takes part in dirty tracking
    ''' automatically.
    ''' </summary>
    <DataContractAttribute(Name:="typCmoOrdItem", [Namespace]:="http://vendor.example/DB.HIS.CLN.ENT")> _
    Public Structure typCmoOrdItem
        <DataMemberAttribute()> _
        Public OrdID As String
        <DataMemberAttribute()> _
        Public RowNo As Integer
        <DataMemberAttribute()> _
        Public ItemID As String
        <DataMemberAttribute()> _
        Public ItemCateID As String
        <DataMemberAttribute()> _
        Public ItemName As String
        <DataMemberAttribute()> _
        Public ItemSpec As String
        <DataMemberAttribute()> _
        Public UnitTypeID As String
        <DataMemberAttribute()> _
        Public UnitName As String
        <DataMemberAttribute()> _
        Public UnitQuantity As Decimal
        <DataMemberAttribute()> _
        Public Quantity As Decimal
        <DataMemberAttribute()> _
        Public SalesPrice As Decimal
        <DataMemberAttribute()> _
        Public RetailFactor As Decimal
        <DataMemberAttribute()> _
        Public Factor As Decimal
        <DataMemberAttribute()> _
        Public Amount_Total As Decimal
        <DataMemberAttribute()> _
        Public Amount_Pati As Decimal
        <DataMemberAttribute()> _
        Public Amount_PayType As Decimal
        <DataMemberAttribute()> _
        Public OrgID_Exec As String
        <DataMemberAttribute()> _
        Public OrgName_Exec As String
        <DataMemberAttribute()> _
        Public OrgFullPathID_Exec As String
        <DataMemberAttribute()> _
        Public EditPriceFlag As Integer
        <DataMemberAttribute()> _
        Public UsageID As String
        <DataMemberAttribute()> _
        Public UsageName As String
        <DataMemberAttribute()> _
        Public MedUnit As String
        <DataMemberAttribute()> _
        Public PKGUnit As String
        <DataMemberAttribute()> _
        Public MedQuantity As Decimal
        <DataMemberAttribute()> _
        Public FreqID As String
        <DataMemberAttribute()> _
        Public FreqQuantity As Integer
        <DataMemberAttribute()> _
        Public FreqUnit As String
        <DataMemberAttribute()> _
        Public PerMedQuantity As Decimal
        <DataMemberAttribute()> _
        Public PerQuantity As Decimal
        <DataMemberAttribute()> _
        Public OrdItemNote As String
        <DataMemberAttribute()> _
        Public DTOrdID As String
        <DataMemberAttribute()> _
        Public ItemTypeID As String
        <DataMemberAttribute()> _
        Public FixFlag As Integer
        <DataMemberAttribute()> _
        Public ItemGrpID As Integer
        <DataMemberAttribute()> _
        Public EmpName_Input As String
        <DataMemberAttribute()> _
        Public EmpID_Input As String

    End Structure


#Region " Property Procedure "
    ''' <summary>
    ''' Every property below follows the same pattern: write into mRecord, then set IsDirty to
    ''' whether mRecord now differs from mOldRecord. Setting a value back to its snapshot clears the
    ''' flag. If ItemName was A at Backup, setting it to B marks the entity dirty and setting it
    ''' back to A clears it. After Clear, setting a string to an empty string still marks the entity
    ''' dirty, because Nothing and an empty string are not equal.
    ''' </summary>
    Public Property EmpName_Input() As String
        Get
            Return Me.mRecord.EmpName_Input
        End Get
        Set(ByVal Value As String)
            Me.mRecord.EmpName_Input = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property EmpID_Input() As String
        Get
            Return Me.mRecord.EmpID_Input
        End Get
        Set(ByVal Value As String)
            Me.mRecord.EmpID_Input = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    ''' <summary>
    ''' OrdID is the first key. QueryData quotes it in the WHERE clause, and InitSave sends it with
    ''' its snapshot value and the primary-key flag.
    ''' </summary>
    Public Property OrdID() As String
        Get
            Return Me.mRecord.OrdID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrdID = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    ''' <summary>
    ''' RowNo is the second key. QueryData appends it to the WHERE clause as a number, without
    ''' quotes.
    ''' </summary>
    Public Property RowNo() As Integer
        Get
            Return Me.mRecord.RowNo
        End Get
        Set(ByVal Value As Integer)
            Me.mRecord.RowNo = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property ItemID() As String
        Get
            Return Me.mRecord.ItemID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.ItemID = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property ItemCateID() As String
        Get
            Return Me.mRecord.ItemCateID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.ItemCateID = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property ItemName() As String
        Get
            Return Me.mRecord.ItemName
        End Get
        Set(ByVal Value As String)
            Me.mRecord.ItemName = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property ItemSpec() As String
        Get
            Return Me.mRecord.ItemSpec
        End Get
        Set(ByVal Value As String)
            Me.mRecord.ItemSpec = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property UnitTypeID() As String
        Get
            Return Me.mRecord.UnitTypeID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.UnitTypeID = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property UnitName() As String
        Get
            Return Me.mRecord.UnitName
        End Get
        Set(ByVal Value As String)
            Me.mRecord.UnitName = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    ''' <summary>
    ''' UnitQuantity is one of the two factors SyncDataBeforeSave multiplies when Quantity is 0.
    ''' </summary>
    Public Property UnitQuantity() As Decimal
        Get
            Return Me.mRecord.UnitQuantity
        End Get
        Set(ByVal Value As Decimal)
            Me.mRecord.UnitQuantity = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    ''' <summary>
    ''' When Quantity is left at 0, the service-entry path of Save replaces it with UnitQuantity
    ''' times Factor before validation.
    ''' </summary>
    Public Property Quantity() As Decimal
        Get
            Return Me.mRecord.Quantity
        End Get
        Set(ByVal Value As Decimal)
            Me.mRecord.Quantity = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property SalesPrice() As Decimal
        Get
            Return Me.mRecord.SalesPrice
        End Get
        Set(ByVal Value As Decimal)
            Me.mRecord.SalesPrice = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property RetailFactor() As Decimal
        Get
            Return Me.mRecord.RetailFactor
        End Get
        Set(ByVal Value As Decimal)
            Me.mRecord.RetailFactor = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    ''' <summary>
    ''' Factor is the second multiplier in SyncDataBeforeSave. If it is 0, the derived Quantity
    ''' stays 0.
    ''' </summary>
    Public Property Factor() As Decimal
        Get
            Return Me.mRecord.Factor
        End Get
        Set(ByVal Value As Decimal)
            Me.mRecord.Factor = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property Amount_Total() As Decimal
        Get
            Return Me.mRecord.Amount_Total
        End Get
        Set(ByVal Value As Decimal)
            Me.mRecord.Amount_Total = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property Amount_Pati() As Decimal
        Get
            Return Me.mRecord.Amount_Pati
        End Get
        Set(ByVal Value As Decimal)
            Me.mRecord.Amount_Pati = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property Amount_PayType() As Decimal
        Get
            Return Me.mRecord.Amount_PayType
        End Get
        Set(ByVal Value As Decimal)
            Me.mRecord.Amount_PayType = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property OrgID_Exec() As String
        Get
            Return Me.mRecord.OrgID_Exec
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrgID_Exec = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property OrgName_Exec() As String
        Get
            Return Me.mRecord.OrgName_Exec
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrgName_Exec = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property OrgFullPathID_Exec() As String
        Get
            Return Me.mRecord.OrgFullPathID_Exec
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrgFullPathID_Exec = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    ''' <summary>
    ''' EditPriceFlag is an integer column, so InitSave pairs it with Integer.MinValue rather than
    ''' Decimal.MinValue.
    ''' </summary>
    Public Property EditPriceFlag() As Integer
        Get
            Return Me.mRecord.EditPriceFlag
        End Get
        Set(ByVal Value As Integer)
            Me.mRecord.EditPriceFlag = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property UsageID() As String
        Get
            Return Me.mRecord.UsageID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.UsageID = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property


    Public Property UsageName() As String
        Get
            Return Me.mRecord.UsageName
        End Get
        Set(ByVal Value As String)
            Me.mRecord.UsageName = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property MedUnit() As String
        Get
            Return Me.mRecord.MedUnit
        End Get
        Set(ByVal Value As String)
            Me.mRecord.MedUnit = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property PKGUnit() As String
        Get
            Return Me.mRecord.PKGUnit
        End Get
        Set(ByVal Value As String)
            Me.mRecord.PKGUnit = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property MedQuantity() As Decimal
        Get
            Return Me.mRecord.MedQuantity
        End Get
        Set(ByVal Value As Decimal)
            Me.mRecord.MedQuantity = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property FreqID() As String
        Get
            Return Me.mRecord.FreqID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.FreqID = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property FreqUnit() As String
        Get
            Return Me.mRecord.FreqUnit
        End Get
        Set(ByVal Value As String)
            Me.mRecord.FreqUnit = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    ''' <summary>
    ''' FreqQuantity is an integer, unlike the other quantity fields here, which are decimals.
    ''' InitSave therefore passes Integer.MinValue for it.
    ''' </summary>
    Public Property FreqQuantity() As Integer
        Get
            Return Me.mRecord.FreqQuantity
        End Get
        Set(ByVal Value As Integer)
            Me.mRecord.FreqQuantity = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property PerMedQuantity() As Decimal
        Get
            Return Me.mRecord.PerMedQuantity
        End Get
        Set(ByVal Value As Decimal)
            Me.mRecord.PerMedQuantity = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property PerQuantity() As Decimal
        Get
            Return Me.mRecord.PerQuantity
        End Get
        Set(ByVal Value As Decimal)
            Me.mRecord.PerQuantity = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    ''' <summary>
    ''' OrdItemNote is nullable text. InitSave sends Nothing as an empty string, so the current
    ''' value it passes is never Nothing.
    ''' </summary>
    Public Property OrdItemNote() As String
        Get
            Return Me.mRecord.OrdItemNote
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrdItemNote = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property DTOrdID() As String
        Get
            Return Me.mRecord.DTOrdID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.DTOrdID = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    Public Property ItemTypeID() As String
        Get
            Return Me.mRecord.ItemTypeID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.ItemTypeID = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    ''' <summary>
    ''' FixFlag is another integer column. It is compared, like every field, as part of the
    ''' whole-record Equals check in the setter.
    ''' </summary>
    Public Property FixFlag() As Integer
        Get
            Return Me.mRecord.FixFlag
        End Get
        Set(ByVal Value As Integer)
            Me.mRecord.FixFlag = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

    ''' <summary>
    ''' ItemGrpID is the last property, but it still takes part in dirty tracking and in InitSave
    ''' the same way as the rest.
    ''' </summary>
    Public Property ItemGrpID() As Integer
        Get
            Return Me.mRecord.ItemGrpID
        End Get
        Set(ByVal Value As Integer)
            Me.mRecord.ItemGrpID = Value
            Me.IsDirty = Not mOldRecord.Equals(Me.mRecord)

        End Set
    End Property

#End Region

End Class
