' Maps one row of the Me_St_Hd_Lk table onto a DBOperBase entity, with RelateTypeID, RelateID and
' InOutID as key columns and RoleTypeID as an extra column. Property setters write into a current
' record and set IsDirty by comparing it with a baseline copy, which Backup, Restore and Clear
' manage. QueryData and SelectDataFromRoleTypeID load a row through the data object into the
' properties. InitSave turns the current and baseline records into a field collection of new and
' old values for saving. The remaining helpers issue a new RelateID or look one up by InOutID.
Imports DB.Base.Data.Svc
Imports DB.Base.Pub.PubLib
Imports System.Runtime.Serialization
Imports DB.Base.AppGlobal.Svc
<DataContract(Namespace:="http://his.example/DB.HIS.CLN.ENT", Name:="EnMeStHdLk")> _
Public Class EnMeStHdLk
    Inherits DBOperBase

    ''' <summary>
    ''' Holds the current values. The property setters write here, and InitSave sends these fields
    ''' as the new values.
    ''' </summary>
    <DataMember()> Private mRecord As New typMeStHdLk
    ''' <summary>
    ''' Holds the baseline. IsDirty compares against it, and InitSave passes its fields as the old
    ''' values.
    ''' </summary>
    <DataMember()> Private mOldRecord As New typMeStHdLk
    <DataContract(Namespace:="http://his.example/DB.HIS.CLN.ENT", Name:="typMeStHdLk")> _
    Public Structure typMeStHdLk
        <DataMember()> Public RelateTypeID As String
        <DataMember()> Public RelateID As String
        <DataMember()> Public InOutID As String
        <DataMember()> Public RoleTypeID As String
    End Structure
    ''' <summary>
    ''' RoleTypeID is not in the key list, so QueryData and saves identify a row by the other three
    ''' columns only.
    ''' </summary>
    Public Sub New()
        ''添加类的表以及字段初始化
        Me.TableName = "Me_St_Hd_Lk"
        ' ReDim (2) gives three slots, indices 0 to 2, one for each key assigned below. QueryData
        ' reads these keys by index.
        ReDim Me.PKAry(2)
        Me.PKAry(0) = "RelateTypeID"
        Me.PKAry(1) = "RelateID"
        Me.PKAry(2) = "InOutID"
        ReDim Me.SelFieldAry(2)
        Me.SelFieldAry(0) = "RelateTypeID"
        Me.SelFieldAry(1) = "RelateID"
        Me.SelFieldAry(2) = "InOutID"
        '----------------------Generate 2/21/2008 3:45:43 PM End-----------------
    End Sub
    Public Overrides Sub Backup()
        ' typMeStHdLk is a structure, so this assignment copies all four fields. Later setter
        ' changes to mRecord therefore leave mOldRecord untouched.
        mOldRecord = mRecord
    End Sub
    Public Overrides Sub Restore()
        ' Discards edits made since the last Backup. The dirty flag is cleared because the two
        ' records are equal again.
        mRecord = mOldRecord
        Me.IsDirty = False
    End Sub
    Public Overrides Function Validate() As Boolean
        ''添加类数据验证
        ''RelateTypeID  关联性质ID
        ''RelateID  关联ID
        ''InOutID    费用ID(结算ID,收费ID,员工ID,供货单位ID,库房ID)
        ''RoleTypeID     4        用户角色ID(医生,护士,发药人,仓库管理员)
        Return True  ''验证通过
        ''----------------------Generate 2/21/2008 3:45:43 PM End-----------------
    End Function
    Public Overrides Sub Clear()
        ''修改类的数据初始化
        mRecord = New typMeStHdLk
        ' Both records are reset to all-Nothing fields, so they compare equal until a setter runs.
        mOldRecord = New typMeStHdLk
        Me.ResetStatus()
        ''----------------------Generate 2/21/2008 3:45:43 PM End-----------------
    End Sub
    Public Overrides Function QueryData() As Boolean
        ''修改类的查询数据
        If (Me.IsSvcEntry) Then
            Me.SyncDataBeforeQuery()
        End If
        Dim rs As New DataResultSet
        Dim strSql As String
        ' Column names come from PKAry by index and values from the current properties. Each
        ' single quote is doubled so the value stays within its SQL literal; for example, O'Neil
        ' becomes O''Neil.
        strSql = "Select * From " & Me.TableName & " Where " & Me.PKAry(0) & "='" & Replace(Me.RelateTypeID, "'", "''") & "' and " _
                    & Me.PKAry(1) & "='" & Replace(Me.RelateID, "'", "''") & "' and " _
                    & Me.PKAry(2) & "='" & Replace(Me.InOutID, "'", "''") & "'"

        If (Me.DataObj.GetRs(strSql, rs)) Then
            ' Any row count other than one, including zero, returns False without setting ErrDes.
            ' Only a fill failure records a message.
            If rs.RowCount = 1 Then
                If Not rs.FillObject(Me) Then
                    Me.ErrDes = rs.ErrDes
                    Return False
                End If
            Else
                Return False
            End If
        Else
            Return (False)
        End If
        Return (True)
        ''----------------------Generate 2/21/2008 3:45:43 PM End-----------------
    End Function
    Protected Overrides Sub InitSave()
        ''修改类的外键以及表名类字段等保存属性
        Me.FieldsObj = New TBFieldCollection
        With Me.FieldsObj
            ' A Nothing current value is sent as an empty string, while the old value is passed as
            ' it stands.
            .AddField("RelateTypeID", IIf(IsNothing(mRecord.RelateTypeID), "", mRecord.RelateTypeID), "", mOldRecord.RelateTypeID, FieldDefaultConversion.No, SelectStyle.Input, Nothing)
            .AddField("RelateID", IIf(IsNothing(mRecord.RelateID), "", mRecord.RelateID), "", mOldRecord.RelateID, FieldDefaultConversion.No, SelectStyle.Input, Nothing)
            .AddField("InOutID", IIf(IsNothing(mRecord.InOutID), "", mRecord.InOutID), "", mOldRecord.InOutID, FieldDefaultConversion.No, SelectStyle.Input, Nothing)
            .AddField("RoleTypeID", IIf(IsNothing(mRecord.RoleTypeID), "", mRecord.RoleTypeID), "", mOldRecord.RoleTypeID, FieldDefaultConversion.No, SelectStyle.Input, Nothing)
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With
        ''----------------------Generate 2/21/2008 3:45:43 PM End-----------------
    End Sub
    Public Overrides Function Save() As Boolean
        If (Me.IsSvcEntry) Then
            Me.SyncDataBeforeSave()
            ' Validation runs only on the service entry path, after the pre-save sync.
            If Not (Me.Validate()) Then
                Return (False)
            End If
        End If
        Return (MyBase.Save())
    End Function
    Public Overrides Sub SyncDataBeforeSave()
    End Sub
    '-----public subs-------------------------------------
    Public Property RelateTypeID() As String
        Get
            Return (Me.mRecord.RelateTypeID)
        End Get
        Set(ByVal Value As String)
            Me.mRecord.RelateTypeID = Value
            ' ValueType.Equals compares the records field by field. After Backup with RelateID
            ' "A", setting "B" makes IsDirty True, and setting "A" again makes it False.
            Me.IsDirty = (Me.mOldRecord.Equals(Me.mRecord) = False)
        End Set
    End Property
    Public Property RelateID() As String
        Get
            Return (Me.mRecord.RelateID)
        End Get
        Set(ByVal Value As String)
            Me.mRecord.RelateID = Value
            Me.IsDirty = (Me.mOldRecord.Equals(Me.mRecord) = False)
        End Set
    End Property
    Public Property InOutID() As String
        Get
            Return (Me.mRecord.InOutID)
        End Get
        Set(ByVal Value As String)
            Me.mRecord.InOutID = Value
            Me.IsDirty = (Me.mOldRecord.Equals(Me.mRecord) = False)
        End Set
    End Property
    Public Property RoleTypeID() As String
        Get
            Return (Me.mRecord.RoleTypeID)
        End Get
        Set(ByVal Value As String)
            Me.mRecord.RoleTypeID = Value
            Me.IsDirty = (Me.mOldRecord.Equals(Me.mRecord) = False)
        End Set
    End Property
    ''新增一个RelateID
    Public Function GetNextRelateID() As String
        Dim strPrefix As String
        ' The prefix is the calling client's operator ID followed by the server date as eight
        ' digits; for example, operator "07" gives "07" plus yyyyMMdd. StrGetSerialNo then builds
        ' the serial from this prefix for the RelateID column.
        strPrefix = (gApp.GetClientAppData(Me.ClientID).gOperID & Me.DataObj.GetServerTime("yyyyMMdd"))
        Return (StrGetSerialNo("ME_ST_HD_LK", "RelateID", strPrefix, 4))
    End Function
    Public Function SelectRelateIDFromInOutID(ByVal RelateTypeID As String, ByVal strInOutID As String, ByVal RoleTypeID As String) As String

        Dim rs As New DataResultSet
        Dim strSql As String

        strSql = "Select Distinct RelateID From me_st_hd_lk " & _
                " Where InOutID='" & Replace(strInOutID, "'", "''") & "' And RelateTypeID ='" & Replace(RelateTypeID, "'", "''") & "' And RoleTypeID ='" & Replace(RoleTypeID, "'", "''") & "'"

        ' On query failure, the data object's error text is copied and Nothing is returned, so
        ' callers must test for Nothing.
        If Not Me.DataObj.GetRs(strSql, rs) Then
            Me.ErrDes = Me.DataObj.ErrDes
            Return (Nothing)
        End If

        ' An empty result also returns Nothing, with ErrDes set to a no-record message.
        If rs.RowCount = 0 Then
            Me.ErrDes = "无记录"
            Return (Nothing)
        End If
        Return (CStr(rs("RelateID")))

    End Function
    Public Function SelectDataFromRoleTypeID(ByVal strRelateTypeID As String, ByVal strRelateID As String, _
                                             ByVal strRoleTypeID As String) As Boolean
        Dim rs As New DataResultSet
        Me.ErrDes = ""
        ' IsNew is set before the query, so every failure path leaves the object marked new.
        Me.IsNew = True
        Dim strSql As String
        strSql = "Select * From  " & Me.TableName & " Where RELATETYPEID='" & Replace(strRelateTypeID, "'", "''") & "' " & _
                 "AND RELATEID='" & Replace(strRelateID, "'", "''") & "' AND RoleTypeID='" & Replace(strRoleTypeID, "'", "''") & "'"
        If Me.DataObj.GetRs(strSql, rs) Then
            If (rs.RowCount <> 1) Then
                Return False
            Else
                If Not rs.FillObject(Me) Then
                    Me.ErrDes = rs.ErrDes
                    Return False
                End If
                ' The loaded row becomes the baseline before the status reset, so the object
                ' starts with no pending changes. IsNew is cleared only on this success path.
                Me.Backup()
                Me.ResetStatus()
                Me.IsNew = False
                Return True
            End If
        Else
            Return (False)
        End If

    End Function
End Class
