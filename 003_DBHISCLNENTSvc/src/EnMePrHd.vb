' Maps two pharmacy price-adjustment tables to data-contract entities built on DBOperBase:
' EnMePrHd for the header row keyed by AdjustID, and EnMePrSub for detail rows keyed by AdjustID
' plus ItemID. Each entity keeps its edited values in mRecord and a snapshot in mOldRecord. Every
' property setter recomputes IsDirty by comparing the two structures. QueryData loads one row by
' key through DataObj and FillObject. InitSave hands current and snapshot values to a
' TBFieldCollection for the base Save, and Save validates first only when IsSvcEntry is set.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc

#Region "Table:Me_Pr_Hd,Comment:诊所药房调价单"
''' <summary>
''' Header entity for table Me_Pr_Hd; its private record structures are DataMembers, so both the
''' current and the snapshot values travel when the object is serialized.
''' </summary>
<DataContract(Namespace:="http://schemas.example/DB.HIS.CLN.ENT")> _
Public Class EnMePrHd
    Inherits DB.Base.Data.Svc.DBOperBase
#Region "Constructor"
    ''' <summary>
    ''' Sets the table name and a single-column key; QueryData reads PKAry(0) and InitSave passes
    ''' PKAry to the field collection, so both depend on this setup.
    ''' </summary>
    Public Sub New()
        TableName = "Me_Pr_Hd"
        ReDim PKAry(0)
        PKAry(0) = "AdjustID"
        ReDim SelFieldAry(0)
        SelFieldAry(0) = "AdjustID"
    End Sub

#End Region

