' Two service entities map a purchase agreement's main row and its sub rows onto the tables
' Me_Pu_Fl_Hd and Me_Pu_Fl_Sub. Each entity keeps its values in a private structure, plus a second
' copy that holds the last snapshot. Property setters write into the current structure and
' recompute IsDirty by comparing it with the snapshot; Backup and Restore copy between the two,
' and Clear resets both. Save validates only on the service entry path before handing off to the
' base class, which works from the field list that InitSave builds from both copies. QueryData
' loads a single row by primary key through FillObject.
Imports DB.Base.Data.Svc
Imports DB.Base.Pub.Svc
Imports System.Runtime.Serialization
Imports DB.HIS.AppGlobal.Svc

''' <summary>
''' Main agreement entity, keyed by PuFlID alone.
''' </summary>
<DataContract(Namespace := "http://schemas.example/DB.HIS.CLN.ENT", Name:="EnMePuFlHd")> _
Public Class EnMePuFlHd
    Inherits DBOperBase


#Region " 成员变量及存取器 "

    '采购协议主表
    <DataContract([Namespace]:="http://schemas.example/DB.HIS.CLN.ENT", Name:="typMePuFlHd")> _
    Public Structure typMePuFlHd
        <DataMember()> Public PuFlID As String          '内部协议号
        <DataMember()> Public FLNo As String            '外部协议号
        <DataMember()> Public EntID As String           '供应商
        <DataMember()> Public PuFlName As String        '计划名称
        <DataMember()> Public InPutStr As String        '操作
        <DataMember()> Public Date_Begin As String      '起始日期
        <DataMember()> Public Date_End As String        '截止日期
        <DataMember()> Public Discount As Decimal       '折扣率
        <DataMember()> Public Note As String            '备注
        <DataMember()> Public EmpID_Make As String      '制单人
        <DataMember()> Public EmpID_Check As String     '审核人
    End Structure

    ''' <summary>
    ''' Current values: setters write here, and InitSave sends these as the new column values.
    ''' </summary>
    <DataMember()> Private mRecord As New typMePuFlHd
    ''' <summary>
    ''' Snapshot taken by Backup; both IsDirty and the old values passed to AddField come from it.
    ''' Both fields are structures, so assignment copies every field and later edits to mRecord
    ''' leave this copy untouched.
    ''' </summary>
    <DataMember()> Private mOldRecord As New typMePuFlHd

#End Region

#Region " 方法 "

    ''' <summary>
    ''' PKAry(0) is also the column name QueryData puts in its WHERE clause, so the key, the select
    ''' field and the query must change together.
    ''' </summary>
    Sub New()
        TableName = "Me_Pu_Fl_Hd"
        ReDim PKAry(0)
        PKAry(0) = "PuFlID"
        ReDim SelFieldAry(0)
        SelFieldAry(0) = "PuFlID"
    End Sub


    Public Overrides Sub Backup()
        ' Structure assignment copies every field, so the snapshot stays fixed while mRecord is
        ' edited afterwards.
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        mRecord = mOldRecord
        ' After the copy back, the two records are equal, so IsDirty is cleared directly instead
        ' of recomputed.
        IsDirty = False
    End Sub

    Public Overrides Sub Clear()
        ' Assigning Nothing to a structure resets each field to its default: Nothing for the
        ' strings and 0 for Discount.
        mRecord = Nothing
        mOldRecord = Nothing
        ResetStatus()
    End Sub


    Public Overrides Function Save() As Boolean
        ' Sync and validation run only when IsSvcEntry is set; otherwise the base Save runs
        ' without calling Validate.
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not validate() Then
                Return False
            End If
        End If
        Return MyBase.Save()
    End Function

    Public Overrides Sub SyncDataBeforeSave()

    End Sub

    Public Overrides Function Validate() As Boolean
        ' VB string = treats Nothing as equal to "", so an unset field fails here too. The checks
        ' stop at the first failure, so ErrDes holds only that one message.
        If PuFlID = "" Then
            ErrDes = "内部协议号为空！"
            Return False
        End If
        If EntID = "" Then
            ErrDes = "供应商为空！"
            Return False
        End If
        If FLNo = "" Then
            ErrDes = "协议号为空！"
            Return False
        End If


        Return True
    End Function

    Public Overrides Function QueryData() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If
        Dim ResObj As New DataResultSet
        ' Single quotes in the key are doubled, so a key O'K becomes 'O''K' in the statement.
        Dim ssql = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(PuFlID, "'", "''") & "'"
        If DataObj.GetRs(ssql, ResObj) Then
            ' Only exactly one matching row fills the object; zero or several rows return False
            ' without this method setting ErrDes.
            Select Case ResObj.RowCount
                Case 1
                    If ResObj.FillObject(Me) Then
                        Return True
                    Else
                        ErrDes = ResObj.ErrDes
                        Return False
                    End If
                Case 0
                    Return False
                Case Else
                    '' Multi Record
                    Return False
            End Select
        Else
            Return False
        End If
    End Function

    Protected Overrides Sub InitSave()
        ' A new collection is built on each call, so fields from an earlier save never carry over.
        FieldsObj = New TBFieldCollection

        With FieldsObj
            ' Each AddField gets the column name, the current value, a third value ("" for text,
            ' Decimal.MinValue for Discount) and the snapshot value. IIf turns a Nothing text
            ' field into "", but the two date strings are passed as they are, Nothing included.
            .AddField("PuFlID", IIf(IsNothing(mRecord.PuFlID), "", mRecord.PuFlID), "", mOldRecord.PuFlID)
            .AddField("FLNo", IIf(IsNothing(mRecord.FLNo), "", mRecord.FLNo), "", mOldRecord.FLNo)
            .AddField("EntID", IIf(IsNothing(mRecord.EntID), "", mRecord.EntID), "", mOldRecord.EntID)
            .AddField("PuFlName", IIf(IsNothing(mRecord.PuFlName), "", mRecord.PuFlName), "", mOldRecord.PuFlName)
            .AddField("InPutStr", IIf(IsNothing(mRecord.InPutStr), "", mRecord.InPutStr), "", mOldRecord.InPutStr)
            .AddField("Date_Begin", mRecord.Date_Begin, "", mOldRecord.Date_Begin)
            .AddField("Date_End", mRecord.Date_End, "", mOldRecord.Date_End)
            .AddField("Discount", mRecord.Discount, Decimal.MinValue, mOldRecord.Discount)
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note)
            .AddField("EmpID_Make", IIf(IsNothing(mRecord.EmpID_Make), "", mRecord.EmpID_Make), "", mOldRecord.EmpID_Make)
            .AddField("EmpID_Check", IIf(IsNothing(mRecord.EmpID_Check), "", mRecord.EmpID_Check), "", mOldRecord.EmpID_Check)

            .PKAry = PKAry
            .TableName = TableName
        End With

    End Sub
#End Region

#Region " Properties for Fields "


    ''' <summary>
    ''' Every setter recomputes IsDirty against the snapshot, so setting a value back to what Backup
    ''' saved clears it again. For example, after Backup with PuFlID "A", setting "B" gives True and
    ''' setting "A" again gives False.
    ''' </summary>
    Public Property PuFlID() As String
        Get
            Return mRecord.PuFlID
        End Get
        Set(ByVal Value As String)
            mRecord.PuFlID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property FLNo() As String
        Get
            Return mRecord.FLNo
        End Get
        Set(ByVal Value As String)
            mRecord.FLNo = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property EntID() As String
        Get
            Return mRecord.EntID
        End Get
        Set(ByVal Value As String)
            mRecord.EntID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property PuFlName() As String
        Get
            Return mRecord.PuFlName
        End Get
        Set(ByVal Value As String)
            mRecord.PuFlName = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property InPutStr() As String
        Get
            Return mRecord.InPutStr
        End Get
        Set(ByVal Value As String)
            mRecord.InPutStr = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Date_Begin() As String
        Get
            Return mRecord.Date_Begin
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Begin = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Date_End() As String
        Get
            Return mRecord.Date_End
        End Get
        Set(ByVal Value As String)
            mRecord.Date_End = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    ''' <summary>
    ''' Discount is a Decimal and can never be Nothing, so InitSave passes it without the IIf guard.
    ''' </summary>
    Public Property Discount() As Decimal
        Get
            Return mRecord.Discount
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Discount = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Note() As String
        Get
            Return mRecord.Note
        End Get
        Set(ByVal Value As String)
            mRecord.Note = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property EmpID_Make() As String
        Get
            Return mRecord.EmpID_Make
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Make = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property EmpID_Check() As String
        Get
            Return mRecord.EmpID_Check
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Check = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Sub-row entity, keyed by the pair PuFlID and RowNo.
''' </summary>
<DataContract(Namespace:="http://schemas.example/DB.HIS.CLN.ENT", Name:="EnMePuFlSub")> _
Public Class EnMePuFlSub
    Inherits DBOperBase
    '采购协议子表
    <DataContract([Namespace]:="http://schemas.example/DB.HIS.CLN.ENT", Name:="typMePuFlSub")> _
    Public Structure typMePuFlSub
        <DataMember()> Public PuFlID As String      '内部协议号
        <DataMember()> Public RowNo As Integer      '行号
        <DataMember()> Public ItemID As String      '药品编码
        <DataMember()> Public UnitName As String    '单位名称
        <DataMember()> Public Factor As Decimal     '包装系数
        <DataMember()> Public UnitPrice As Decimal  '单价
        <DataMember()> Public Price As Decimal      '进货价格
        <DataMember()> Public Discount As Decimal   '折扣率
        <DataMember()> Public Date_Begin As String  '起始日期
        <DataMember()> Public Date_End As String    '截止日期
        <DataMember()> Public Note As String        '备注
        ''' <summary>
        ''' ItemName and ItemSpec live in the record and the snapshot but are not added in InitSave,
        ''' so they count toward IsDirty yet are not among the saved fields.
        ''' </summary>
        <DataMember()> Public ItemName As String    '药品名称
        <DataMember()> Public ItemSpec As String    '药品规格
    End Structure

    <DataMember()> Private mRecord As New typMePuFlSub
    ''' <summary>
    ''' Snapshot used for IsDirty and for the old values in InitSave, copied by value just as in the
    ''' main entity.
    ''' </summary>
    <DataMember()> Private mOldRecord As New typMePuFlSub

