' Maps one row of table Pai_Inv_Split, keyed by InvID plus ItemID, onto a serializable object
' built on DBOperBase. Current values live in mRecord, and Backup copies them into mOldRecord.
' Every property setter compares the two records to keep IsDirty current. QueryData fills the
' object from the row matching both key values. InitSave pairs each current value with its
' backed-up value in a TBFieldCollection. When IsSvcEntry is set, Save runs SyncDataBeforeSave and
' Validate before handing off to the base Save.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc

<DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnPaInvSplit")>
Public Class EnPaInvSplit
    Inherits DBOperBase

    ''' <summary>
    ''' A structure is a value type, so assigning it copies every member at once. Backup, Restore
    ''' and the per-setter dirty check all rely on that copy.
    ''' </summary>
    <DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typPaiInvSplit")>
    Structure typPaiInvSplit
        <DataMember()> Public InvID As String '票据ID
        <DataMember()> Public ItemID As String '收费项目ID。
        <DataMember()> Public ItemName As String '收费项目名称。
        <DataMember()> Public UserDef_ItemNo As Integer '统计编号。关联全院统一抽取收费的序号，表示数据所入的大组
        <DataMember()> Public UserDef_ItemName As String '统计名称。抽取收费的大组对应的名称，如检查费、检验费
        <DataMember()> Public ItemQuantity As Decimal '收费项目的数量。
        <DataMember()> Public ItemPrice As Decimal '收费价格
        <DataMember()> Public ItemSpec As String '收费项目的规格
        <DataMember()> Public ItemAmount As Decimal '收费金额（ItemPrice * ItemQuantity)
        <DataMember()> Public Ctr0 As String '保留0
        <DataMember()> Public Ctr1 As String '保留1
        <DataMember()> Public Ctr2 As String '保留2
    End Structure

    ''' <summary>
    ''' Both records are data members, so the snapshot is serialized along with the current values.
    ''' </summary>
    <DataMember()> Private mRecord As typPaiInvSplit
    <DataMember()> Private mOldRecord As typPaiInvSplit
    ''' <summary>
    ''' QueryData reads PKAry(0) as InvID and PKAry(1) as ItemID, so the order of the key columns
    ''' here must match those two properties.
    ''' </summary>
    Public Sub New()
        TableName = "Pai_Inv_Split"
        ReDim PKAry(1)
        PKAry(0) = "InvID"
        PKAry(1) = "ItemID"
        ReDim SelFieldAry(1)
        SelFieldAry(0) = "InvID"
        SelFieldAry(1) = "ItemID"
    End Sub
    '备份数据
    Public Overrides Sub Backup()
        ' After the copy, later setter calls change only mRecord, so IsDirty stays False until
        ' some field differs from this snapshot.
        mOldRecord = mRecord
    End Sub
    '恢复数据
    Public Overrides Sub Restore()
        ' The records are equal again after the copy, so IsDirty is cleared directly instead of
        ' through a comparison.
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    '检查输入有效性
    Public Overrides Function Validate() As Boolean
        ' No rule is checked, so Save never stops at validation for this entity.
        Return True
    End Function
    '清空数据
    Public Overrides Sub Clear()
        ' Both records return to defaults: strings become Nothing and numbers become 0. This means
        ' a cleared object is not dirty.
        mRecord = New typPaiInvSplit
        mOldRecord = New typPaiInvSplit()
        ResetStatus()
    End Sub
    '根据主键，查询一条数据
    Public Overrides Function QueryData() As Boolean
        Dim strSql As String
        Dim RsTemp As New DB.Base.Data.Svc.DataResultSet

        ' Doubling single quotes keeps a value inside its literal. For example, ab'c becomes
        ' 'ab''c'.
        strSql = "Select * From " + TableName + " Where " _
                + PKAry(0) + "='" + Replace(InvID, "'", "''") + "' and " + PKAry(1) + "='" + Replace(ItemID, "'", "''") + "'"

        ' The SQL text is already built by this point, so any key change made during the sync does
        ' not affect this query.
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If

        If DataObj.GetRs(strSql, RsTemp) = True Then
            ' Only exactly one row counts as found. Zero or several rows return False without
            ' setting ErrDes.
            If RsTemp.RowCount = 1 Then
                If RsTemp.FillObject(Me) Then
                    Return True
                Else
                    ' Passes on the result set's reason for failing to copy the row into this
                    ' object.
                    ErrDes = RsTemp.ErrDes
                    Return False
                End If
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function
    '计算字段默认值
    Protected Overrides Sub InitSave()
        ' A fresh collection on each call keeps fields from an earlier call from piling up.
        FieldsObj = New TBFieldCollection

        With FieldsObj

            ' Null strings in the current record are sent as "", but the old value is passed as it
            ' stands and may be Nothing. IIf evaluates both arms, which is harmless here because
            ' both are plain reads.
            .AddField("InvID", IIf(IsNothing(mRecord.InvID), "", mRecord.InvID), "", mOldRecord.InvID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("ItemID", IIf(IsNothing(mRecord.ItemID), "", mRecord.ItemID), "", mOldRecord.ItemID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("ItemName", IIf(IsNothing(mRecord.ItemName), "", mRecord.ItemName), "", mOldRecord.ItemName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            ' Numeric members cannot be Nothing, so they are passed directly. An unset number is
            ' 0, and the third argument is the type's MinValue.
            .AddField("UserDef_ItemNo", mRecord.UserDef_ItemNo, Integer.MinValue, mOldRecord.UserDef_ItemNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("UserDef_ItemName", IIf(IsNothing(mRecord.UserDef_ItemName), "", mRecord.UserDef_ItemName), "", mOldRecord.UserDef_ItemName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("ItemQuantity", mRecord.ItemQuantity, Decimal.MinValue, mOldRecord.ItemQuantity, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("ItemPrice", mRecord.ItemPrice, Decimal.MinValue, mOldRecord.ItemPrice, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("ItemSpec", IIf(IsNothing(mRecord.ItemSpec), "", mRecord.ItemSpec), "", mOldRecord.ItemSpec, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("ItemAmount", mRecord.ItemAmount, Decimal.MinValue, mOldRecord.ItemAmount, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("Ctr0", IIf(IsNothing(mRecord.Ctr0), "", mRecord.Ctr0), "", mOldRecord.Ctr0, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("Ctr1", IIf(IsNothing(mRecord.Ctr1), "", mRecord.Ctr1), "", mOldRecord.Ctr1, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("Ctr2", IIf(IsNothing(mRecord.Ctr2), "", mRecord.Ctr2), "", mOldRecord.Ctr2, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            ' The collection gets its own copy of the key array and table name.
            .PKAry = PKAry
            .TableName = Me.TableName

        End With

    End Sub

    '保存前数据同步处理
    Public Overrides Sub SyncDataBeforeSave()
    End Sub
    '数据保存。建议不重载本方法，需要时在SyncDataBeforeSave中重载实现
    Public Overrides Function Save() As Boolean
        ' Outside a service entry, both the sync hook and Validate are skipped. Sync runs first so
        ' that Validate sees the synced values.
        If IsSvcEntry Then
            SyncDataBeforeSave()

            If Not Validate() Then
                Return False
            End If
        End If


        Return MyBase.Save()
    End Function
    '票据ID
    Public Property InvID() As String
        Get
            Return mRecord.InvID
        End Get
        Set(ByVal Value As String)
            ' The whole structure is compared with the snapshot using ValueType.Equals, member by
            ' member.
            mRecord.InvID = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '收费项目ID。
    Public Property ItemID() As String
        Get
            Return mRecord.ItemID
        End Get
        Set(ByVal Value As String)
            mRecord.ItemID = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '收费项目名称。
    Public Property ItemName() As String
        Get
            Return mRecord.ItemName
        End Get
        Set(ByVal Value As String)
            mRecord.ItemName = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '统计编号。关联全院统一抽取收费的序号，表示数据所入的大组
    Public Property UserDef_ItemNo() As Integer
        Get
            Return mRecord.UserDef_ItemNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.UserDef_ItemNo = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '统计名称。抽取收费的大组对应的名称，如检查费、检验费
    Public Property UserDef_ItemName() As String
        Get
            Return mRecord.UserDef_ItemName
        End Get
        Set(ByVal Value As String)
            mRecord.UserDef_ItemName = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '收费项目的数量。
    Public Property ItemQuantity() As Decimal
        Get
            Return mRecord.ItemQuantity
        End Get
        Set(ByVal Value As Decimal)
            ' Example: with quantity 2 backed up, setting 3 marks the object dirty, and setting 2
            ' again clears IsDirty.
            mRecord.ItemQuantity = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '收费价格
    Public Property ItemPrice() As Decimal
        Get
            Return mRecord.ItemPrice
        End Get
        Set(ByVal Value As Decimal)
            mRecord.ItemPrice = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '收费项目的规格
    Public Property ItemSpec() As String
        Get
            Return mRecord.ItemSpec
        End Get
        Set(ByVal Value As String)
            mRecord.ItemSpec = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '收费金额（ItemPrice * ItemQuantity)
    Public Property ItemAmount() As Decimal
        Get
            Return mRecord.ItemAmount
        End Get
        Set(ByVal Value As Decimal)
            ' The amount is stored exactly as assigned. With price 12.5 and quantity 2, the record
            ' holds 25 only if 25 is assigned here.
            mRecord.ItemAmount = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '保留0
    Public Property Ctr0() As String
        Get
            Return mRecord.Ctr0
        End Get
        Set(ByVal Value As String)
            mRecord.Ctr0 = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '保留1
    Public Property Ctr1() As String
        Get
            Return mRecord.Ctr1
        End Get
        Set(ByVal Value As String)
            mRecord.Ctr1 = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '保留2
    Public Property Ctr2() As String
        Get
            Return mRecord.Ctr2
        End Get
        Set(ByVal Value As String)
            ' Follows the same pattern as every other setter, so a later Backup resets the
            ' comparison base for this field too.
            mRecord.Ctr2 = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
End Class
