' Keeps per-site, per-item, per-batch stock balances in the Me_St_Cur table, where each row holds
' a quantity, three money totals and an expiry text. The class works as a single-record entity
' over that row. Current values sit in mRecord and a snapshot in mOldRecord, so property setters
' can track IsDirty. QueryData loads a row by its three-part key, and InitSave builds the column
' list of current and previous values used when saving. It also provides stock movement methods
' that add to or subtract from the matching row and insert a row when none matched, plus query
' methods that sum quantities or list batches, with every string value passed through SqlText
' before being embedded in SQL.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc

<DataContract(Namespace:="http://his.example/DB.HIS.CLN.ENT", Name:="EnMeStCur")>
Public Class EnMeStCur
    Inherits DBOperBase

    Public Sub New()
        TableName = "Me_St_Cur"
        ' QueryData pairs PKAry(0), (1) and (2) with OrgID_Pl, ItemID and BatchCode in that order,
        ' so the order of this array must match those fields.
        Me.PKAry = New String() {"OrgID_Pl", "ItemID", "BatchCode"}
        Me.SelFieldAry = New String() {"OrgID_Pl", "ItemID", "BatchCode"}
    End Sub

#Region "类定义"
    ''' <summary>
    ''' Value type holding one Me_St_Cur row. Because it is a structure, assigning it copies every
    ''' field, which Backup and Restore rely on. Its Equals compares field by field, which the
    ''' property setters use to recompute IsDirty.
    ''' </summary>
    <DataContract(Namespace:="http://his.example/DB.HIS.CLN.ENT", Name:="typMeStCur")>
    Public Structure typMeStCur
        <DataMember()> Dim OrgID_Pl As String
        <DataMember()> Dim ItemID As String
        <DataMember()> Dim BatchCode As String
        ''' <summary>
        ''' In the stock methods, Storage_S receives SaleAmount, Storage_W receives WholeSaleAmount
        ''' and Storage_C receives CostAmount, while Storage_Q is the quantity.
        ''' </summary>
        <DataMember()> Dim Storage_Q As Decimal
        <DataMember()> Dim Storage_S As Decimal
        <DataMember()> Dim Storage_W As Decimal
        <DataMember()> Dim Storage_C As Decimal
        <DataMember()> Dim OrgID_Pl_FullCode As String
        <DataMember()> Dim InvalidDate As String
    End Structure
#End Region

#Region "记录集定义区"
    ''' <summary>
    ''' Current values read and written by the properties, and the source of the key values in
    ''' QueryData.
    ''' </summary>
    <DataMember()> Dim mRecord As New typMeStCur
    ''' <summary>
    ''' Snapshot taken by Backup. InitSave passes its fields as the previous values, and every
    ''' setter compares the current record against it.
    ''' </summary>
    <DataMember()> Dim mOldRecord As New typMeStCur
#End Region

#Region "状态恢复、验证及初始化功能"
    Public Overrides Sub Backup()
        ' Copies the current record into the snapshot, so setters report dirty only for changes
        ' made after this call.
        Me.mOldRecord = Me.mRecord
    End Sub
    Public Overrides Sub Restore()
        ' Discards edits since the last Backup by copying the snapshot back. IsDirty is cleared
        ' directly because the two records are now equal.
        Me.mRecord = Me.mOldRecord
        Me.IsDirty = False
    End Sub

    '验证
    Public Overrides Function Validate() As Boolean
        ' Accepts every record, so the Validate check in Save never stops a save.
        Return True
    End Function
    '初始化动态数据
    Public Overrides Sub Clear()
        ' Resets both records to default values, with Nothing strings and zero amounts, before the
        ' base status is reset.
        Me.mRecord = New typMeStCur
        Me.mOldRecord = New typMeStCur
        ResetStatus()
    End Sub
#End Region

#Region "记录集解析"

    ''' <summary>
    ''' Loads the row whose key matches the OrgID_Pl, ItemID and BatchCode already set on this
    ''' object. It returns False when the read fails or when the key matches zero or several rows,
    ''' and only a failed FillObject leaves error text in ErrDes.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        If Me.IsSvcEntry = True Then
            ' Service entry calls run SyncDataBeforeQuery before the key fields are read into the
            ' SQL.
            Me.SyncDataBeforeQuery()
        End If

        Dim RstObj As New DataResultSet
        Dim str As String
        ' Key column names come from PKAry and the values from the record, each value passed
        ' through SqlText before quoting.
        str = "Select * From " & Me.TableName & " Where " & Me.PKAry(0) & "='" & SqlText(Me.mRecord.OrgID_Pl) & "' and " & Me.PKAry(1) & "='" & SqlText(Me.mRecord.ItemID) & "' and " & Me.PKAry(2) & "='" & SqlText(Me.mRecord.BatchCode) & "'"
        If DataObj.GetRs(str, RstObj) = False Then Return False

        ' Zero or several matching rows give False without setting ErrDes.
        If RstObj.RowCount <> 1 Then Return False

        If RstObj.FillObject(Me) Then
            Return True
        Else
            Me.ErrDes = RstObj.ErrDes
            Return False
        End If
    End Function
#End Region

#Region " 保存记录集 "
    Protected Overrides Sub InitSave()
        ' Builds FieldsObj with one entry per column: the column name, the current value, a
        ' per-type constant (an empty string for text, Decimal.MinValue for amounts) and the value
        ' from the snapshot. Nothing strings in the key and full-code columns are sent as empty
        ' strings, while InvalidDate is passed as it stands.
        FieldsObj = New TBFieldCollection
        With FieldsObj
            '定义字段集合
            .AddField("OrgID_Pl", IIf(IsNothing(mRecord.OrgID_Pl), "", mRecord.OrgID_Pl), "", mOldRecord.OrgID_Pl)
            .AddField("ItemID", IIf(IsNothing(mRecord.ItemID), "", mRecord.ItemID), "", mOldRecord.ItemID)
            .AddField("BatchCode", IIf(IsNothing(mRecord.BatchCode), "", mRecord.BatchCode), "", mOldRecord.BatchCode)
            .AddField("Storage_Q", mRecord.Storage_Q, Decimal.MinValue, mOldRecord.Storage_Q)
            .AddField("Storage_S", mRecord.Storage_S, Decimal.MinValue, mOldRecord.Storage_S)
            .AddField("Storage_W", mRecord.Storage_W, Decimal.MinValue, mOldRecord.Storage_W)
            .AddField("Storage_C", mRecord.Storage_C, Decimal.MinValue, mOldRecord.Storage_C)
            .AddField("OrgID_Pl_FullCode", IIf(IsNothing(mRecord.OrgID_Pl_FullCode), "", mRecord.OrgID_Pl_FullCode), "", mOldRecord.OrgID_Pl_FullCode)
            .AddField("InvalidDate", mRecord.InvalidDate, "", mOldRecord.InvalidDate)
            ' The collection takes the entity's key list and table name, so the key order set in
            ' the constructor applies here as well.
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With
    End Sub

    Public Overrides Function Save() As Boolean
        ' As a service entry, the method syncs and validates first. A failed Validate leaves
        ' through Exit Function, which returns False, the default Boolean. Other callers go
        ' straight to the base Save.
        If Me.IsSvcEntry = True Then
            SyncDataBeforeSave()
            If Validate() = False Then Exit Function
        End If
        Return MyBase.Save()
    End Function

    ''' <summary>
    ''' Empty here, so the sync step in Save changes nothing for this entity.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
    End Sub

#End Region

#Region " 操作记录集属性函数 "
    '物资库存机构编码
    Public Property OrgID_Pl() As String
        Get
            Return mRecord.OrgID_Pl
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Pl = Value
            ' Dirty status is recomputed from the whole record against the snapshot. Setting a
            ' field back to its value at Backup therefore clears IsDirty again, provided no other
            ' field differs.
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '项目编码
    Public Property ItemID() As String
        Get
            Return mRecord.ItemID
        End Get
        Set(ByVal Value As String)
            mRecord.ItemID = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '批号
    Public Property BatchCode() As String
        Get
            Return mRecord.BatchCode
        End Get
        Set(ByVal Value As String)
            mRecord.BatchCode = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '数量
    Public Property Storage_Q() As Decimal
        Get
            Return mRecord.Storage_Q
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Storage_Q = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Storage_S() As Decimal
        Get
            Return mRecord.Storage_S
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Storage_S = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Storage_W() As Decimal
        Get
            Return mRecord.Storage_W
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Storage_W = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Storage_C() As Decimal
        Get
            Return mRecord.Storage_C
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Storage_C = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '库存机构全编码
    Public Property OrgID_Pl_FullCode() As String
        Get
            Return mRecord.OrgID_Pl_FullCode
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Pl_FullCode = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property InvalidDate() As String
        Get
            Return mRecord.InvalidDate
        End Get
        Set(ByVal Value As String)
            ' InvalidDate is plain text, and StorageSaveFromPati writes a default into this
            ' property when it is blank.
            mRecord.InvalidDate = Value
            Me.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
#End Region

#Region "  公卫库存管理类模块"

    Public Function StorageSaveFromPati(ByVal OrgID As String, _
                      ByVal ItemID As String, _
                      ByVal Batch As String, _
                      ByVal Direct As Decimal, _
                      ByVal Quantity As Decimal, ByVal intFlag As DGlobal.enumInvStockType) As Boolean
        ' Moves stock for one site, item and batch, pricing the amounts from the item's DT_Item
        ' row. Direct 1 adds and Direct -1 subtracts: the Me_St_Cur row is updated, and a row is
        ' inserted when none matched. Depending on intFlag, system configuration flags can make
        ' the call succeed without touching stock, or refuse an issue larger than the stored
        ' quantity.
        Dim StrErr As String
        Dim CostAmount As Decimal = 0
        Dim WholeSaleAmount As Decimal = 0
        Dim SaleAmount As Decimal = 0
        Dim RecSet As New DataResultSet
        Dim RecSetItem As New DataResultSet
        Dim StrSql As String = ""
        Dim StrSqlExec As String

        Try

            StrErr = ""

            '------------库存地点不能为空---------------
            If OrgID = "" Then
                StrErr = "库存机构不能为空!"
                SetErr(StrErr)
                Return False
            End If

            '------------项目不能为空 ---------------
            If ItemID = "" Then
                StrErr = "项目编码不能为空!"
                SetErr(StrErr)
                Return False
            End If

            ' '------根据项目编码查找码表信息------
            StrSql = "Select * From DT_Item WHERE ItemID='" & SqlText(ItemID) & "'"

            ' A failed item read returns False without setting any error text.
            If DataObj.GetRs(StrSql, RecSetItem) Then
                ' CostAmount is the cost amount for the quantity: Quantity × CostPrice ÷ RetailFactor,
                ' e.g. 10 × 2.5 ÷ 5 = 5. A RetailFactor of zero or blank makes the Double result
                ' infinite or NaN, its conversion to Decimal throws, and the Catch returns False.
                CostAmount = Quantity * Val(RecSetItem("CostPrice").ToString & "") / Val(RecSetItem("RetailFactor").ToString & "")
                WholeSaleAmount = Quantity * Val(RecSetItem("WholesalesPrice").ToString & "") / Val(RecSetItem("RetailFactor").ToString & "")
                ' SaleAmount (Quantity × SalesPrice ÷ RetailFactor) is what goes into Storage_S below.
                SaleAmount = Quantity * Val(RecSetItem("SalesPrice").ToString & "") / Val(RecSetItem("RetailFactor").ToString & "")
            Else
                Return False
            End If

            '------------批号不能为空，默认批号000000 --------
            If Batch = "" Then Batch = DGlobal.DefaultBatchNo

            '------------方向不能为0---------------
            If Direct <> 1 And Direct <> -1 Then
                ' Only 1 and -1 pass; 0 or any other value, such as 2, is rejected with this
                ' message.
                StrErr = "应为出库或入库!"
                SetErr(StrErr)
                Return False
            End If

            '-------------有效日期为空，默认设定为最大时间 -----------
            If InvalidDate = "" Then InvalidDate = DGlobal.DefaultInValidate

            '-------------入库或出库存--------------

            '出库已取消自动出库--即不减库存
            If intFlag = DGlobal.enumInvStockType.enumPao AndAlso gApp.SysConfigs.ContainsKey("Inv_Stock_From_Pao") AndAlso gApp.SysConfigs("Inv_Stock_From_Pao").CfgValue Then
                ' With the matching flag on, this kind of movement returns True without writing
                ' stock. The checks above still run first, so a blank site or item or a bad
                ' direction still fails.
                Return True
            End If

            '-------入库已取消自动入库--即不加库存-------
            If intFlag = DGlobal.enumInvStockType.enumPai AndAlso gApp.SysConfigs.ContainsKey("Inv_Stock_From_Pai") AndAlso gApp.SysConfigs("Inv_Stock_From_Pai").CfgValue Then
                Return True
            End If

            ' The blank-expiry default just above goes into this object's own InvalidDate property
            ' rather than a parameter, so it also changes the record and its IsDirty state. Each
            ' branch updates first, so an existing batch row accumulates, and inserts only when
            ' the update touched no row.
            If Direct = 1 Then
                ' Amounts are embedded inside parentheses, so a negative value still forms valid
                ' arithmetic, e.g. Storage_Q+(-3).
                StrSqlExec = "Update Me_St_Cur Set " & _
                    "Storage_Q=Storage_Q+(" & Quantity & "),Storage_S=Storage_S+(" & SaleAmount & "),Storage_C=Storage_C+(" & CostAmount & _
                    "),Storage_W=Storage_W+(" & WholeSaleAmount & ") Where BatchCode='" & SqlText(Batch) & _
                    "' and OrgID_pl='" & SqlText(OrgID) & "'and ItemID='" & SqlText(ItemID) & "'"

                If Not DataObj.ExecSql(StrSqlExec) Then
                    StrErr = DataObj.ErrDes
                    SetErr(StrErr)
                    Return False
                End If

                '保证没有新产生库存记录出错
                If DataObj.RowAffected <= 0 Then
                    ' No row exists for this batch yet, so one is created holding the movement
                    ' values. For example, receiving 10 units into a new batch gives Storage_Q 10
                    ' and the three computed amounts, with this object's InvalidDate as the
                    ' expiry.
                    StrSqlExec = "Insert into Me_St_Cur(OrgID_pl,ItemID,BatchCode,Storage_Q,Storage_S,Storage_W,Storage_C,InvalidDate) " & _
                    "Values ('" & SqlText(OrgID) & "','" & SqlText(ItemID) & "','" & SqlText(Batch) & "'," & Quantity & _
                    "," & SaleAmount & "," & WholeSaleAmount & "," & CostAmount & ",'" & SqlText(InvalidDate) & "')"
                    If Not DataObj.ExecSql(StrSqlExec) Then
                        StrErr = DataObj.ErrDes
                        SetErr(StrErr)
                        Return False
                    End If
                End If

            ElseIf Direct = -1 Then

                '出库时检查库存,若出库数量大于库存或无此库存时则返回错误
                Dim dcmQuantity As Decimal = 0
                ' With the check flag on for this kind of movement, an issue larger than the
                ' stored quantity is refused. For example, 8 stored and 10 requested returns
                ' False, with no error text set.
                If intFlag = DGlobal.enumInvStockType.enumPao AndAlso gApp.SysConfigs.ContainsKey("PaoExecCheckStCur") AndAlso gApp.SysConfigs("PaoExecCheckStCur").CfgValue Then
                    dcmQuantity = CDec(DataObj.GetScalar("SELECT Storage_Q FROM Me_St_Cur WHERE BatchCode='" & SqlText(Batch) & "'and OrgID_pl='" & SqlText(OrgID) & "'and ItemID='" & SqlText(ItemID) & "'"))
                    If dcmQuantity < Quantity Then
                        Return False
                    End If
                End If
                ' The same check applies to the other movement kind under its own flag.
                If intFlag = DGlobal.enumInvStockType.enumPai AndAlso gApp.SysConfigs.ContainsKey("PaiExecCheckStCur") AndAlso gApp.SysConfigs("PaiExecCheckStCur").CfgValue Then
                    dcmQuantity = CDec(DataObj.GetScalar("SELECT Storage_Q FROM Me_St_Cur WHERE BatchCode='" & SqlText(Batch) & "'and OrgID_pl='" & SqlText(OrgID) & "'and ItemID='" & SqlText(ItemID) & "'"))
                    If dcmQuantity < Quantity Then
                        Return False
                    End If
                End If

                ' Subtracts the same computed amounts. When no check flag is on, the balance can
                ' go below zero.
                StrSqlExec = "Update Me_St_Cur Set " & _
                    "Storage_Q=Storage_Q-(" & Quantity & "),Storage_S=Storage_S-(" & SaleAmount & "),Storage_C=Storage_C-(" & CostAmount & _
                    "),Storage_W=Storage_W-(" & WholeSaleAmount & ") Where BatchCode='" & SqlText(Batch) & _
                    "' and OrgID_pl='" & SqlText(OrgID) & "'and ItemID='" & SqlText(ItemID) & "'"
                If Not DataObj.ExecSql(StrSqlExec) Then

                    StrErr = DataObj.ErrDes
                    SetErr(StrErr)
                    Return False
                End If
                '保证没有新产生库存记录出错
                If DataObj.RowAffected <= 0 Then
                    ' An issue from a batch with no row creates one holding the negated values, so
                    ' issuing 5 units gives Storage_Q -5.
                    StrSqlExec = "Insert into Me_St_Cur(OrgID_pl,ItemID,BatchCode,Storage_Q,Storage_S,Storage_W,Storage_C,InvalidDate) " & _
                    "Values ('" & SqlText(OrgID) & "','" & SqlText(ItemID) & "','" & SqlText(Batch) & "'," & -Quantity & _
                    "," & -SaleAmount & "," & -WholeSaleAmount & "," & -CostAmount & ",'" & SqlText(InvalidDate) & "')"
                    If Not DataObj.ExecSql(StrSqlExec) Then
                        StrErr = DataObj.ErrDes
                        SetErr(StrErr)
                        Return False
                    End If
                End If
            End If

            '执行成功
            Return True
        Catch ex As Exception
            ' Any exception, including a failed price conversion, reports the data layer's current
            ' error text through SetErr and returns False.
            StrErr = DataObj.ErrDes
            SetErr(StrErr)
            Return False
        End Try

    End Function

    '********Function Header***********
    ' ** Project:           Base
    ' **  Function Name:      StorageSave
    '****************************************
    Public Function StorageSave(ByVal Direct As Integer, _
           ByVal Quantity As Decimal, _
           ByVal CostAmount As Decimal, _
           ByVal WholeSaleAmount As Decimal, _
           ByVal SaleAmount As Decimal) As Boolean
        ' Moves stock for the key held in this object's record, with no expiry date passed on.
        Return StorageSave(Me.mRecord.OrgID_Pl, Me.mRecord.ItemID, Me.mRecord.BatchCode, Direct, Quantity, CostAmount, WholeSaleAmount, SaleAmount)
    End Function

    ''' <summary>
    ''' Adds (Direct = 1) or subtracts (Direct = -1) the quantity and the three caller-supplied
    ''' amounts on the row for this site, item and batch. A blank batch becomes 000000, and a blank
    ''' InvalidDate keeps an existing row's expiry and gives a new row a far-future date.
    ''' </summary>
    Public Function StorageSave(ByVal OrgID As String, _
                      ByVal ItemID As String, _
                      ByVal Batch As String, _
                      ByVal Direct As Integer, _
                      ByVal Quantity As Decimal, _
                      ByVal CostAmount As Decimal, _
                      ByVal WholeSaleAmount As Decimal, _
                      ByVal SaleAmount As Decimal, _
                      ByVal InvalidDate As String) As Boolean

        Dim RstObj As New DataResultSet

        Try
            Dim StrErr As String
            StrErr = ""

            '------------库存地点不能为空---------------
            If OrgID = "" Then
                StrErr = "库存机构不能为空!"
                SetErr(StrErr)
                Return False
            End If

            '------------项目不能为空 ---------------
            If ItemID = "" Then
                StrErr = "项目编码不能为空!"
                SetErr(StrErr)
                Return False
            End If

            '------------批号不能为空，默认批号000000 --------
            If Batch = "" Then Batch = DGlobal.DefaultBatchNo

            '------------方向不能为0---------------
            If Direct <> 1 And Direct <> -1 Then
                StrErr = "应为出库或入库!"
                SetErr(StrErr)
                Return False
            End If

            '-------------有效日期为空，默认设定为最大时间(已有批次保留其有效日期) -----------
            Dim strSetDate As String = "'" & SqlText(InvalidDate) & "'"
            If InvalidDate = "" Then
                ' The defaulted value is used only by the insert, because strSetDate already holds
                ' the column name.
                InvalidDate = DGlobal.DefaultInValidate
                strSetDate = "InvalidDate"
            End If

            '-------------入库或出库存--------------
            If gApp.GetClientAppData(ClientID).LocalConfigs.ContainsKey("Inv_Stock_FromPati") Then
                ' A client whose local Inv_Stock_FromPati setting is numerically -1 gets success
                ' with no write. Any other value, or a missing key, goes on to move stock.
                ' ClientID selects the calling client's own settings.
                If Val(gApp.GetClientAppData(ClientID).LocalConfigs("Inv_Stock_FromPati").CfgValue) = -1 Then Return True
            End If

            Dim strSql As String

            If Direct = 1 Then

                ' Both directions write a given InvalidDate; a call made without a date keeps the
                ' row's expiry.
                strSql = "Update Me_St_Cur Set " & _
                    "Storage_Q=Storage_Q+(" & Quantity & "),Storage_S=Storage_S+(" & SaleAmount & "),Storage_C=Storage_C+(" & CostAmount & _
                    "),Storage_W=Storage_W+(" & WholeSaleAmount & "),InvalidDate=" & strSetDate & _
                    " Where BatchCode='" & SqlText(Batch) & _
                    "' and OrgID_pl='" & SqlText(OrgID) & "'and ItemID='" & SqlText(ItemID) & "'"
                If Not DataObj.ExecSql(strSql) Then
                    StrErr = DataObj.ErrDes
                    SetErr(StrErr)
                    Return False
                End If

                '保证没有新产生库存记录出错
                If DataObj.RowAffected <= 0 Then
                    strSql = "Insert into Me_St_Cur(OrgID_pl,ItemID,BatchCode,Storage_Q,Storage_S,Storage_W,Storage_C,InvalidDate) " & _
                    "Values ('" & SqlText(OrgID) & "','" & SqlText(ItemID) & "','" & SqlText(Batch) & "'," & Quantity & _
                    "," & SaleAmount & "," & WholeSaleAmount & "," & CostAmount & ",'" & SqlText(InvalidDate) & "')"
                    If Not DataObj.ExecSql(strSql) Then
                        StrErr = DataObj.ErrDes
                        SetErr(StrErr)
                        Return False
                    End If
                End If

            ElseIf Direct = -1 Then

                strSql = "Update Me_St_Cur Set " & _
                    "Storage_Q=Storage_Q-(" & Quantity & "),Storage_S=Storage_S-(" & SaleAmount & "),Storage_C=Storage_C-(" & CostAmount & _
                    "),Storage_W=Storage_W-(" & WholeSaleAmount & "),InvalidDate=" & strSetDate & _
                    " Where BatchCode='" & SqlText(Batch) & _
                    "' and OrgID_pl='" & SqlText(OrgID) & "'and ItemID='" & SqlText(ItemID) & "'"
                If Not DataObj.ExecSql(strSql) Then
                    StrErr = DataObj.ErrDes
                    SetErr(StrErr)
                    Return False
                End If
                '保证没有新产生库存记录出错
                If DataObj.RowAffected <= 0 Then
                    ' An issue with no existing row creates one holding negated values; for
                    ' example, Quantity 4 and CostAmount 12 become -4 and -12.
                    strSql = "Insert into Me_St_Cur(OrgID_pl,ItemID,BatchCode,Storage_Q,Storage_S,Storage_W,Storage_C,InvalidDate) " & _
                    "Values ('" & SqlText(OrgID) & "','" & SqlText(ItemID) & "','" & SqlText(Batch) & "'," & -Quantity & _
                    "," & -SaleAmount & "," & -WholeSaleAmount & "," & -CostAmount & ",'" & SqlText(InvalidDate) & "')"
                    If Not DataObj.ExecSql(strSql) Then
                        StrErr = DataObj.ErrDes
                        SetErr(StrErr)
                        Return False
                    End If
                End If
            End If

            '执行成功
            Return True
        Catch ex As Exception
            Dim StrErr As String
            ' Any exception reports the data layer's current error text through SetErr and returns
            ' False.
            StrErr = DataObj.ErrDes
            SetErr(StrErr)
            Return False
        End Try

    End Function

    Public Function StorageSave(ByVal OrgID As String, _
                         ByVal ItemID As String, _
                         ByVal Batch As String, _
                         ByVal Direct As Integer, _
                         ByVal Quantity As Decimal, _
                         ByVal CostAmount As Decimal, _
                         ByVal WholeSaleAmount As Decimal, _
                         ByVal SaleAmount As Decimal) As Boolean
        ' Same as the full overload with no expiry date, so an existing row keeps its InvalidDate
        ' and a new row gets the far-future default.
        Return StorageSave(OrgID, ItemID, Batch, Direct, Quantity, CostAmount, WholeSaleAmount, SaleAmount, "")
    End Function

    ''' <summary>
    ''' Average unit cost over every batch of the item at the site: total Storage_C divided by total
    ''' Storage_Q, rounded to 8 decimals. For example, batches of 10 units costing 25 and 30 units
    ''' costing 45 give 70 / 40 = 1.75.
    ''' </summary>
    Public Function GetCostPrice_Average(ByVal OrgID_Pl As String, ByVal ItemID As String) As Decimal
        ' **  Function Name:         GetCostPrice_Average
        ' ** Return:               移动平均法获取成本单价
        '----------------------------------------------------------------------------------------------------------------
        Dim strSql As String
        Dim rstObj As New DataResultSet
        strSql = " Select Sum(Storage_Q) Storage_Q, Sum(Storage_C) Storage_C From Me_St_Cur " & _
                 " Where OrgID_Pl ='" & SqlText(OrgID_Pl) & "' " & _
                 " And ItemID ='" & SqlText(ItemID) & "' "
        ' Returns 0 on a failed read, on null totals or on a zero total quantity.
        If Not DataObj.GetRs(strSql, rstObj) Then Return 0
        If rstObj.RowCount = 0 Then Return 0
        ' An aggregate with no GROUP BY returns one row even when nothing matches, with NULL sums,
        ' so these checks catch a site and item that have no stock rows.
        If IsDBNull(rstObj("Storage_Q")) Then Return 0
        If IsDBNull(rstObj("Storage_C")) Then Return 0
        ' A zero total would divide by zero; for example, +5 and -5 across two batches sum to 0,
        ' so the method returns 0.
        If rstObj("Storage_Q") = 0 Then Return 0
        GetCostPrice_Average = rstObj("Storage_C") / rstObj("Storage_Q")
        GetCostPrice_Average = Math.Round(GetCostPrice_Average, 8)
    End Function

    ''' <summary>
    ''' Returns the stored quantity of one batch or, with IsBatchManage False, the total across all
    ''' batches of the item at the site, ignoring Batch. A blank site or item sets an error and
    ''' returns 0, the Decimal default.
    ''' </summary>
    Public Function OStorageQuant(ByVal OrgID As String, _
                    ByVal ItemID As String, _
                     ByVal Batch As String, Optional ByVal IsBatchManage As Boolean = True) As Decimal
        '********函数头部***********
        ' ** Project:           Base
        ' **  Function Name:      OStorageQuant
        ' ** Return:                 Decimal
        '--------------------------------------------------------------------
        Dim StrErr As String
        Dim StrSql As String
        '-------------库存地点不能为空------------------
        StrErr = ""
        If OrgID = "" Then
            StrErr = "库存机构不能为空!"
            SetErr(StrErr)
            Exit Function
        End If
        '------------项目不能为空 ---------------
        If ItemID = "" Then
            StrErr = "项目编码不能为空!"
            SetErr(StrErr)
            Exit Function
        End If

        '------------批号不能为空，默认批号000000 --------
        If Batch = "" Then Batch = DGlobal.DefaultBatchNo

        ' The summed form groups by site and item, so when nothing matches, the query yields no
        ' row rather than a NULL sum.
        If IsBatchManage Then
            '------------SQL字符串------
            StrSql = "select Storage_Q from Me_St_Cur where OrgID_pl='" & SqlText(OrgID) _
            & "' and ItemID='" & SqlText(ItemID) & "' and BatchCode='" & SqlText(Batch) & "'"
        Else
            '------------SQL字符串------
            StrSql = "select Sum(Storage_Q) from Me_St_Cur where OrgID_pl='" & SqlText(OrgID) _
            & "' and ItemID='" & SqlText(ItemID) & "' Group By OrgID_pl ,ItemID"
        End If

        Try
            ' An exception from the query, or from converting its result to Decimal, is caught
            ' below. The function then keeps its default of 0, and the exception text goes to
            ' SetErr.
            OStorageQuant = DataObj.GetScalar(StrSql)
        Catch ex As Exception
            StrErr = ex.ToString
            SetErr(StrErr)
        End Try
    End Function

    ''' <summary>
    ''' Total quantity over all batches of the item at the site. This query has no GROUP BY, so a
    ''' site and item with no rows give a NULL sum.
    ''' </summary>
    Public Function OStorageQuant(ByVal OrgID As String, _
                        ByVal ItemID As String) As Decimal
        '********函数头部***********
        ' ** Project:           Base
        ' **  Function Name:      OStorageQuant
        ' ** Return:                 Decimal
        '--------------------------------------------------------------------
        Dim StrErr As String
        Dim StrSql As String
        '-------------库存地点不能为空------------------
        StrErr = ""
        If OrgID = "" Then
            StrErr = "库存机构不能为空!"
            SetErr(StrErr)
            Exit Function
        End If
        '------------项目不能为空 ---------------
        If ItemID = "" Then
            StrErr = "项目编码不能为空!"
            SetErr(StrErr)
            Exit Function
        End If

        '------------SQL字符串------
        StrSql = "select sum(Storage_Q) from Me_St_Cur where OrgID_pl='" & SqlText(OrgID) _
        & "' and ItemID='" & SqlText(ItemID) & "'"
        Try
            OStorageQuant = DataObj.GetScalar(StrSql)
        Catch ex As Exception
            StrErr = ex.ToString
            SetErr(StrErr)
        End Try
    End Function

    ''' <summary>
    ''' Quantity of one batch of the item, summed across every site; a blank batch means the default
    ''' batch number.
    ''' </summary>
    Public Function AStorageQuant(ByVal ItemID As String, _
                        ByVal Batch As String) As Decimal
        '********函数头部***********
        ' ** Project:           Base
        ' **  Function Name:      AStorageQuant
        ' ** Return:                 Decimal
        '---------------------------------------
        Dim StrErr As String
        Dim StrSql As String

        StrErr = ""

        '------------项目不能为空 ---------------
        If ItemID = "" Then
            StrErr = "项目编码不能为空!"
            SetErr(StrErr)
            Exit Function
        End If

        '------------批号不能为空，默认批号000000 --------
        If Batch = "" Then Batch = DGlobal.DefaultBatchNo

        '------------SQL字符串------
        StrSql = "select sum(Storage_Q) from Me_St_Cur where  ItemID='" & SqlText(ItemID) _
        & "' and BatchCode='" & SqlText(Batch) & "'"
        Try
            AStorageQuant = DataObj.GetScalar(StrSql)
        Catch ex As Exception
            StrErr = ex.ToString
            SetErr(StrErr)
        End Try
    End Function

    ''' <summary>
    ''' Quantity of the item summed across every site and every batch.
    ''' </summary>
    Public Function AStorageQuant(ByVal ItemID As String) As Decimal
        '********函数头部***********
        ' ** Project:           Base
        ' **  Function Name:      AStorageQuant
        ' ** Return:                 Decimal
        '---------------------------------------
        Dim StrErr As String
        Dim StrSql As String
        StrErr = ""

        '------------项目不能为空 ---------------
        If ItemID = "" Then
            StrErr = "项目编码不能为空!"
            SetErr(StrErr)
            Exit Function
        End If

        '------------SQL字符串------
        StrSql = "select sum(Storage_Q) from Me_St_Cur where ItemID='" & SqlText(ItemID) & "'"


        Try
            AStorageQuant = DataObj.GetScalar(StrSql)
        Catch ex As Exception
            StrErr = ex.ToString
            SetErr(StrErr)
        End Try
    End Function

    ''' <summary>
    ''' 获取批号及数量
    ''' </summary>
    ''' <param name="strItem"></param>
    ''' <param name="IsBatchManage">是否批号管理</param>
    ''' <param name="IsOnlyShowStock">是否只取有库存的批号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetBatchQuants(ByVal strOrgID As String, ByVal strItem As String, Optional ByVal IsBatchManage As Boolean = True, Optional ByVal IsOnlyShowStock As Boolean = False) As DataResultSet
        ' Lists each batch of the item at the site with its quantity or, with IsBatchManage False,
        ' one row labelled 000000 holding the total. Blank or whitespace-only site or item codes
        ' set an error and return Nothing, as does a failed read.
        Dim mstrErr As String
        Dim StrSql As String
        Dim RstTmp As New DataResultSet
        Dim strAddOn As String = ""

        mstrErr = ""
        If Trim(strOrgID) = "" Then
            mstrErr = "库存地点编码不能为空!"
            SetErr(mstrErr)
            Return Nothing
        ElseIf Trim(strItem) = "" Then
            mstrErr = "项目编码不能为空!"
            SetErr(mstrErr)
            Return Nothing
        End If

        If IsOnlyShowStock Then
            ' The filter sits in WHERE, so rows with zero or negative quantity are dropped before
            ' summing. For example, in the total row, batches of 10 and -3 give 7 without the
            ' filter and 10 with it.
            strAddOn = " AND Storage_Q > 0 "
        End If
        If IsBatchManage Then
            StrSql = "SELECT BatchCode,Sum(Storage_Q) Storage_Q FROM Me_St_Cur WHERE OrgID_pl= '" & SqlText(strOrgID) & "' and ItemID = '" & SqlText(strItem) & "'" & strAddOn & "Group by BatchCode"
        Else
            ' Without batch management the aggregate has no GROUP BY, so one row comes back even
            ' when nothing matches, holding a NULL quantity.
            StrSql = "SELECT '000000'as BatchCode,Sum(Storage_Q) Storage_Q FROM Me_St_Cur WHERE OrgID_pl= '" & SqlText(strOrgID) & "' and ItemID = '" & SqlText(strItem) & "'" & strAddOn
        End If
        If DataObj.GetRs(StrSql, RstTmp) Then
            Return RstTmp
        Else
            mstrErr = DataObj.ErrDes
            SetErr(mstrErr)
            Return Nothing
        End If
    End Function


    ''' <summary>
    ''' 获取结构批号及数量
    ''' </summary>
    ''' <param name="strOrgID"></param>
    ''' <param name="strItem"></param>
    ''' <param name="IsBatchManage"></param>
    ''' <param name="IsOnlyShowStock"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetBatchQuantsAry(ByVal strOrgID As String, ByVal strItem As String, Optional ByVal IsBatchManage As Boolean = True, Optional ByVal IsOnlyShowStock As Boolean = False) As DGlobal.StructBatchQuantsValidDate()
        ' Turns the rows of GetBatchQuantsvalidDate into an array of batch, quantity and expiry,
        ' keeping the earliest-expiry-first order that the query sets.
        Dim count As Integer = 0
        Dim aryTmp() As DGlobal.StructBatchQuantsValidDate
        Dim cnt As Integer
        Try
            Dim RstTmp As DataResultSet
            RstTmp = GetBatchQuantsvalidDate(strOrgID, strItem, IsBatchManage, IsOnlyShowStock)
            '---------设置返回值------------
            If RstTmp Is Nothing Then
                Return Nothing
            End If
            ' With no rows the array is never allocated and Nothing is returned, the same as for
            ' an error.
            If RstTmp.RowCount > 0 Then
                RstTmp.MoveFirst()
                For count = 0 To RstTmp.RowCount - 1

                    ' The first row sizes the array to one element, and each later row grows it by
                    ' one with ReDim Preserve, so the index always equals the loop count.
                    If count = 0 Then
                        ReDim Preserve aryTmp(count)
                        aryTmp(0).Batch = RstTmp("BatchCode").ToString
                        aryTmp(0).Quants = Val(RstTmp("Storage_Q"))
                        ' A blank expiry, as in the non-batch query, stays blank. Any other value
                        ' must parse as a date and is reduced to year-month-day text.
                        If RstTmp("InvalidDate").ToString.Trim = "" Then
                            aryTmp(0).InValidDate = RstTmp("InvalidDate").ToString
                        Else
                            aryTmp(0).InValidDate = Format(CDate(RstTmp("InvalidDate")), "yyyy-MM-dd")
                        End If

                    Else
                        cnt = UBound(aryTmp) + 1
                        ReDim Preserve aryTmp(cnt)
                        aryTmp(cnt).Batch = RstTmp("BatchCode").ToString
                        aryTmp(cnt).Quants = Val(RstTmp("Storage_Q"))
                        If RstTmp("InvalidDate").ToString.Trim = "" Then
                            aryTmp(cnt).InValidDate = RstTmp("InvalidDate").ToString
                        Else
                            aryTmp(cnt).InValidDate = Format(CDate(RstTmp("InvalidDate")), "yyyy-MM-dd")
                        End If
                    End If
                    RstTmp.MoveNext()
                Next
            End If

            Return aryTmp
        Catch ex As Exception
            ' Any exception, such as an expiry that does not parse as a date, puts its message in
            ' ErrDes and returns Nothing.
            ErrDes = ex.Message
            Return Nothing
        End Try
    End Function

    Public Function GetBatchQuantsvalidDate(ByVal strOrgID As String, ByVal strItem As String, Optional ByVal IsBatchManage As Boolean = True, Optional ByVal IsOnlyShowStock As Boolean = False) As DataResultSet
        ' Like GetBatchQuants, but it also returns InvalidDate and sorts by it ascending, so the
        ' soonest-expiring batches come first. Without batch management it returns one row with
        ' batch 000000, the total and a blank date.
        Dim mstrErr As String
        Dim StrSql As String
        Dim RstTmp As New DataResultSet
        Dim strAddOn As String = ""

        mstrErr = ""
        If Trim(strOrgID) = "" Then
            mstrErr = "库存地点编码不能为空!"
            SetErr(mstrErr)
            Return Nothing
        ElseIf Trim(strItem) = "" Then
            mstrErr = "项目编码不能为空!"
            SetErr(mstrErr)
            Return Nothing
        End If

        If IsOnlyShowStock Then
            strAddOn = " AND Storage_Q > 0 "
        End If
        If IsBatchManage Then
            ' Grouping by InvalidDate as well means one batch appears once for each distinct
            ' expiry among its rows.
            StrSql = "SELECT BatchCode,Sum(Storage_Q) Storage_Q,InvalidDate FROM Me_St_Cur WHERE OrgID_pl= '" & SqlText(strOrgID) & "' and ItemID = '" & SqlText(strItem) & "'" & strAddOn & "Group by BatchCode,InvalidDate Order By invaliddate asc"
        Else
            StrSql = "SELECT '000000'as BatchCode,Sum(Storage_Q) Storage_Q ,'' InvalidDate FROM Me_St_Cur WHERE OrgID_pl= '" & SqlText(strOrgID) & "' and ItemID = '" & SqlText(strItem) & "'" & strAddOn
        End If


        If DataObj.GetRs(StrSql, RstTmp) Then
            Return RstTmp
        Else
            mstrErr = DataObj.ErrDes
            SetErr(mstrErr)
            Return Nothing
        End If
    End Function

#End Region

    '转义SQL字符串中的单引号
    Private Shared Function SqlText(ByVal value As String) As String
        ' Doubles each single quote so the value can sit inside a quoted SQL literal; for example,
        ' a'b becomes a''b.
        Return Replace(value, "'", "''")
    End Function

End Class