#Region " 方法 "

    Sub New()
        TableName = "Me_Pu_Fl_Sub"
        ' Composite key: QueryData reads PKAry(0) as a quoted text column and PKAry(1) as an
        ' unquoted number, so the order of the two entries matters.
        ReDim PKAry(1)
        PKAry(0) = "PuFlID"
        PKAry(1) = "RowNo"
        ReDim SelFieldAry(1)
        SelFieldAry(0) = "PuFlID"
        SelFieldAry(1) = "RowNo"


    End Sub

    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    Public Overrides Sub Clear()
        ' Resets RowNo and every decimal to 0 and each string to Nothing.
        mRecord = Nothing
        mOldRecord = Nothing
        ResetStatus()
    End Sub


    Public Overrides Function Save() As Boolean
        ' Same gate as the main entity: validation runs only on the service entry path.
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not validate() Then
                Return False
            End If
        End If
        Return MyBase.save()
    End Function

    Public Overrides Sub SyncDataBeforeSave()

    End Sub

    Public Overrides Function Validate() As Boolean
        ' The checks run in order (item, dates, agreement, price), and only the first failing
        ' check sets ErrDes.
        If ItemID = "" Then
            ErrDes = "药品编码为空！"
            Return False
        End If
        ' The dates are compared as strings by character order, not parsed; two Nothing dates
        ' compare equal and pass.
        If Date_Begin > Date_End Then
            ErrDes = "开始日期大于结束日期！"
            Return False
        End If
        If PuFlID = "" Then
            ErrDes = "请选择采购协议"
            Return False
        End If
        ' A zero or negative unit price fails; Price, Factor and Discount are not checked.
        If UnitPrice <= 0 Then
            ErrDes = "请输入计划价格！"
            Return False
        End If
        Return True
    End Function

    Public Overrides Function QueryData() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If
        Dim ResObj As New DataResultSet
        ' RowNo is joined in as an Integer without quotes, so for PuFlID X and RowNo 3 the
        ' condition reads PuFlID='X' and RowNo=3.
        Dim ssql = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(PuFlID, "'", "''") & "' and " & PKAry(1) & "=" & RowNo

        If DataObj.GetRs(ssql, ResObj) Then
            ' One row fills the object; no row or several rows return False, just as in the main
            ' entity.
            Select Case ResObj.RowCount
                Case 1
                    If ResObj.FillObject(Me) Then
                        Return True
                    Else
                        ErrDes = ResObj.ErrDes
                        Return False
                    End If
                Case 0
                    Return False
                Case Else
                    '' Multi Record
                    Return False
            End Select
        Else
            Return False
        End If
    End Function

    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection

        With FieldsObj
            .AddField("PuFlID", IIf(IsNothing(mRecord.PuFlID), "", mRecord.PuFlID), "", mOldRecord.PuFlID)
            ' Numeric fields pass the MinValue of their own type as the third argument: Int32 for
            ' RowNo and Decimal for the rest.
            .AddField("RowNo", mRecord.RowNo, Int32.MinValue, mOldRecord.RowNo)
            .AddField("ItemID", IIf(IsNothing(mRecord.ItemID), "", mRecord.ItemID), "", mOldRecord.ItemID)
            .AddField("UnitName", IIf(IsNothing(mRecord.UnitName), "", mRecord.UnitName), "", mOldRecord.UnitName)
            .AddField("Factor", mRecord.Factor, Decimal.MinValue, mOldRecord.Factor)
            .AddField("UnitPrice", mRecord.UnitPrice, Decimal.MinValue, mOldRecord.UnitPrice)
            .AddField("Price", mRecord.Price, Decimal.MinValue, mOldRecord.Price)
            .AddField("Discount", mRecord.Discount, Decimal.MinValue, mOldRecord.Discount)
            .AddField("Date_Begin", mRecord.Date_Begin, "", mOldRecord.Date_Begin)
            .AddField("Date_End", mRecord.Date_End, "", mOldRecord.Date_End)
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note)
            .PKAry = PKAry
            .TableName = TableName
        End With

    End Sub
