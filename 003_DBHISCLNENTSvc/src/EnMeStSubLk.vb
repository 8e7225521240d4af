' Maps one row of Me_St_Sub_Lk, keyed by INOUTID, ROWNO, LINKINOUTID and LINKROWNO, onto a
' serializable DBOperBase entity. The values sit in mRecord, and Backup copies them into
' mOldRecord. Every setter compares the two to keep IsDirty current, and Restore rolls back to the
' snapshot. QueryData loads the single row matching all four keys. Save runs the pre-save hook and
' Validate for service entries, and Validate accepts anything, before the base Save. InitSave
' hands current and snapshot values of all nine columns to FieldsObj.
Option Strict On
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc

<DataContract([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnMeStSubLk")> _
  Public Class EnMeStSubLk
    Inherits DBOperBase

    Public Sub New()
      TableName = "Me_St_Sub_Lk"
      ' Upper bound 3 gives four key names, used in this order by QueryData.
      ReDim PKAry(3)
      PKAry(0) = "INOUTID" : PKAry(1) = "ROWNO"
      PKAry(2) = "LINKINOUTID" : PKAry(3) = "LINKROWNO"
      ReDim SelFieldAry(3)
      SelFieldAry(0) = "INOUTID" : SelFieldAry(1) = "ROWNO"
      SelFieldAry(2) = "LINKINOUTID" : SelFieldAry(3) = "LINKROWNO"
    End Sub

    ' inner structure
    <DataContract([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typMeStSubLk")> _
    Public Structure typMeStSubLk
      <DataMember()> Public INOUTID As String
      <DataMember()> Public ROWNO As Integer
      <DataMember()> Public LINKINOUTID As String
      <DataMember()> Public LINKROWNO As Integer
      <DataMember()> Public QUANTITY As Decimal
      <DataMember()> Public COSTPRICE As Decimal
      <DataMember()> Public WHOLESALESPRICE As Decimal
      <DataMember()> Public SALESPRICE As Decimal
      <DataMember()> Public LINKROLE As Boolean
    End Structure

    ''' <summary>
    ''' Live values; mOldRecord is the snapshot used for dirty checks and passed to AddField as the
    ''' unchanged value.
    ''' </summary>
    <DataMember()> _
    Private mRecord As New typMeStSubLk
    <DataMember()> _
    Private mOldRecord As New typMeStSubLk

    ' 自定义的其他属性方法写在下面

    Public Overrides Sub Backup()
      ' Copies the whole structure by value, so the snapshot is independent of later edits;
      ' IsDirty stays as it was.
      mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
      ' After copying back the records are equal, so the flag is cleared.
      mRecord = mOldRecord
      IsDirty = False
    End Sub

    Public Overrides Function Validate() As Boolean
      ' No checks, so a service-entry save never stops at validation.
      Return True
    End Function

    ' 清除属性，在析构时调用
    Public Overrides Sub Clear()
      ' Resets both records to defaults (Nothing, zero, False) so they match.
      mRecord = New typMeStSubLk
      mOldRecord = New typMeStSubLk
      ResetStatus()
    End Sub

    ' 从数据库查询
    Public Overrides Function QueryData() As Boolean
      If IsSvcEntry Then SyncDataBeforeQuery()
      Dim strSql As String, rs As New DataResultSet
      ' The two integer keys go in unquoted and the strings quoted with quotes doubled; e.g. X'1,
      ' 2, Y, 4 give Where INOUTID='X''1' and ROWNO=2 and LINKINOUTID='Y' and LINKROWNO=4.
      strSql = "Select * From " & TableName & " Where " & _
               PKAry(0) & "='" & Replace(INOUTID, "'", "''") & "' and " & _
               PKAry(1) & "=" & ROWNO & " and " & _
               PKAry(2) & "='" & Replace(LINKINOUTID, "'", "''") & "' and " & _
               PKAry(3) & "=" & LINKROWNO
      If DataObj.GetRs(strSql, rs) = True Then
        ' Zero or several rows both return False and leave ErrDes unset; only a FillObject failure
        ' copies its message.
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
        .AddField("INOUTID", IIf(IsNothing(mRecord.INOUTID), "", mRecord.INOUTID), "", mOldRecord.INOUTID)
        .AddField("ROWNO", mRecord.ROWNO, Integer.MinValue, mOldRecord.ROWNO)
        .AddField("LINKINOUTID", IIf(IsNothing(mRecord.LINKINOUTID), "", mRecord.LINKINOUTID), "", mOldRecord.LINKINOUTID)
        .AddField("LINKROWNO", mRecord.LINKROWNO, Integer.MinValue, mOldRecord.LINKROWNO)
        .AddField("QUANTITY", mRecord.QUANTITY, Decimal.MinValue, mOldRecord.QUANTITY)
        .AddField("COSTPRICE", mRecord.COSTPRICE, Decimal.MinValue, mOldRecord.COSTPRICE)
        .AddField("WHOLESALESPRICE", mRecord.WHOLESALESPRICE, Decimal.MinValue, mOldRecord.WHOLESALESPRICE)
        .AddField("SALESPRICE", mRecord.SALESPRICE, Decimal.MinValue, mOldRecord.SALESPRICE)
        .AddField("LINKROLE", mRecord.LINKROLE, Integer.MinValue, mOldRecord.LINKROLE)

        .PKAry = PKAry
        .TableName = TableName
      End With
    End Sub

    Public Overrides Function Save() As Boolean
      ' The empty hook and Validate only run for service entries; otherwise control goes straight
      ' to the base Save.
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
    Public Property INOUTID() As String
      Get
        Return mRecord.INOUTID
      End Get
      Set(ByVal value As String)
        ' Every setter recomputes IsDirty from a full structure comparison; e.g. after Backup with
        ' LINKROLE False, setting True marks it dirty and setting False again clears it.
        mRecord.INOUTID = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property ROWNO() As Integer
      Get
        Return mRecord.ROWNO
      End Get
      Set(ByVal value As Integer)
        mRecord.ROWNO = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property LINKINOUTID() As String
      Get
        Return mRecord.LINKINOUTID
      End Get
      Set(ByVal value As String)
        mRecord.LINKINOUTID = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property LINKROWNO() As Integer
      Get
        Return mRecord.LINKROWNO
      End Get
      Set(ByVal value As Integer)
        mRecord.LINKROWNO = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property QUANTITY() As Decimal
      Get
        Return mRecord.QUANTITY
      End Get
      Set(ByVal value As Decimal)
        mRecord.QUANTITY = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property COSTPRICE() As Decimal
      Get
        Return mRecord.COSTPRICE
      End Get
      Set(ByVal value As Decimal)
        mRecord.COSTPRICE = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property WHOLESALESPRICE() As Decimal
      Get
        Return mRecord.WHOLESALESPRICE
      End Get
      Set(ByVal value As Decimal)
        mRecord.WHOLESALESPRICE = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property SALESPRICE() As Decimal
      Get
        Return mRecord.SALESPRICE
      End Get
      Set(ByVal value As Decimal)
        mRecord.SALESPRICE = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property LINKROLE() As Boolean
      Get
        Return mRecord.LINKROLE
      End Get
      Set(ByVal value As Boolean)
        mRecord.LINKROLE = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

  End Class