#Region "Field Property Define"
    ''' <summary>
    ''' Value structure holding one row; because it is a value type, assigning it copies every
    ''' field, which Backup and Restore rely on.
    ''' </summary>
    <DataContract(Namespace:="http://schemas.example/DB.HIS.CLN.ENT")> _
    Structure typMePrHd
        <DataMember()> Public AdjustID As String    '调价单号
        <DataMember()> Public OrgID As String       '库存地点
        <DataMember()> Public InvPropID As String   '出入库事务(关联Me_Cd_DocPty,DocPtyID再关联GL_Cd_Wh,WHID)
        <DataMember()> Public InputDate As String   '申请日期
        <DataMember()> Public AdjustDate As String  '调价日期
        <DataMember()> Public EmpID_Make As String  '制单人(关联HR_Cd_Emp,EmpName)
        <DataMember()> Public EmpID_Check As String '审核人(关联HR_Cd_Emp,EmpName)
        <DataMember()> Public FinishFlag As Boolean '是否完成
        <DataMember()> Public Note As String        '备注
    End Structure

    ''' <summary>
    ''' mRecord holds the edited values and mOldRecord the snapshot; the setters compare them with
    ''' structure Equals, which checks each field, so setting a value back to its snapshot value
    ''' clears IsDirty again.
    ''' </summary>
    <DataMember()> Private mRecord As typMePrHd
    <DataMember()> Private mOldRecord As typMePrHd
#End Region

    Public Overrides Sub Backup()
        ' Copies the whole current record into the snapshot, after which IsDirty compares against
        ' these values; IsDirty itself is not reset here.
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        ' Discards edits by copying the snapshot back, and clears IsDirty since the two records
        ' are now equal.
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    ''' <summary>
    ''' Checks required fields in a fixed order and stops at the first failure, leaving a single
    ''' message through SetErr; a Nothing value also equals "" in VB string comparison, so unset
    ''' fields fail too.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        If Me.AdjustID = "" Then
            SetErr("调价单号不为空！")
            Return False
        End If
        If Me.OrgID = "" Then
            SetErr("库存地点为空！")
            Return False
        End If
        If Me.InputDate = "" Then
            SetErr("调价申请日期为空！")
            Return False
        End If
        If Me.InvPropID = "" Then
            SetErr("出入库事务为空！")
            Return False
        End If
        If Me.AdjustDate = "" Then
            SetErr("调价日期为空")
            Return False
        End If
        ' The server clock, not the local one, is used for the past-date rule below.
        Dim CurDateTime As Object = Me.DataObj.GetServerTime("yyyy-MM-dd HH:mm:ss")
        ' DateDiff by day counts calendar boundaries crossed and ignores the time: an AdjustDate
        ' of yesterday gives 1 and is rejected, today at any hour gives 0 and passes, and a future
        ' date gives a negative number. A date string that cannot be parsed makes
        ' Convert.ToDateTime throw, and nothing in this method catches it.
        If DateDiff(DateInterval.Day, Convert.ToDateTime(Me.AdjustDate), Convert.ToDateTime(CurDateTime)) > 0 Then
            SetErr("调价日期不能小于系统时间")
            Return False
        End If
        Return True
    End Function

    Public Overrides Sub Clear()
        ' CType(Nothing, ...) yields the default structure, with strings set to Nothing and
        ' FinishFlag to False; both records are reset, so IsDirty starts from equal values.
        mRecord = CType(Nothing, typMePrHd)
        mOldRecord = CType(Nothing, typMePrHd)
        ResetStatus()
    End Sub

    Public Overrides Function QueryData() As Boolean
        ' Service entry points run the pre-query sync hook before the SQL is built.
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If
        Dim rs As New DB.Base.Data.Svc.DataResultSet
        Dim fldStr As String
        ' Single quotes in the key are doubled, so a key of AB'1 appears as 'AB''1' in the WHERE
        ' clause.
        fldStr = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(Me.AdjustID, "'", "''") & "'"
        If Me.DataObj.GetRs(fldStr, rs) Then
            ' Succeeds only for exactly one matching row; zero or several rows, or a failed GetRs,
            ' return False without setting ErrDes in this method.
            If rs.RowCount = 1 Then
                If rs.FillObject(Me) Then
                    Return True
                Else
                    Me.ErrDes = rs.ErrDes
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
    ''' Builds the field list the base Save uses, pairing each current value with its snapshot
    ''' value; string fields that are Nothing are sent as "", except InputDate and AdjustDate, which
    ''' go through unchanged.
    ''' </summary>
    Protected Overrides Sub InitSave()
        FieldsObj = New DB.Base.Data.Svc.TBFieldCollection
        With FieldsObj
            .AddField("AdjustID", IIf(IsNothing(mRecord.AdjustID), "", mRecord.AdjustID), "", mOldRecord.AdjustID)
            .AddField("OrgID", IIf(IsNothing(mRecord.OrgID), "", mRecord.OrgID), "", mOldRecord.OrgID)
            .AddField("InvPropID", IIf(IsNothing(mRecord.InvPropID), "", mRecord.InvPropID), "", mOldRecord.InvPropID)
            .AddField("InputDate", mRecord.InputDate, "", mOldRecord.InputDate)
            .AddField("AdjustDate", mRecord.AdjustDate, "", mOldRecord.AdjustDate)
            .AddField("EmpID_Make", IIf(IsNothing(mRecord.EmpID_Make), "", mRecord.EmpID_Make), "", mOldRecord.EmpID_Make)
            .AddField("EmpID_Check", IIf(IsNothing(mRecord.EmpID_Check), "", mRecord.EmpID_Check), "", mOldRecord.EmpID_Check)
            ' FinishFlag is the only non-string field here, and it passes Integer.MinValue where
            ' the string fields pass "".
            .AddField("FinishFlag", mRecord.FinishFlag, Integer.MinValue, mOldRecord.FinishFlag)
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note)
            ' The key columns and table name set in the constructor go along with the fields.
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    ''' <summary>
    ''' Empty hook; Save calls it on service entry before Validate.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
    End Sub

    ''' <summary>
    ''' Validation runs only on service entry; on other paths Save goes straight to the base
    ''' implementation, so Validate's checks, including the past-date rule, are not applied by this
    ''' method there.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Validate() = False Then
                Return False
            End If
        End If
        Return MyBase.Save()
    End Function

#Region "Property define"
    Public Property AdjustID() As String    '调价单号
        Get
            Return mRecord.AdjustID
        End Get
        Set(ByVal Value As String)
            mRecord.AdjustID = Value
            ' Recomputes dirtiness from the full structure after each change; every setter below
            ' follows the same pattern.
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property OrgID() As String   '库存地点
        Get
            Return mRecord.OrgID
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property InvPropID() As String   '出入库事务(关联Me_Cd_DocPty,DocPtyID再关联GL_Cd_Wh,WHID)
        Get
            Return mRecord.InvPropID
        End Get
        Set(ByVal Value As String)
            mRecord.InvPropID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property InputDate() As String   '申请日期
        Get
            Return mRecord.InputDate
        End Get
        Set(ByVal Value As String)
            mRecord.InputDate = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property AdjustDate() As String  '调价日期
        Get
            Return mRecord.AdjustDate
        End Get
        Set(ByVal Value As String)
            mRecord.AdjustDate = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property EmpID_Make() As String  '制单人(关联HR_Cd_Emp,EmpName)
        Get
            Return mRecord.EmpID_Make
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Make = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property EmpID_Check() As String '审核人(关联HR_Cd_Emp,EmpName)
        Get
            Return mRecord.EmpID_Check
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Check = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property FinishFlag() As Boolean '是否完成
        Get
            Return mRecord.FinishFlag
        End Get
        Set(ByVal Value As Boolean)
            mRecord.FinishFlag = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Note() As String    '备注
        Get
            Return mRecord.Note
        End Get
        Set(ByVal Value As String)
            mRecord.Note = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

#End Region

#Region "Public Custom method"
    '修改调价日期
    Public Function UpdateAdjustDate(ByVal CurDate As String) As Boolean
        ' Writes a new AdjustDate straight to the row selected by the current AdjustID through
        ' ExecSql, without touching mRecord, IsDirty or Validate's past-date rule.
        Dim sqlStr As String
        Try
            ' An empty date returns False without setting ErrDes.
            If CurDate = "" Then
                Return False
            End If
            ' CDate parses with the current culture, then the value is rewritten in the invariant
            ' yyyy-MM-dd HH:mm:ss form before it goes into the SQL text; a string CDate cannot
            ' parse throws, and the Catch copies the exception message to ErrDes.
            CurDate = CDate(CurDate).ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)
            sqlStr = "Update " & TableName & " Set AdjustDate ='" & CurDate & "' Where AdjustID='" & Replace(AdjustID, "'", "''") & "'"
            ' On a database failure, DataObj's ErrDes is copied so the caller can see why the
            ' update failed.
            If DataObj.ExecSql(sqlStr) = False Then
                ErrDes = DataObj.ErrDes
                Return False
            End If
            Return True
        Catch ee As Exception
            ErrDes = ee.Message
            Return False
        End Try
    End Function
#End Region
End Class
#End Region

#Region "Table:Me_Pr_Sub,Comment:诊所药房调价单明细"
''' <summary>
''' Detail entity for table Me_Pr_Sub, one row per item within an adjustment, using the same
''' snapshot and dirty-tracking scheme as the header.
''' </summary>
<DataContract(Namespace:="http://schemas.example/DB.HIS.CLN.ENT")> _
Public Class EnMePrSub
    Inherits DB.Base.Data.Svc.DBOperBase
#Region "Constructor"
    Public Sub New()
        TableName = "Me_Pr_Sub"
        ' Two-column key: AdjustID ties the row to its header and ItemID identifies the item
        ' within it; QueryData reads PKAry(0) and PKAry(1) in this order.
        ReDim PKAry(1)
        PKAry(0) = "AdjustID"
        PKAry(1) = "ItemID"
        ReDim SelFieldAry(1)
        SelFieldAry(0) = "AdjustID"
        SelFieldAry(1) = "ItemID"
    End Sub

#End Region

#Region "Field Property Define"
    <DataContract(Namespace:="http://schemas.example/DB.HIS.CLN.ENT")> _
    Structure typMePrSub
        <DataMember()> Public AdjustID As String    '调价单号
        <DataMember()> Public ItemID As String      '项目编码
        <DataMember()> Public UnitName As String    '单位名称
        <DataMember()> Public Factor As Decimal     '包装数量
        <DataMember()> Public WPrice_Old As Decimal '原成本价
        <DataMember()> Public SPrice_Old As Decimal '原销售价（大包装单位价格）
        <DataMember()> Public WPrice_New As Decimal '新成本价
        <DataMember()> Public SPrice_New As Decimal '新销售价（大包装单位价格）
        <DataMember()> Public AdjustNo As String    '调价单号
        <DataMember()> Public Note As String        '备注
        <DataMember()> Public CPrice_Old As Decimal '原成本价
        <DataMember()> Public CPrice_New As Decimal '新成本价

        ''' <summary>
        ''' ItemName and ItemSpec take part in IsDirty and serialization, but InitSave does not add
        ''' them, so Save never writes them.
        ''' </summary>
        <DataMember()> Public ItemName As String
        <DataMember()> Public ItemSpec As String
    End Structure

    ''' <summary>
    ''' Same current/snapshot pair as the header; the setters compare the two to set IsDirty.
    ''' </summary>
    <DataMember()> Private mRecord As typMePrSub
    <DataMember()> Private mOldRecord As typMePrSub