#End Region

#Region " Properties for Fields "

    Public Property ItemName() As String
        Get
            Return mRecord.ItemName
        End Get
        Set(ByVal Value As String)
            mRecord.ItemName = Value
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


    Public Property PuFlID() As String
        Get
            Return mRecord.PuFlID
        End Get
        Set(ByVal Value As String)
            mRecord.PuFlID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    ''' <summary>
    ''' RowNo is 0 after New or Clear, so unless it is set, QueryData looks for the row with
    ''' RowNo=0.
    ''' </summary>
    Public Property RowNo() As Integer
        Get
            Return mRecord.RowNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.RowNo = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ItemID() As String
        Get
            Return mRecord.ItemID
        End Get
        Set(ByVal Value As String)
            mRecord.ItemID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property UnitName() As String
        Get
            Return mRecord.UnitName
        End Get
        Set(ByVal Value As String)
            mRecord.UnitName = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Factor() As Decimal
        Get
            Return mRecord.Factor
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Factor = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property UnitPrice() As Decimal
        Get
            Return mRecord.UnitPrice
        End Get
        Set(ByVal Value As Decimal)
            mRecord.UnitPrice = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Price() As Decimal
        Get
            Return mRecord.Price
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Price = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Discount() As Decimal
        Get
            Return mRecord.Discount
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Discount = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    ''' <summary>
    ''' Held as text, so Validate compares it with Date_End by character order.
    ''' </summary>
    Public Property Date_Begin() As String
        Get
            Return mRecord.Date_Begin
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Begin = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Date_End() As String
        Get
            Return mRecord.Date_End
        End Get
        Set(ByVal Value As String)
            mRecord.Date_End = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    ''' <summary>
    ''' Note goes through the IIf guard in InitSave like the other text fields, so a Nothing here is
    ''' saved as "".
    ''' </summary>
    Public Property Note() As String
        Get
            Return mRecord.Note
        End Get
        Set(ByVal Value As String)
            mRecord.Note = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
#End Region

End Class
