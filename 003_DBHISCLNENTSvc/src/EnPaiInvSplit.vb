' Maps one row of the Pai_Inv_Split table, keyed by InvID and ItemID, onto a serializable object.
' The working values live in mRecord and a snapshot lives in mOldRecord, and every property setter
' compares the two to keep IsDirty current. QueryData loads a row by the key pair into this
' object. InitSave builds FieldsObj, pairing each current value with its snapshot value. Save
' syncs and validates only for service entries, then hands off to the base class. Backup, Restore
' and Clear move data between the working record and the snapshot.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
<DataContract(Namespace:="http://contoso.example/DB.HIS.CLN.ENT", Name:="EnPaiInvSplit")> _
Public Class EnPaiInvSplit
    Inherits DBOperBase
    ''' <summary>
    ''' Holds the working values. Because it is a DataMember, its contents travel with the object
    ''' when it is serialized.
    ''' </summary>
    <DataMember()> Private mRecord As typPaiInvSplit
    ''' <summary>
    ''' The baseline used to compute IsDirty and to supply old values in InitSave. It is also
    ''' serialized, so a receiver can still tell what changed.
    ''' </summary>
    <DataMember()> Private mOldRecord As typPaiInvSplit
    ''' <summary>
    ''' This is a structure, so assigning one record to another copies every field rather than
    ''' sharing them; Backup and Restore depend on that copy.
    ''' </summary>
    <DataContract(Namespace:="http://contoso.example/DB.HIS.CLN.ENT", Name:="typPaiInvSplit")> Public Structure typPaiInvSplit
        <DataMember()> Public InvID As String '付款编号
        <DataMember()> Public ItemID As String '收费项目编号
        <DataMember()> Public ItemName As String '收费项目名称
        <DataMember()> Public UserDef_ItemNo As Integer '自定义项目编号
        <DataMember()> Public UserDef_ItemName As String '自定义项目名称
        <DataMember()> Public ItemQuantity As Decimal '项目数量
        <DataMember()> Public ItemPrice As Decimal '项目单价
        <DataMember()> Public ItemSpec As String '收费项目规格
        <DataMember()> Public ItemAmount As Decimal '项目金额
        <DataMember()> Public Ctr0 As String '控制标记
        <DataMember()> Public Ctr1 As String '分类名称
        <DataMember()> Public Ctr2 As String '控制标记
    End Structure

    Public Sub New()
        ' QueryData pairs PKAry(0) with InvID and PKAry(1) with ItemID, so the order of these two
        ' entries must match.
        TableName = "Pai_Inv_Split"
        'Set pkAry 
        ReDim PKAry(1)
        PKAry(0) = "InvID"
        PKAry(1) = "ItemID"

        'Set SelFieldAary.
        ReDim SelFieldAry(1)
        SelFieldAry(0) = "InvID"
        SelFieldAry(1) = "ItemID"
    End Sub

    Public Overrides Sub Backup()
        ' Takes a copy of the current values as the new baseline; IsDirty is left as it is until
        ' the next setter call.
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        ' Throws away unsaved edits by copying the snapshot back, then clears the dirty flag.
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    Public Overrides Function Validate() As Boolean
        ' Always returns True, so the check inside Save never stops a save.
        Return True
    End Function

    Public Overrides Sub Clear()
        ' Both records become empty structures, so string fields are Nothing and numeric fields
        ' are zero until they are set or loaded.
        mRecord = New typPaiInvSplit
        mOldRecord = New typPaiInvSplit
        ResetStatus()
    End Sub

    '由主键读取一个Record 到Object
    Public Overrides Function QueryData() As Boolean
        Dim sql As String
        Dim rs As New Base.Data.Svc.DataResultSet
        ' For a service entry, state is synced before the key values below are read.
        If IsSvcEntry Then SyncDataBeforeQuery()
        ' Single quotes in the keys are doubled. For example, an InvID of A'1 becomes the literal
        ' 'A''1'. Both keys must be set beforehand, because they are read from mRecord.
        sql = "Select * From " + TableName + " Where " + PKAry(0) + "='" + Replace(InvID, "'", "''") & "' and " + PKAry(1) + "='" + Replace(ItemID, "'", "''") & "'"
        If DataObj.GetRs(sql, rs) Then
            ' Succeeds only when exactly one row matches. Zero or several rows, or a failed GetRs,
            ' return False without setting ErrDes.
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

    '将对象实例中的字段初始化到FieldsObj()中
    Protected Overrides Sub InitSave()
        Dim flds As TBFieldCollection
        ' A fresh collection is built on every call, so fields from an earlier save are not
        ' carried over.
        FieldsObj = New TBFieldCollection
        flds = FieldsObj

        ' A string that is Nothing is sent as "", while the old value is passed unchanged and can
        ' still be Nothing. The third argument is "" for string columns and the type's MinValue
        ' for numeric columns.
        flds.AddField("InvID", IIf(IsNothing(mRecord.InvID), "", mRecord.InvID), "", mOldRecord.InvID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing) '付款编号
        flds.AddField("ItemID", IIf(IsNothing(mRecord.ItemID), "", mRecord.ItemID), "", mOldRecord.ItemID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing) '收费项目编号
        flds.AddField("ItemName", IIf(IsNothing(mRecord.ItemName), "", mRecord.ItemName), "", mOldRecord.ItemName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing) '收费项目名称
        ' Numeric fields are passed as they are, so a cleared record sends zero.
        flds.AddField("UserDef_ItemNo", mRecord.UserDef_ItemNo, Integer.MinValue, mOldRecord.UserDef_ItemNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing) '自定义项目编号
        flds.AddField("UserDef_ItemName", IIf(IsNothing(mRecord.UserDef_ItemName), "", mRecord.UserDef_ItemName), "", mOldRecord.UserDef_ItemName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing) '自定义项目名称
        flds.AddField("ItemQuantity", mRecord.ItemQuantity, Decimal.MinValue, mOldRecord.ItemQuantity, FieldDefaultConversion.None, SelectStyle.Normal, Nothing) '项目数量
        flds.AddField("ItemPrice", mRecord.ItemPrice, Decimal.MinValue, mOldRecord.ItemPrice, FieldDefaultConversion.None, SelectStyle.Normal, Nothing) '项目单价
        flds.AddField("ItemSpec", IIf(IsNothing(mRecord.ItemSpec), "", mRecord.ItemSpec), "", mOldRecord.ItemSpec, FieldDefaultConversion.None, SelectStyle.Normal, Nothing) '收费项目规格
        flds.AddField("ItemAmount", mRecord.ItemAmount, Decimal.MinValue, mOldRecord.ItemAmount, FieldDefaultConversion.None, SelectStyle.Normal, Nothing) '项目金额
        flds.AddField("Ctr0", IIf(IsNothing(mRecord.Ctr0), "", mRecord.Ctr0), "", mOldRecord.Ctr0, FieldDefaultConversion.None, SelectStyle.Normal, Nothing) '控制标记
        flds.AddField("Ctr1", IIf(IsNothing(mRecord.Ctr1), "", mRecord.Ctr1), "", mOldRecord.Ctr1, FieldDefaultConversion.None, SelectStyle.Normal, Nothing) '分类名称
        flds.AddField("Ctr2", IIf(IsNothing(mRecord.Ctr2), "", mRecord.Ctr2), "", mOldRecord.Ctr2, FieldDefaultConversion.None, SelectStyle.Normal, Nothing) '控制标记

        ' The collection carries its own key list and table name, separate from this object.
        flds.PKAry = PKAry
        flds.TableName = TableName
        ' This only drops the local alias; FieldsObj still holds the collection.
        flds = Nothing
    End Sub

    Public Overrides Function Save() As Boolean
        ' Only a service entry is synced and validated; any other caller goes straight to the base
        ' save.
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Validate() = False Then Return False
        End If
        Return MyBase.Save()
    End Function

    Public Property InvID() As String '付款编号
        Get
            Return mRecord.InvID
        End Get
        Set(ByVal Value As String)
            mRecord.InvID = Value
            ' Structure equality compares field by field, so restoring the original value clears
            ' the flag again. For example, a snapshot InvID of "A" set to "B" makes IsDirty True,
            ' and setting it back to "A" makes it False.
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ItemID() As String '收费项目编号
        Get
            Return mRecord.ItemID
        End Get
        Set(ByVal Value As String)
            ' ItemID is the second key column, so changing it changes which row QueryData reads.
            mRecord.ItemID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ItemName() As String '收费项目名称
        Get
            Return mRecord.ItemName
        End Get
        Set(ByVal Value As String)
            mRecord.ItemName = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property UserDef_ItemNo() As Integer '自定义项目编号
        Get
            Return mRecord.UserDef_ItemNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.UserDef_ItemNo = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property UserDef_ItemName() As String '自定义项目名称
        Get
            Return mRecord.UserDef_ItemName
        End Get
        Set(ByVal Value As String)
            mRecord.UserDef_ItemName = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ItemQuantity() As Decimal '项目数量
        Get
            Return mRecord.ItemQuantity
        End Get
        Set(ByVal Value As Decimal)
            mRecord.ItemQuantity = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ItemPrice() As Decimal '项目单价
        Get
            Return mRecord.ItemPrice
        End Get
        Set(ByVal Value As Decimal)
            mRecord.ItemPrice = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ItemSpec() As String '收费项目规格
        Get
            Return mRecord.ItemSpec
        End Get
        Set(ByVal Value As String)
            mRecord.ItemSpec = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ItemAmount() As Decimal '项目金额
        Get
            Return mRecord.ItemAmount
        End Get
        Set(ByVal Value As Decimal)
            ' The amount is stored exactly as given; nothing in this class derives it from
            ' ItemQuantity and ItemPrice.
            mRecord.ItemAmount = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Ctr0() As String '控制标记
        Get
            Return mRecord.Ctr0
        End Get
        Set(ByVal Value As String)
            mRecord.Ctr0 = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Ctr1() As String '分类名称
        Get
            Return mRecord.Ctr1
        End Get
        Set(ByVal Value As String)
            mRecord.Ctr1 = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Ctr2() As String '控制标记
        Get
            Return mRecord.Ctr2
        End Get
        Set(ByVal Value As String)
            mRecord.Ctr2 = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

End Class
