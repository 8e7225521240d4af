' Maps one diagnosis row, keyed by SerialNo, DiagTypeID and RowNo, onto a data-contract entity
' built on DBOperBase. Property setters edit the mRecord structure and set IsDirty by comparing it
' with the mOldRecord snapshot. Backup copies the current record into the snapshot, Restore copies
' it back, and OldRecord lets callers read it. QueryData selects by all three keys and fills this
' object only on a single match. Save runs the sync hook and Validate for service entries before
' the base Save, which consumes the field list that InitSave assembles from the current and
' snapshot values.
Option Strict Off
Imports DB.Base.Data.Svc

''' <summary>
''' The KnownType entries let EnPaiDiag and EnPaoDiag instances be serialized where this base type
''' is declared.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://entities.example/DB.HIS.CLN.ENT", Name:="EnPaDiagBase")> _
<System.Runtime.Serialization.KnownType(GetType(EnPaiDiag))> _
<System.Runtime.Serialization.KnownType(GetType(EnPaoDiag))> _
Public Class EnPaDiagBase
    Inherits DBOperBase


    '表字段内容结构
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://entities.example/DB.HIS.CLN.ENT", Name:="typPaDiag")> _
    Public Structure typPaDiag
        <System.Runtime.Serialization.DataMemberAttribute()> Public SerialNo As String    '业务流水号
        <System.Runtime.Serialization.DataMemberAttribute()> Public DiagTypeID As String    '诊断类型ID：如01，西医诊断；02，中医诊断
        ''' <summary>
        ''' The only non-string column; a cleared record holds 0 here, and InitSave pairs it with
        ''' Integer.MinValue rather than an empty string.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> Public RowNo As Integer    '行号
        <System.Runtime.Serialization.DataMemberAttribute()> Public PatiID As String    '病人ID
        <System.Runtime.Serialization.DataMemberAttribute()> Public DiagID As String    '诊断ID
        <System.Runtime.Serialization.DataMemberAttribute()> Public DiagVer As String    '诊断版本
        <System.Runtime.Serialization.DataMemberAttribute()> Public DiagName As String    '诊断名称
        <System.Runtime.Serialization.DataMemberAttribute()> Public DiagRoleID As String    '诊断角色：如痴，主诊断；拙，次要诊断
        <System.Runtime.Serialization.DataMemberAttribute()> Public DiagResultID As String '诊断结论:1-已确诊;2-疑似
        ''' <summary>
        ''' Held as text, so the dirty check and the save compare and pass the string exactly as
        ''' set, with no date parsing in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> Public Date_Create As String    '创建时间
        <System.Runtime.Serialization.DataMemberAttribute()> Public Date_Modify As String    '修改时间
    End Structure

    '表字段内容定义
    <System.Runtime.Serialization.DataMemberAttribute()> Private mRecord As New typPaDiag
    ''' <summary>
    ''' Snapshot kept beside mRecord; as both are structures, assigning one to the other copies all
    ''' eleven fields.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> Private mOldRecord As New typPaDiag

    ''' <summary>
    ''' QueryData reads PKAry by index, so the order SerialNo, DiagTypeID, RowNo must match its
    ''' Where clause.
    ''' </summary>
    Public Sub New()
        PKAry = New String(2) {}
        PKAry(0) = "SerialNo"
        PKAry(1) = "DiagTypeID"
        PKAry(2) = "RowNo"

        SelFieldAry = New String(2) {}
        SelFieldAry(0) = "SerialNo"
        SelFieldAry(1) = "DiagTypeID"
        SelFieldAry(2) = "RowNo"
    End Sub

    '获取复制的旧纪录
    Public ReadOnly Property OldRecord() As typPaDiag
        Get
            ' Returns a copy of the structure, so callers see the pre-edit values but changing the
            ' result never reaches mOldRecord.
            Return mOldRecord
        End Get
    End Property


    '备份当前记录
    Public Overrides Sub Backup()
        ' After this, every setter compares against these values until the next Backup or Clear.
        mOldRecord = mRecord
    End Sub

    '恢复上一记录时，恢复数据
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        ' The record now equals the snapshot, so IsDirty is cleared to match.
        IsDirty = False
    End Sub

    '合法性检查
    Public Overrides Function Validate() As Boolean
        ' Always True, so Save only returns early if an override of Validate returns False.
        Return True
    End Function

    '清除内容
    Public Overrides Sub Clear()
        ' Both records go back to Nothing strings and RowNo 0 before ResetStatus resets the base
        ' state.
        mRecord = New typPaDiag
        mOldRecord = New typPaDiag
        ResetStatus()
    End Sub

    '查询数据
    Public Overrides Function QueryData() As Boolean
        Dim prs As New DataResultSet
        If IsSvcEntry Then SyncDataBeforeQuery()

        Dim cmd As String
        ' With SerialNo "A'1", DiagTypeID "02" and RowNo 3 the clause reads SerialNo='A''1' and
        ' DiagTypeID='02' and RowNo=3; Replace doubles the quote, and RowNo goes in unquoted.
        cmd = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(Me.SerialNo, "'", "''") & "' and " & PKAry(1) & "='" & Replace(Me.DiagTypeID, "'", "''") & "' and " & PKAry(2) & "=" & Me.RowNo
        If DataObj.GetRs(cmd, prs) Then
            ' Zero or several matching rows both return False without filling this object.
            If prs.RowCount = 1 Then
                ' Only a fill failure sets ErrDes, taken from the result set; a failed query or a
                ' wrong row count leaves it unchanged.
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
        ' Created fresh on each save so no fields from an earlier save carry over.
        FieldsObj = New TBFieldCollection

        ' Every current string that is Nothing becomes an empty string, while the snapshot value
        ' is passed unchanged, and the key array and table name go to the collection.
        With FieldsObj
            '业务流水号
            .AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            '诊断类型ID：如01，西医诊断；02，中医诊断
            .AddField("DiagTypeID", IIf(IsNothing(mRecord.DiagTypeID), "", mRecord.DiagTypeID), "", mOldRecord.DiagTypeID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            '行号
            .AddField("RowNo", mRecord.RowNo, Integer.MinValue, mOldRecord.RowNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            '病人ID
            .AddField("PatiID", IIf(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            '诊断ID
            .AddField("DiagID", IIf(IsNothing(mRecord.DiagID), "", mRecord.DiagID), "", mOldRecord.DiagID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            '诊断版本
            .AddField("DiagVer", IIf(IsNothing(mRecord.DiagVer), "", mRecord.DiagVer), "", mOldRecord.DiagVer, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            '诊断名称
            .AddField("DiagName", IIf(IsNothing(mRecord.DiagName), "", mRecord.DiagName), "", mOldRecord.DiagName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            '诊断角色：如痴，主诊断；拙，次要诊断
            .AddField("DiagRoleID", IIf(IsNothing(mRecord.DiagRoleID), "", mRecord.DiagRoleID), "", mOldRecord.DiagRoleID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            '诊断结论:1-已确诊;2-疑似
            .AddField("DiagResultID", IIf(IsNothing(mRecord.DiagResultID), "", mRecord.DiagResultID), "", mOldRecord.DiagResultID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            '创建时间
            .AddField("Date_Create", IIf(IsNothing(mRecord.Date_Create), "", mRecord.Date_Create), "", mOldRecord.Date_Create, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            '修改时间
            .AddField("Date_Modify", IIf(IsNothing(mRecord.Date_Modify), "", mRecord.Date_Modify), "", mOldRecord.Date_Modify, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)

            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    '默认的保存方法，可再次提供方法，解决某一特定属性的保存问题
    Public Overrides Sub SyncDataBeforeSave()
    End Sub

    '保存
    Public Overrides Function Save() As Boolean
        ' Only service entries run the sync hook and Validate; other callers go straight to the
        ' base Save.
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
            ' Structure Equals compares each field, so restoring the snapshot value clears
            ' IsDirty; Nothing and an empty string count as different.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DiagTypeID() As String
        Get
            Return mRecord.DiagTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.DiagTypeID = Value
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

    Public Property DiagID() As String
        Get
            Return mRecord.DiagID
        End Get
        Set(ByVal Value As String)
            mRecord.DiagID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DiagVer() As String
        Get
            Return mRecord.DiagVer
        End Get
        Set(ByVal Value As String)
            mRecord.DiagVer = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DiagName() As String
        Get
            Return mRecord.DiagName
        End Get
        Set(ByVal Value As String)
            mRecord.DiagName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DiagRoleID() As String
        Get
            Return mRecord.DiagRoleID
        End Get
        Set(ByVal Value As String)
            mRecord.DiagRoleID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DiagResultID() As String
        Get
            Return mRecord.DiagResultID
        End Get
        Set(ByVal Value As String)
            mRecord.DiagResultID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Date_Create() As String
        Get
            Return mRecord.Date_Create
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Create = Value
            ' A change in text alone, such as a different format for the same time, still marks
            ' the record dirty, because the value is compared as a string.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Date_Modify() As String
        Get
            Return mRecord.Date_Modify
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Modify = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property


End Class
