' Maps one row of Me_St_Year_Manage, keyed by YEAR and ORGID_PL, onto a serializable DBOperBase
' entity. It uses a live record and a snapshot. Setters compare the two for IsDirty, and Backup
' and Restore copy between them. QueryData loads the one row matching both keys. Save runs the
' hook and Validate, which has no checks, for service entries, then the base Save, and InitSave
' lists all five columns with current and snapshot values.
Option Strict On
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc

<DataContract([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnMeStYearManage")> _
  Public Class EnMeStYearManage
    Inherits DBOperBase

    Public Sub New()
      TableName = "Me_St_Year_Manage"
      ' Two key names, YEAR first, matching the Where clause order in QueryData.
      ReDim PKAry(1)
      PKAry(0) = "YEAR" : PKAry(1) = "ORGID_PL"
      ReDim SelFieldAry(1)
      SelFieldAry(0) = "YEAR" : SelFieldAry(1) = "ORGID_PL"
    End Sub

    ' inner structure
    <DataContract([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typMeStYearManage")> _
    Public Structure typMeStYearManage
      <DataMember()> Public YEAR As Integer
      <DataMember()> Public ORGID_PL As String
      <DataMember()> Public EMPID_CONVERT As String
      <DataMember()> Public CONVERTDATE As String
      <DataMember()> Public ORGID_PL_FULLCODE As String
    End Structure

    <DataMember()> _
    Private mRecord As New typMeStYearManage
    <DataMember()> _
    Private mOldRecord As New typMeStYearManage

    ' 自定义的其他属性方法写在下面

    Public Overrides Sub Backup()
      ' Value copy of the structure; later edits do not reach the snapshot and IsDirty is
      ' unchanged.
      mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
      mRecord = mOldRecord
      IsDirty = False
    End Sub

    Public Overrides Function Validate() As Boolean
      ' Always passes, so only the base class can reject a save.
      Return True
    End Function

    ' 清除属性，在析构时调用
    Public Overrides Sub Clear()
      mRecord = New typMeStYearManage
      mOldRecord = New typMeStYearManage
      ResetStatus()
    End Sub

    ' 从数据库查询
    Public Overrides Function QueryData() As Boolean
      If IsSvcEntry Then SyncDataBeforeQuery()
      Dim strSql As String, rs As New DataResultSet
      ' YEAR goes in as a bare number and ORGID_PL quoted with quotes doubled; e.g. 5 and O'K give
      ' Where YEAR=5 and ORGID_PL='O''K'.
      strSql = "Select * From " & TableName & " Where " & _
               PKAry(0) & "=" & YEAR & " and " & _
               PKAry(1) & "='" & Replace(ORGID_PL, "'", "''") & "'"
      If DataObj.GetRs(strSql, rs) = True Then
        ' Anything but exactly one row returns False without an error message.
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
        .AddField("YEAR", mRecord.YEAR, Integer.MinValue, mOldRecord.YEAR)
        ' ORGID_PL, EMPID_CONVERT and ORGID_PL_FULLCODE swap Nothing for "", but CONVERTDATE is
        ' passed as is.
        .AddField("ORGID_PL", IIf(IsNothing(mRecord.ORGID_PL), "", mRecord.ORGID_PL), "", mOldRecord.ORGID_PL)
        .AddField("EMPID_CONVERT", IIf(IsNothing(mRecord.EMPID_CONVERT), "", mRecord.EMPID_CONVERT), "", mOldRecord.EMPID_CONVERT)
        .AddField("CONVERTDATE", mRecord.CONVERTDATE, "", mOldRecord.CONVERTDATE)
        .AddField("ORGID_PL_FULLCODE", IIf(IsNothing(mRecord.ORGID_PL_FULLCODE), "", mRecord.ORGID_PL_FULLCODE), "", mOldRecord.ORGID_PL_FULLCODE)

        .PKAry = PKAry
        .TableName = TableName
      End With
    End Sub

    Public Overrides Function Save() As Boolean
      ' Non-service callers reach the base Save without the hook or Validate.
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
    Public Property YEAR() As Integer
      Get
        Return mRecord.YEAR
      End Get
      Set(ByVal value As Integer)
        ' Each setter recomputes IsDirty against the snapshot, so restoring a field's backed-up
        ' value clears the flag.
        mRecord.YEAR = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property ORGID_PL() As String
      Get
        Return mRecord.ORGID_PL
      End Get
      Set(ByVal value As String)
        mRecord.ORGID_PL = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property EMPID_CONVERT() As String
      Get
        Return mRecord.EMPID_CONVERT
      End Get
      Set(ByVal value As String)
        mRecord.EMPID_CONVERT = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property CONVERTDATE() As String
      Get
        Return mRecord.CONVERTDATE
      End Get
      Set(ByVal value As String)
        mRecord.CONVERTDATE = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

    Public Property ORGID_PL_FULLCODE() As String
      Get
        Return mRecord.ORGID_PL_FULLCODE
      End Get
      Set(ByVal value As String)
        mRecord.ORGID_PL_FULLCODE = value
        IsDirty = Not mOldRecord.Equals(mRecord)
      End Set
    End Property

  End Class
