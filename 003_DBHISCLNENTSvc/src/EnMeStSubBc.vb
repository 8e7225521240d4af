' Maps one row of the Me_St_Sub_Bc table, keyed by InOutID, RowNo and BatchCode, onto a
' serializable entity built on DBOperBase. The values live in the mRecord structure, and
' mOldRecord holds a snapshot taken by Backup. Each property setter compares the two to set
' IsDirty, and Restore copies the snapshot back. QueryData fills the object from the one matching
' row. Save runs the pre-save hook and Validate for service entries before the base Save, and
' InitSave packs the current and snapshot values of every column into FieldsObj.
Option Strict On
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc

<DataContract([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnMeStSubBc")> _
  Public Class EnMeStSubBc
    Inherits DBOperBase

    Public Sub New()
      TableName = "Me_St_Sub_Bc"
      ' ReDim takes an upper bound, so PKAry(2) holds three key names; QueryData uses them in this
      ' order in its Where clause.
      ReDim PKAry(2)
      PKAry(0) = "InOutID"
      PKAry(1) = "RowNo"
      PKAry(2) = "BatchCode"
      ReDim SelFieldAry(2)
      SelFieldAry(0) = "InOutID"
      SelFieldAry(1) = "RowNo"
      SelFieldAry(2) = "BatchCode"
    End Sub

    ' inner structure
    <DataContract([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typMeStSubBc")> _
    Public Structure typMeStSubBc
      <DataMember()> Public InOutID As String
      <DataMember()> Public RowNo As Integer
      <DataMember()> Public BatchCode As String
      <DataMember()> Public InvalidDate As String
      <DataMember()> Public Quantity As Decimal
      <DataMember()> Public CostAmount As Decimal
      <DataMember()> Public WholeSalesAmount As Decimal
      <DataMember()> Public SalesAmount As Decimal
    End Structure

    ''' <summary>
    ''' Current values, edited through the properties; mOldRecord is the snapshot they are compared
    ''' with and that InitSave passes as the unchanged value.
    ''' </summary>
    <DataMember()> _
    Private mRecord As New typMeStSubBc
    <DataMember()> _
    Private mOldRecord As New typMeStSubBc

    ' 自定义的其他属性方法写在下面


    Public ReadOnly Property Quantity_Old() As Decimal
      Get
        Return mOldRecord.Quantity
      End Get
    End Property
    Public ReadOnly Property CostAmount_Old() As Double
      Get
        Return Convert.ToDouble(mOldRecord.CostAmount)
      End Get
    End Property
    Public ReadOnly Property WholeSalesAmount_Old() As Double
      Get
        Return Convert.ToDouble(mOldRecord.WholeSalesAmount)
      End Get
    End Property
    Public ReadOnly Property SalesAmount_Old() As Double
      Get
        Return Convert.ToDouble(mOldRecord.SalesAmount)
      End Get
    End Property

    Public Overrides Sub Backup()
      ' The structure is a value type, so this copies every field and later edits leave the
      ' snapshot alone; IsDirty is not touched here.
      mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
      mRecord = mOldRecord
      IsDirty = False
    End Sub

    Public Overrides Function Validate() As Boolean
      ' A Nothing, empty or blank InOutID all fail this test; checks stop at the first failure, so
      ' ErrDes carries only that message, and RowNo is never checked.
      If Trim(InOutID) = "" Then
        ErrDes = "库单编码不能为空！" : SetErr(ErrDes) : Return False
      End If
      If Trim(BatchCode) = "" Then
        ErrDes = "物品批号不能为空!" : SetErr(ErrDes) : Return False
      End If

      Return True
    End Function

    ' 清除属性，在析构时调用
    Public Overrides Sub Clear()
      ' Both records return to default values (Nothing strings, zero numbers), so they compare
      ' equal again.
      mRecord = New typMeStSubBc
      mOldRecord = New typMeStSubBc
      ResetStatus()
    End Sub

    ' 从数据库查询
    Public Overrides Function QueryData() As Boolean
      If IsSvcEntry Then SyncDataBeforeQuery()
      Dim strSql As String, rs As New DataResultSet
      ' String keys have single quotes doubled; e.g. InOutID A'1, RowNo 3, BatchCode B7 give Where
      ' InOutID='A''1' and RowNo=3 and BatchCode='B7'.
      strSql = "Select * From " & TableName & " Where " & _
               PKAry(0) & "='" & Replace(InOutID, "'", "''") & "' and " & _
               PKAry(1) & "=" & RowNo & " and " & _
               PKAry(2) & "='" & Replace(BatchCode, "'", "''") & "'"
      If DataObj.GetRs(strSql, rs) = True Then
        ' Only exactly one row counts as found; zero or several rows return False without setting
        ' ErrDes.
        If rs.RowCount = 1 Then
          If rs.FillObject(Me) = True Then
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

    ' 保存
    Protected Overrides Sub InitSave()
      FieldsObj = New TBFieldCollection
      With FieldsObj
        ' 添加各字段与传入的待比较值（未变更的值）
        .AddField("InOutID", IIf(IsNothing(mRecord.InOutID), "", mRecord.InOutID), "", mOldRecord.InOutID)
        .AddField("RowNo", mRecord.RowNo, Integer.MinValue, mOldRecord.RowNo)
        .AddField("BatchCode", IIf(IsNothing(mRecord.BatchCode), "", mRecord.BatchCode), "", mOldRecord.BatchCode)
        .AddField("InvalidDate", mRecord.InvalidDate, "", mOldRecord.InvalidDate)
        .AddField("Quantity", mRecord.Quantity, Decimal.MinValue, mOldRecord.Quantity)
        .AddField("CostAmount", mRecord.CostAmount, Decimal.MinValue, mOldRecord.CostAmount)
        .AddField("WholeSalesAmount", mRecord.WholeSalesAmount, Decimal.MinValue, mOldRecord.WholeSalesAmount)
        .AddField("SalesAmount", mRecord.SalesAmount, Decimal.MinValue, mOldRecord.SalesAmount)

        .PKAry = PKAry
        .TableName = TableName
      End With
    End Sub

    Public Overrides Function Save() As Boolean
      ' Outside service entries, the base Save runs without this class's hook or Validate.
      If IsSvcEntry Then
        SyncDataBeforeSave()
        If Validate() = False Then
          Return False
        End If
      End If
      Return MyBase.Save()
    End Function

    Public Overrides Sub SyncDataBeforeSave()
      ' 业务模块调用前的处理
    End Sub

    ' 属性
    Public Property InOutID() As String
      Get
        Return mRecord.InOutID
      End Get
      Set(ByVal value As String)
        ' Each setter recomputes IsDirty against the whole snapshot; e.g. after Backup with RowNo
        ' 5, setting 7 marks it dirty and setting 5 again clears it.
        mRecord.InOutID = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property RowNo() As Integer
      Get
        Return mRecord.RowNo
      End Get
      Set(ByVal value As Integer)
        mRecord.RowNo = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property BatchCode() As String
      Get
        Return mRecord.BatchCode
      End Get
      Set(ByVal value As String)
        mRecord.BatchCode = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property InvalidDate() As String
      Get
        Return mRecord.InvalidDate
      End Get
      Set(ByVal value As String)
        mRecord.InvalidDate = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property Quantity() As Decimal
      Get
        Return mRecord.Quantity
      End Get
      Set(ByVal value As Decimal)
        mRecord.Quantity = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property CostAmount() As Decimal
      Get
        Return mRecord.CostAmount
      End Get
      Set(ByVal value As Decimal)
        mRecord.CostAmount = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property WholeSalesAmount() As Decimal
      Get
        Return mRecord.WholeSalesAmount
      End Get
      Set(ByVal value As Decimal)
        mRecord.WholeSalesAmount = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property SalesAmount() As Decimal
      Get
        Return mRecord.SalesAmount
      End Get
      Set(ByVal value As Decimal)
        mRecord.SalesAmount = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

  End Class
