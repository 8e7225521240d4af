' Defines two entities on DBOperBase: one for Pao_Inv rows keyed by InvTypeID and InvID, and one
' for Pao_Inv_Split rows keyed by InvID and ItemID. Each keeps its working values in a structure
' and a second copy taken at Backup. Every property setter writes the working copy and then
' recomputes IsDirty by comparing the two copies. QueryData reads one row by the composite key and
' fills the entity, so the key properties must be set first. Save runs the service-side hooks and
' then the base Save, which relies on the field list that InvTypeID-style InitSave builds. Option
' Strict Off lets Clear assign an Object to the typed structure fields.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc
''' <summary>
''' Both record copies are data members, so a serialized entity carries its backed-up values as well
''' as the current ones, and IsDirty can still be recomputed after the entity is transferred.
''' </summary>
<DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnPaoInv")>
Public Class EnPaoInv
    Inherits DBOperBase

    ''' <summary>
    ''' Holds the current column values; the base class reads and writes them only through the
    ''' public properties below.
    ''' </summary>
    <DataMember()>
    Private mRecord As typPaoInv = New typPaoInv

    ''' <summary>
    ''' Snapshot used as the comparison point for IsDirty and as the source of old values in
    ''' InitSave; it changes only in Backup and Clear.
    ''' </summary>
    <DataMember()>
    Private mOldRecord As typPaoInv = New typPaoInv

    Public Sub New()
        TableName = "Pao_Inv"
        ' The order of PKAry matters: QueryData pairs PKAry(0) with InvTypeID and PKAry(1) with
        ' InvID, so swapping the names would compare each column against the other key's value.
        PKAry = New String(1) {}
        PKAry(0) = "InvTypeID"
        PKAry(1) = "InvID"
        SelFieldAry = New String(1) {}
        SelFieldAry(0) = "InvTypeID"
        SelFieldAry(1) = "InvID"
    End Sub

    Public Overrides Sub Backup()   '本结构成员如果复杂,需要自行确定复制方法
        ' typPaoInv is a structure, so this assignment copies every field. Its members are strings
        ' and integers, so later setter changes to mRecord do not reach the snapshot.
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore() '本结构成员如果复杂,需要自行确定复制方法   
        ' Copies the snapshot back over the working values, so IsDirty can be cleared without
        ' comparing.
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    Public Overrides Function Validate() As Boolean
        '一般需要作主键有效性校验,主键数组如果赋空值,则表明不作主键有效性校验.
        Return True
    End Function

    Public Overrides Sub Clear()  '本结构成员如果复杂,需要自行确定初始设值方法
        ' The boxed default structure has Nothing in every string and 0 in every integer. Each
        ' assignment below unboxes its own copy, which Option Strict Off allows, so the two
        ' records start equal and independent.
        Dim r As Object = New typPaoInv

        mRecord = r
        mOldRecord = r
        ' Clearing both copies first means the entity holds no values and no dirty state after the
        ' base status reset.
        ResetStatus()
    End Sub

    Public Overrides Function QueryData() As Boolean
        Dim strSql As String
        Dim myRS As New DataResultSet

        ' The service-side sync before the query runs only when the entity is in service mode;
        ' otherwise the key values already in mRecord are used as they are.
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If

        ' Each key value has its single quotes doubled before it is placed between quotes. For
        ' example, the value O'B becomes 'O''B' in the Where clause.
        strSql = "Select * From " & Me.TableName & " Where " _
            & Me.PKAry(0) & "='" & Replace(InvTypeID, "'", "''") & "' and " _
            & Me.PKAry(1) & "='" & Replace(InvID, "'", "''") & "'"

        If DataObj.GetRs(strSql, myRS) Then
            ' Zero rows and duplicate rows both give False without setting ErrDes; only a
            ' FillObject failure copies an error description.
            If myRS.RowCount <> 1 Then
                Return False
            Else
                ' FillObject writes the row into this entity, so its values go through the
                ' property setters or fields that the base class maps.
                If myRS.FillObject(Me) Then
                    Return True
                Else
                    ErrDes = myRS.ErrDes
                    Return False
                End If
            End If
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' The field list is rebuilt on every call, so it always reflects the values at save time
    ''' rather than those at load time.
    ''' </summary>
    Protected Overrides Sub InitSave()
        '    '提前装入字段数据以供存储服务使用
        '    '一般来说,对有日期型,字符型,数值型字段,对自动编号字段,应在此初始化.其它类型字段和实体中进行了关联的字段,
        '    '由于实体加载了相应数据,可在实体保存前.实体保存时应装入最新的字段内容
        FieldsObj = New TBFieldCollection

        With FieldsObj
            ' The current string value is passed as "" when it is Nothing, but the old value is
            ' passed unchanged. A record that was never backed up therefore pairs "" with Nothing
            ' here. IIf evaluates both branches, which is harmless because both are plain field
            ' reads.
            .AddField("InvTypeID", IIf(IsNothing(mRecord.InvTypeID), "", mRecord.InvTypeID), "", mOldRecord.InvTypeID)
            .AddField("InvID", IIf(IsNothing(mRecord.InvID), "", mRecord.InvID), "", mOldRecord.InvID)
            ' The date fields are strings, but they are not passed through IIf, so a Nothing date
            ' reaches AddField as Nothing.
            .AddField("Date_Inv", mRecord.Date_Inv, "", mOldRecord.Date_Inv)
            .AddField("EmpID_Inv", IIf(IsNothing(mRecord.EmpID_Inv), "", mRecord.EmpID_Inv), "", mOldRecord.EmpID_Inv)
            .AddField("FootID", IIf(IsNothing(mRecord.FootID), "", mRecord.FootID), "", mOldRecord.FootID)
            ' For integer columns the third argument is Integer.MinValue, where string and date
            ' columns pass "".
            .AddField("CancFlag", mRecord.CancFlag, Integer.MinValue, mOldRecord.CancFlag)
            .AddField("CancType", mRecord.CancType, Integer.MinValue, mOldRecord.CancType)
            .AddField("EmpID_Canc", IIf(IsNothing(mRecord.EmpID_Canc), "", mRecord.EmpID_Canc), "", mOldRecord.EmpID_Canc)
            .AddField("Date_Canc", mRecord.Date_Canc, "", mOldRecord.Date_Canc)
            .AddField("Reason_Canc", IIf(IsNothing(mRecord.Reason_Canc), "", mRecord.Reason_Canc), "", mOldRecord.Reason_Canc)
            ' The key list and table name are copied onto the collection so that the base save has
            ' them alongside the field values.
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With

    End Sub

    ''' <summary>
    ''' This is an empty hook here; Save still calls it in service mode, so code placed in it runs
    ''' before validation.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
        '    '在实体保存前同步实体中加载的字段数据及重装字段数据到字段存储服务
    End Sub

    Public Overrides Function Save() As Boolean
        '  '将实体保存到数据库,提供给应用程序调用(同步到服务器)
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then
                Return False
            End If
        End If

        Return MyBase.Save()
    End Function

    Public Property InvTypeID As String
        Get
            Return mRecord.InvTypeID
        End Get
        Set(value As String)
            mRecord.InvTypeID = value
            ' Compares the whole structure field by field with the snapshot. If a value is changed
            ' and then set back to its backed-up value, IsDirty returns to False.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property InvID As String
        Get
            Return mRecord.InvID
        End Get
        Set(value As String)
            mRecord.InvID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Date_Inv As String
        Get
            Return mRecord.Date_Inv
        End Get
        Set(value As String)
            mRecord.Date_Inv = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID_Inv As String
        Get
            Return mRecord.EmpID_Inv
        End Get
        Set(value As String)
            mRecord.EmpID_Inv = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property FootID As String
        Get
            Return mRecord.FootID
        End Get
        Set(value As String)
            mRecord.FootID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Integer properties follow the same dirty rule. A cleared record holds 0 here, not
    ''' Integer.MinValue.
    ''' </summary>
    Public Property CancFlag As Integer
        Get
            Return mRecord.CancFlag
        End Get
        Set(value As Integer)
            mRecord.CancFlag = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CancType As Integer
        Get
            Return mRecord.CancType
        End Get
        Set(value As Integer)
            mRecord.CancType = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID_Canc As String
        Get
            Return mRecord.EmpID_Canc
        End Get
        Set(value As String)
            mRecord.EmpID_Canc = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Date_Canc As String
        Get
            Return mRecord.Date_Canc
        End Get
        Set(value As String)
            mRecord.Date_Canc = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Reason_Canc As String
        Get
            Return mRecord.Reason_Canc
        End Get
        Set(value As String)
            mRecord.Reason_Canc = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property


    ''' <summary>
    ''' Plain value structure; its fields stay public so the entity can copy and compare it as one
    ''' unit.
    ''' </summary>
    <DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typPaoInv")>
    Structure typPaoInv

        <DataMember()>
        Dim InvTypeID As String

        <DataMember()>
        Dim InvID As String

        <DataMember()>
        Dim Date_Inv As String

        <DataMember()>
        Dim EmpID_Inv As String

        <DataMember()>
        Dim FootID As String

        <DataMember()>
        Dim CancFlag As Integer

        <DataMember()>
        Dim CancType As Integer

        <DataMember()>
        Dim EmpID_Canc As String

        <DataMember()>
        Dim Date_Canc As String

        <DataMember()>
        Dim Reason_Canc As String

    End Structure
End Class

''' <summary>
''' This entity follows the same pattern for split lines, keyed by invoice and item rather than by
''' invoice type and invoice.
''' </summary>
<DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnPaoInvSplit")>
Public Class EnPaoInvSplit
    Inherits DBOperBase

    <DataMember()>
    Private mRecord As typPaoInvSplit = New typPaoInvSplit

    <DataMember()>
    Private mOldRecord As typPaoInvSplit = New typPaoInvSplit

    Public Sub New()
        ' QueryData pairs PKAry(0) with InvID and PKAry(1) with ItemID, so this order must stay in
        ' step with it.
        TableName = "Pao_Inv_Split"
        PKAry = New String(1) {}
        PKAry(0) = "InvID"
        PKAry(1) = "ItemID"
        SelFieldAry = New String(1) {}
        SelFieldAry(0) = "InvID"
        SelFieldAry(1) = "ItemID"
    End Sub

    Public Overrides Sub Backup()   '本结构成员如果复杂,需要自行确定复制方法
        ' A value copy of the structure, so the snapshot keeps its own strings and numbers.
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore() '本结构成员如果复杂,需要自行确定复制方法   
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    Public Overrides Function Validate() As Boolean
        '一般需要作主键有效性校验,主键数组如果赋空值,则表明不作主键有效性校验.
        Return True
    End Function

    Public Overrides Sub Clear()  '本结构成员如果复杂,需要自行确定初始设值方法
        ' Resets both copies to Nothing strings and zero numbers, then clears the base status.
        Dim r As Object = New typPaoInvSplit

        mRecord = r
        mOldRecord = r
        ResetStatus()
    End Sub

    Public Overrides Function QueryData() As Boolean
        Dim strSql As String
        Dim myRS As New DataResultSet

        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If

        ' Quotes in either key are doubled as in the invoice entity, so an ItemID of A'1 is
        ' matched as 'A''1'.
        strSql = "Select * From " & Me.TableName & " Where " _
            & Me.PKAry(0) & "='" & Replace(InvID, "'", "''") & "' and " _
            & Me.PKAry(1) & "='" & Replace(ItemID, "'", "''") & "'"

        If DataObj.GetRs(strSql, myRS) Then
            ' Exactly one row must match this key pair; any other count returns False with ErrDes
            ' unchanged.
            If myRS.RowCount <> 1 Then
                Return False
            Else
                If myRS.FillObject(Me) Then
                    Return True
                Else
                    ErrDes = myRS.ErrDes
                    Return False
                End If
            End If
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' The field list is rebuilt from the current and backed-up split values at every save.
    ''' </summary>
    Protected Overrides Sub InitSave()
        '    '提前装入字段数据以供存储服务使用
        '    '一般来说,对有日期型,字符型,数值型字段,对自动编号字段,应在此初始化.其它类型字段和实体中进行了关联的字段,
        '    '由于实体加载了相应数据,可在实体保存前.实体保存时应装入最新的字段内容
        FieldsObj = New TBFieldCollection

        With FieldsObj
            .AddField("InvID", IIf(IsNothing(mRecord.InvID), "", mRecord.InvID), "", mOldRecord.InvID)
            .AddField("ItemID", IIf(IsNothing(mRecord.ItemID), "", mRecord.ItemID), "", mOldRecord.ItemID)
            .AddField("ItemName", IIf(IsNothing(mRecord.ItemName), "", mRecord.ItemName), "", mOldRecord.ItemName)
            ' Integer columns pass Integer.MinValue as the third argument and decimal columns pass
            ' Decimal.MinValue. A zero quantity or price is therefore an ordinary value distinct
            ' from that argument.
            .AddField("UserDef_ItemNo", mRecord.UserDef_ItemNo, Integer.MinValue, mOldRecord.UserDef_ItemNo)
            .AddField("UserDef_ItemName", IIf(IsNothing(mRecord.UserDef_ItemName), "", mRecord.UserDef_ItemName), "", mOldRecord.UserDef_ItemName)
            .AddField("ItemQuantity", mRecord.ItemQuantity, Decimal.MinValue, mOldRecord.ItemQuantity)
            .AddField("ItemPrice", mRecord.ItemPrice, Decimal.MinValue, mOldRecord.ItemPrice)
            .AddField("ItemSpec", IIf(IsNothing(mRecord.ItemSpec), "", mRecord.ItemSpec), "", mOldRecord.ItemSpec)
            .AddField("ItemAmount", mRecord.ItemAmount, Decimal.MinValue, mOldRecord.ItemAmount)
            .AddField("Ctr0", IIf(IsNothing(mRecord.Ctr0), "", mRecord.Ctr0), "", mOldRecord.Ctr0)
            .AddField("Ctr1", IIf(IsNothing(mRecord.Ctr1), "", mRecord.Ctr1), "", mOldRecord.Ctr1)
            .AddField("Ctr2", IIf(IsNothing(mRecord.Ctr2), "", mRecord.Ctr2), "", mOldRecord.Ctr2)
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With

    End Sub

    Public Overrides Sub SyncDataBeforeSave()
        '    '在实体保存前同步实体中加载的字段数据及重装字段数据到字段存储服务
    End Sub

    ''' <summary>
    ''' This has the same flow as the invoice Save: the hook and Validate run only in service mode,
    ''' and the base Save decides the result.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        '  '将实体保存到数据库,提供给应用程序调用(同步到服务器)
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then
                Return False
            End If
        End If

        Return MyBase.Save()
    End Function

    ''' <summary>
    ''' Every setter below recomputes IsDirty against the last backup, not against the previous
    ''' setter call.
    ''' </summary>
    Public Property InvID As String
        Get
            Return mRecord.InvID
        End Get
        Set(value As String)
            mRecord.InvID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ItemID As String
        Get
            Return mRecord.ItemID
        End Get
        Set(value As String)
            mRecord.ItemID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ItemName As String
        Get
            Return mRecord.ItemName
        End Get
        Set(value As String)
            mRecord.ItemName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property UserDef_ItemNo As Integer
        Get
            Return mRecord.UserDef_ItemNo
        End Get
        Set(value As Integer)
            mRecord.UserDef_ItemNo = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property UserDef_ItemName As String
        Get
            Return mRecord.UserDef_ItemName
        End Get
        Set(value As String)
            mRecord.UserDef_ItemName = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Decimal properties use the same rule. Decimal.Equals compares numeric value, so 1.0 and 1.00
    ''' count as equal when the structures are compared.
    ''' </summary>
    Public Property ItemQuantity As Decimal
        Get
            Return mRecord.ItemQuantity
        End Get
        Set(value As Decimal)
            mRecord.ItemQuantity = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ItemPrice As Decimal
        Get
            Return mRecord.ItemPrice
        End Get
        Set(value As Decimal)
            mRecord.ItemPrice = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ItemSpec As String
        Get
            Return mRecord.ItemSpec
        End Get
        Set(value As String)
            mRecord.ItemSpec = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ItemAmount As Decimal
        Get
            Return mRecord.ItemAmount
        End Get
        Set(value As Decimal)
            mRecord.ItemAmount = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Ctr0 As String
        Get
            Return mRecord.Ctr0
        End Get
        Set(value As String)
            mRecord.Ctr0 = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Ctr1 As String
        Get
            Return mRecord.Ctr1
        End Get
        Set(value As String)
            mRecord.Ctr1 = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Ctr2 As String
        Get
            Return mRecord.Ctr2
        End Get
        Set(value As String)
            mRecord.Ctr2 = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property


    ''' <summary>
    ''' Value structure for one split line; it is copied whole by Backup, Restore and Clear and
    ''' compared whole by the setters.
    ''' </summary>
    <DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typPaoInvSplit")>
    Structure typPaoInvSplit

        <DataMember()>
        Dim InvID As String

        <DataMember()>
        Dim ItemID As String

        <DataMember()>
        Dim ItemName As String

        <DataMember()>
        Dim UserDef_ItemNo As Integer

        <DataMember()>
        Dim UserDef_ItemName As String

        <DataMember()>
        Dim ItemQuantity As Decimal

        <DataMember()>
        Dim ItemPrice As Decimal

        <DataMember()>
        Dim ItemSpec As String

        <DataMember()>
        Dim ItemAmount As Decimal

        <DataMember()>
        Dim Ctr0 As String

        <DataMember()>
        Dim Ctr1 As String

        <DataMember()>
        Dim Ctr2 As String

    End Structure
End Class
