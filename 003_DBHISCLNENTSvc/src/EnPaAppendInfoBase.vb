' Maps one row of a table keyed by SerialNo, AppendTypeID and RowNo onto an entity that can be
' serialized as a data contract, built on DBOperBase. Each property setter writes into the mRecord
' structure and recomputes IsDirty against the mOldRecord snapshot, which Backup takes and Restore
' rolls back to. QueryData and QueryDataNoRowNo build a SELECT from the key properties and fill
' this object from a single matching row. Save runs the pre-save hook and Validate for service
' entries, then hands off to the base Save, which uses the field list that InitSave builds from
' both records.
Option Strict Off
Imports DB.Base.Data.Svc

''' <summary>
''' The KnownType entries let EnPaiAppendInfo and EnPaoAppendInfo instances be serialized where this
''' base type is declared.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://entities.example/DB.HIS.CLN.ENT", Name:="EnPaAppendInfoBase")> _
<System.Runtime.Serialization.KnownType(GetType(EnPaiAppendInfo))> _
<System.Runtime.Serialization.KnownType(GetType(EnPaoAppendInfo))> _
Public Class EnPaAppendInfoBase
    Inherits DBOperBase


    '表字段内容结构
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://entities.example/DB.HIS.CLN.ENT", Name:="typPaAppendInfo")> _
    Public Structure typPaAppendInfo
        <System.Runtime.Serialization.DataMemberAttribute()> Public SerialNo As String    '业务流水号：用以填写单据流水编号
        <System.Runtime.Serialization.DataMemberAttribute()> Public AppendTypeID As String    '附加单据类型：用以区分更新其他补充单据。
        <System.Runtime.Serialization.DataMemberAttribute()> Public RowNo As Integer    '行号
        <System.Runtime.Serialization.DataMemberAttribute()> Public PatiID As String    '病人标识
        <System.Runtime.Serialization.DataMemberAttribute()> Public AppendTypeName As String    '附加单据类型名称
        <System.Runtime.Serialization.DataMemberAttribute()> Public AppendContent As String    '内容
    End Structure

    '表字段内容定义
    <System.Runtime.Serialization.DataMemberAttribute()> Private mRecord As New typPaAppendInfo
    ''' <summary>
    ''' Snapshot compared with mRecord in every setter; because typPaAppendInfo is a structure,
    ''' assignments between the two copy values, so later edits to one never show in the other.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> Private mOldRecord As New typPaAppendInfo

    ''' <summary>
    ''' Key and selection lists name the same three columns, and the queries read PKAry by index 0
    ''' to 2, so this order must match their Where clauses.
    ''' </summary>
    Public Sub New()
        PKAry = New String(2) {}
        PKAry(0) = "SerialNo"
        PKAry(1) = "AppendTypeID"
        PKAry(2) = "RowNo"

        SelFieldAry = New String(2) {}
        SelFieldAry(0) = "SerialNo"
        SelFieldAry(1) = "AppendTypeID"
        SelFieldAry(2) = "RowNo"
    End Sub

    '备份当前记录
    Public Overrides Sub Backup()
        ' Copies every field, so the snapshot stays fixed until the next Backup or Clear.
        mOldRecord = mRecord
    End Sub

    '恢复上一记录时，恢复数据
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        ' The restored record equals the snapshot, so clearing IsDirty agrees with what the
        ' setters would compute.
        IsDirty = False
    End Sub

    '合法性检查
    Public Overrides Function Validate() As Boolean
        ' Always passes, so Save returns early only if an override of Validate returns False.
        Return True
    End Function

    '清除内容
    Public Overrides Sub Clear()
        ' A new structure leaves the strings Nothing and RowNo 0; InitSave later sends those
        ' Nothing strings as empty strings.
        mRecord = New typPaAppendInfo
        mOldRecord = New typPaAppendInfo
        ResetStatus()
    End Sub

    '查询数据
    Public Function QueryDataNoRowNo() As Boolean
        Dim prs As New DataResultSet
        If IsSvcEntry Then SyncDataBeforeQuery()

        Dim cmd As String
        ' Matches the first two key columns only; with SerialNo "A'1" and AppendTypeID "02" the
        ' clause reads SerialNo='A''1' and AppendTypeID='02', the quote doubled by Replace.
        cmd = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(Me.SerialNo, "'", "''") & "' and " & PKAry(1) & "='" & Replace(Me.AppendTypeID, "'", "''") & "'"
        If DataObj.GetRs(cmd, prs) Then
            ' Returns False when the pair matches no row or several rows with different RowNo
            ' values; only a single match fills this object.
            If prs.RowCount = 1 Then
                ' Only a fill failure sets ErrDes, from the result set; the other False paths
                ' leave it unchanged.
                If prs.FillObject(Me) Then Return True Else ErrDes = prs.ErrDes : Return False
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    '查询数据
    Public Overrides Function QueryData() As Boolean
        Dim prs As New DataResultSet
        If IsSvcEntry Then SyncDataBeforeQuery()

        Dim cmd As String
        ' RowNo is appended unquoted as an integer, e.g. RowNo=3.
        cmd = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(Me.SerialNo, "'", "''") & "' and " & PKAry(1) & "='" & Replace(Me.AppendTypeID, "'", "''") & "' and " & PKAry(2) & "=" & Me.RowNo
        If DataObj.GetRs(cmd, prs) Then
            If prs.RowCount = 1 Then
                If prs.FillObject(Me) Then Return True Else ErrDes = prs.ErrDes : Return False
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    '初始化更新
    Protected Overrides Sub InitSave()
        ' Rebuilt on each save so the list reflects the latest mRecord and mOldRecord.
        FieldsObj = New TBFieldCollection

        ' A current string that is Nothing is sent as an empty string, while the old value is
        ' passed unchanged.
        With FieldsObj
            '业务流水号：用以填写单据流水编号
            .AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            '附加单据类型：用以区分更新其他补充单据。
            .AddField("AppendTypeID", IIf(IsNothing(mRecord.AppendTypeID), "", mRecord.AppendTypeID), "", mOldRecord.AppendTypeID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            '行号
            .AddField("RowNo", mRecord.RowNo, Integer.MinValue, mOldRecord.RowNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            '病人标识
            .AddField("PatiID", IIf(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            '附加单据类型名称
            .AddField("AppendTypeName", IIf(IsNothing(mRecord.AppendTypeName), "", mRecord.AppendTypeName), "", mOldRecord.AppendTypeName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            '内容
            .AddField("AppendContent", IIf(IsNothing(mRecord.AppendContent), "", mRecord.AppendContent), "", mOldRecord.AppendContent, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)

            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    '默认的保存方法，可再次提供方法，解决某一特定属性的保存问题
    Public Overrides Sub SyncDataBeforeSave()
    End Sub

    '保存
    Public Overrides Function Save() As Boolean
        ' The sync hook and validation run only for service entries; other callers go straight to
        ' the base Save.
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then Return False
        End If

        Return MyBase.Save()
    End Function

    '属性定义

    Public Property SerialNo() As String
        Get
            Return mRecord.SerialNo
        End Get
        Set(ByVal Value As String)
            mRecord.SerialNo = Value
            ' Structure Equals compares field by field, so setting a value back to its snapshot
            ' value clears IsDirty; Nothing and an empty string count as different.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property AppendTypeID() As String
        Get
            Return mRecord.AppendTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.AppendTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RowNo() As Integer
        Get
            Return mRecord.RowNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.RowNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PatiID() As String
        Get
            Return mRecord.PatiID
        End Get
        Set(ByVal Value As String)
            mRecord.PatiID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property AppendTypeName() As String
        Get
            Return mRecord.AppendTypeName
        End Get
        Set(ByVal Value As String)
            mRecord.AppendTypeName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property AppendContent() As String
        Get
            Return mRecord.AppendContent
        End Get
        Set(ByVal Value As String)
            mRecord.AppendContent = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property


End Class