#End Region

    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    Public Overrides Function Validate() As Boolean
        ' ItemID is the only required field here; AdjustID is not checked, and Nothing counts as
        ' empty in this comparison.
        If Me.ItemID = "" Then
            SetErr("项目编码为空！")
            Return False
        End If
        Return True
    End Function

    Public Overrides Sub Clear()
        mRecord = CType(Nothing, typMePrSub)
        mOldRecord = CType(Nothing, typMePrSub)
        ResetStatus()
    End Sub

    Public Overrides Function QueryData() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If
        Dim rs As New DB.Base.Data.Svc.DataResultSet
        Dim fldStr As String
        ' Both key values are quote-escaped and joined with and, so a row is found only when both
        ' the header number and the item match.
        fldStr = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(Me.AdjustID, "'", "''") & "' and " & PKAry(1) & "='" & Replace(Me.ItemID, "'", "''") & "'"
        If Me.DataObj.GetRs(fldStr, rs) Then
            ' Exactly one row is required; in every other case False comes back, and ErrDes is set
            ' only when FillObject fails.
            If rs.RowCount = 1 Then
                If rs.FillObject(Me) Then
                    Return True
                Else
                    Me.ErrDes = rs.ErrDes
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
    ''' Decimal fields pass Decimal.MinValue as the third argument where strings pass ""; decimals
    ''' default to 0 rather than Nothing, so they skip the substitution the strings get.
    ''' </summary>
    Protected Overrides Sub InitSave()
        FieldsObj = New DB.Base.Data.Svc.TBFieldCollection
        With FieldsObj
            .AddField("AdjustID", IIf(IsNothing(mRecord.AdjustID), "", mRecord.AdjustID), "", mOldRecord.AdjustID)
            .AddField("ItemID", IIf(IsNothing(mRecord.ItemID), "", mRecord.ItemID), "", mOldRecord.ItemID)
            .AddField("UnitName", IIf(IsNothing(mRecord.UnitName), "", mRecord.UnitName), "", mOldRecord.UnitName)
            .AddField("Factor", mRecord.Factor, Decimal.MinValue, mOldRecord.Factor)
            .AddField("WPrice_Old", mRecord.WPrice_Old, Decimal.MinValue, mOldRecord.WPrice_Old)
            .AddField("SPrice_Old", mRecord.SPrice_Old, Decimal.MinValue, mOldRecord.SPrice_Old)
            .AddField("WPrice_New", mRecord.WPrice_New, Decimal.MinValue, mOldRecord.WPrice_New)
            .AddField("SPrice_New", mRecord.SPrice_New, Decimal.MinValue, mOldRecord.SPrice_New)
            .AddField("AdjustNo", IIf(IsNothing(mRecord.AdjustNo), "", mRecord.AdjustNo), "", mOldRecord.AdjustNo)
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note)
            .AddField("CPrice_Old", mRecord.CPrice_Old, Decimal.MinValue, mOldRecord.CPrice_Old)
            .AddField("CPrice_New", mRecord.CPrice_New, Decimal.MinValue, mOldRecord.CPrice_New)
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    ''' <summary>
    ''' Same rule as the header: only service entry validates before the base Save.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Validate() = False Then
                Return False
            End If
        End If
        Return MyBase.Save()
    End Function

    ''' <summary>
    ''' Empty pre-save hook, called from Save on service entry.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
    End Sub

#Region "Property define"
    Public Property AdjustID() As String    '调价单号
        Get
            Return mRecord.AdjustID
        End Get
        Set(ByVal Value As String)
            mRecord.AdjustID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ItemID() As String  '项目编码
        Get
            Return mRecord.ItemID
        End Get
        Set(ByVal Value As String)
            mRecord.ItemID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property UnitName() As String    '单位名称
        Get
            Return mRecord.UnitName
        End Get
        Set(ByVal Value As String)
            mRecord.UnitName = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Factor() As Decimal '包装数量
        Get
            Return mRecord.Factor
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Factor = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property WPrice_Old() As Decimal    '原成本价
        Get
            Return mRecord.WPrice_Old
        End Get
        Set(ByVal Value As Decimal)
            mRecord.WPrice_Old = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property SPrice_Old() As Decimal    '原销售价（大包装单位价格）
        Get
            Return mRecord.SPrice_Old
        End Get
        Set(ByVal Value As Decimal)
            mRecord.SPrice_Old = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property WPrice_New() As Decimal    '新成本价
        Get
            Return mRecord.WPrice_New
        End Get
        Set(ByVal Value As Decimal)
            mRecord.WPrice_New = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property SPrice_New() As Decimal    '新销售价（大包装单位价格）
        Get
            Return mRecord.SPrice_New
        End Get
        Set(ByVal Value As Decimal)
            mRecord.SPrice_New = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property AdjustNo() As String    '调价单号
        Get
            Return mRecord.AdjustNo
        End Get
        Set(ByVal Value As String)
            mRecord.AdjustNo = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Note() As String    '备注
        Get
            Return mRecord.Note
        End Get
        Set(ByVal Value As String)
            mRecord.Note = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property CPrice_Old() As Decimal    '原成本价
        Get
            Return mRecord.CPrice_Old
        End Get
        Set(ByVal Value As Decimal)
            mRecord.CPrice_Old = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property CPrice_New() As Decimal    '新成本价
        Get
            Return mRecord.CPrice_New
        End Get
        Set(ByVal Value As Decimal)
            mRecord.CPrice_New = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ItemName() As String
        Get
            Return mRecord.ItemName
        End Get
        Set(ByVal Value As String)
            mRecord.ItemName = Value
            ' Changing ItemName marks the entity dirty even though Save does not write this value.
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ItemSpec() As String
        Get
            Return mRecord.ItemSpec
        End Get
        Set(ByVal Value As String)
            mRecord.ItemSpec = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
#End Region

End Class
#End Region
