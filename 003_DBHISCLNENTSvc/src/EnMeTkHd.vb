' Maps one row of the Me_Tk_Hd table, keyed by TAKINGID, onto a serializable entity built on
' DBOperBase. Every column value lives in the mRecord structure. Backup copies it into mOldRecord,
' which then serves as the baseline. Each property setter recomputes IsDirty by comparing the two
' records, Restore copies the baseline back, and InitSave pairs each current value with its
' baseline value in the field collection that the base Save uses. QueryData loads a row by key,
' Save adds a service-side sync and Validate step before the base save, and GetNextInOutID builds
' a new key from the operator id and the server date.
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc
Imports DB.Base.Pub
Imports System.Runtime.Serialization

<DataContract(Name:="EnMeTkHd", [Namespace]:="http://entities.example/DB.HIS.CLN.ENT")> Public Class EnMeTkHd
    Inherits DBOperBase

    ''' <summary>
    ''' Keeping all columns in one Structure means a single assignment copies the whole record,
    ''' because assigning a value type copies every field. Equals on a structure compares field by
    ''' field, which is what the setters' dirty check relies on.
    ''' </summary>
    <DataContract(Name:="typMeTkHd", [Namespace]:="http://entities.example/DB.HIS.CLN.ENT")> Public Structure typMeTkHd
        <DataMember()> Dim TAKINGID As String                '盘点单号
        <DataMember()> Dim ORGID_PL As String                '科室编码
        <DataMember()> Dim ORGNAME_PL As String              '科室名称
        <DataMember()> Dim INVPROPID As String               '库存属性编码
        <DataMember()> Dim INVPROPNAME As String            '库存属性名称
        <DataMember()> Dim TAKINGDATE As String              '盘点时间
        <DataMember()> Dim TAKINGNO As String                '单据号
        <DataMember()> Dim TAKINGTYPEID As String            '盘点类型
        <DataMember()> Dim EMPID_MAKE As String              '制单编码
        <DataMember()> Dim EMPNAME_MAKE As String            '制单名称
        <DataMember()> Dim EMPID_CHECK As String             '审核人编码
        <DataMember()> Dim EMPNAME_CHECK As String           '审核人名称
        <DataMember()> Dim EMPID_INVER As String             '盘点人编码
        <DataMember()> Dim EMPNAME_INVER As String           '盘点人名称
        <DataMember()> Dim FINISHFLAG As Boolean             '完成标志
        <DataMember()> Dim NOTE As String                    '备注
    End Structure

    ''' <summary>
    ''' Current column values, read and written by every public property. The default value leaves
    ''' strings as Nothing and FINISHFLAG as False.
    ''' </summary>
    <DataMember()> Private mRecord As typMeTkHd = Nothing
    ''' <summary>
    ''' Baseline for dirty tracking and the old value given to each field in InitSave. In this class
    ''' only Backup and Clear assign it; as a DataMember it also travels with the serialized entity.
    ''' </summary>
    <DataMember()> Private mOldRecord As typMeTkHd = Nothing

    Public Sub New()
        MyBase.New()
        ' TableName and PKAry(0) are pasted into the SQL in QueryData and copied into FieldsObj in
        ' InitSave, so this key column must match the column the query filters on.
        TableName = "Me_Tk_Hd"
        ReDim PKAry(0)
        PKAry(0) = "TAKINGID"
        ReDim SelFieldAry(0)
        SelFieldAry(0) = "TAKINGID"
    End Sub

    '''<summary> 
    '''保存实例的数据到临时存储区  
    ''' </summary> 
    Public Overrides Sub Backup()
        ' Because mRecord is a structure, this line takes a copy, and later property edits change
        ' only mRecord. Call it after loading or saving. Without it the baseline stays at the
        ' all-default record, and any non-default value reads as dirty.
        mOldRecord = mRecord
    End Sub

    '''<summary> 
    '''恢复原来的数据从临时存储区，抛弃当前更改 
    ''' </summary> 
    Public Overrides Sub Restore()
        ' Copies the snapshot back over the current record. Clearing IsDirty directly agrees with
        ' what a setter would compute, since the two records are now equal.
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    ''' <summary>
    ''' 业务逻辑检查
    ''' </summary>
    ''' <returns>如果校验通过，则返回True; 否则返回False; </returns>
    ''' <remarks>出错时，请设置ErrNumber, ErrDesc, ErrSource等属性，然后返回False</remarks>
    Public Overrides Function Validate() As Boolean
        ' Nothing, an empty string and an all-spaces string all fail; for example ORGID_PL = "  "
        ' trims to "" and returns False with ErrDes set. No other field is checked.
        If ORGID_PL Is Nothing OrElse ORGID_PL.Trim = "" Then
            ErrDes = "库存地点为空！"
            Return False
        End If
        Return True
    End Function

    '''<summary> 
    '''实体状态初始化   
    ''' </summary> 
    Public Overrides Sub Clear()
        ' Sets both records to their defaults so the entity and its baseline agree, then
        ' ResetStatus resets the status kept by the base class.
        mRecord = CType(Nothing, typMeTkHd)
        mOldRecord = CType(Nothing, typMeTkHd)
        ResetStatus()
    End Sub

    ''' <summary>
    ''' 根据实体主键字段的值，查询实体表中指定的记录
    ''' </summary>
    ''' <returns>如果查询成功返回True, 否则返回False</returns>
    ''' <remarks></remarks>
    Public Overrides Function QueryData() As Boolean
        ' On the service side, SyncDataBeforeQuery runs before the key is read, so the TAKINGID
        ' used below is the synced value.
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If

        Dim DA As DataResultSet = New DataResultSet
        ' Single quotes in the key are doubled so the literal stays intact; for example a key of
        ' A'B becomes TAKINGID='A''B'.
        Dim SQL As String = "Select * From " & Me.TableName & " Where " & PKAry(0) & "='" & Replace(TAKINGID, "'", "''") & "'"
        If DataObj.GetRs(SQL, DA) Then
            ' Exactly one matching row counts as success. Zero rows, several rows or a failed
            ' GetRs all return False without setting ErrDes.
            If DA.RowCount = 1 Then
                ' FillObject populates this entity from the row. If it fails, its ErrDes is copied
                ' so the caller sees the reason.
                If DA.FillObject(Me) Then
                    Return True
                Else
                    Me.ErrDes = DA.ErrDes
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
    ''' 初始化保存时的字段集合
    ''' </summary>
    ''' <remarks>实体字段添加到字段集中时，应与数据库表类型一致; 此例中只处理了字符串字段类型
    ''' 在分页查询时，表名请用别名，如果有关联表的话</remarks>
    Protected Overrides Sub InitSave()
        ' A new collection is built on each call, so it reflects the current mRecord and the
        ' latest Backup snapshot. For string fields a Nothing current value becomes "", while the
        ' old value passes unchanged from mOldRecord.
        FieldsObj = New TBFieldCollection
        With FieldsObj
            .AddField("TAKINGID", IIf(IsNothing(mRecord.TAKINGID), "", mRecord.TAKINGID), "", mOldRecord.TAKINGID) '盘点单号
            .AddField("ORGID_PL", IIf(IsNothing(mRecord.ORGID_PL), "", mRecord.ORGID_PL), "", mOldRecord.ORGID_PL) '科室编码
            .AddField("ORGNAME_PL", IIf(IsNothing(mRecord.ORGNAME_PL), "", mRecord.ORGNAME_PL), "", mOldRecord.ORGNAME_PL) '科室名称
            .AddField("INVPROPID", IIf(IsNothing(mRecord.INVPROPID), "", mRecord.INVPROPID), "", mOldRecord.INVPROPID) '库存属性编码
            .AddField("INVPROPNAME", IIf(IsNothing(mRecord.INVPROPNAME), "", mRecord.INVPROPNAME), "", mOldRecord.INVPROPNAME) '库存属性名称
            .AddField("TAKINGDATE", mRecord.TAKINGDATE, "", mOldRecord.TAKINGDATE) '盘点时间
            .AddField("TAKINGNO", IIf(IsNothing(mRecord.TAKINGNO), "", mRecord.TAKINGNO), "", mOldRecord.TAKINGNO) '单据号
            .AddField("TAKINGTYPEID", IIf(IsNothing(mRecord.TAKINGTYPEID), "", mRecord.TAKINGTYPEID), "", mOldRecord.TAKINGTYPEID) '盘点类型
            .AddField("EMPID_MAKE", IIf(IsNothing(mRecord.EMPID_MAKE), "", mRecord.EMPID_MAKE), "", mOldRecord.EMPID_MAKE) '制单编码
            .AddField("EMPNAME_MAKE", IIf(IsNothing(mRecord.EMPNAME_MAKE), "", mRecord.EMPNAME_MAKE), "", mOldRecord.EMPNAME_MAKE) '制单名称
            .AddField("EMPID_CHECK", IIf(IsNothing(mRecord.EMPID_CHECK), "", mRecord.EMPID_CHECK), "", mOldRecord.EMPID_CHECK) '审核人编码
            .AddField("EMPNAME_CHECK", IIf(IsNothing(mRecord.EMPNAME_CHECK), "", mRecord.EMPNAME_CHECK), "", mOldRecord.EMPNAME_CHECK) '审核人名称
            .AddField("EMPID_INVER", IIf(IsNothing(mRecord.EMPID_INVER), "", mRecord.EMPID_INVER), "", mOldRecord.EMPID_INVER) '盘点人编码
            .AddField("EMPNAME_INVER", IIf(IsNothing(mRecord.EMPNAME_INVER), "", mRecord.EMPNAME_INVER), "", mOldRecord.EMPNAME_INVER) '盘点人名称
            .AddField("FINISHFLAG", mRecord.FINISHFLAG, Integer.MinValue, mOldRecord.FINISHFLAG) '完成标志
            .AddField("NOTE", IIf(IsNothing(mRecord.NOTE), "", mRecord.NOTE), "", mOldRecord.NOTE) '备注
            ' The key array and table name come from the constructor, so the entity and the
            ' collection share the same TAKINGID key.
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With
    End Sub

    ''' <summary>
    ''' 保存当前实例的数据信息
    ''' </summary>
    ''' <returns>如果保存成功返回True, 否则返回False</returns>
    ''' <remarks></remarks>
    Public Overrides Function Save() As Boolean
        ' Sync and Validate run only when IsSvcEntry is set; on other paths MyBase.Save runs with
        ' no check from this class. A failed Validate returns before any database work and leaves
        ' ErrDes set.
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then Return False
        End If
        Return MyBase.Save()
    End Function

    ''' <summary>
    ''' 保存实例数据到数据库表之前同步实体的最新属性值到实体属性成员; 便于实体在数据库服务器端保存数据
    ''' </summary>
    ''' <remarks>在实体继承层次中要注意调用父类(基类)的同名方法</remarks>
    Public Overrides Sub SyncDataBeforeSave()
    End Sub




#Region "属性"

    '''<summary> 
    '''盘点单号
    ''' </summary> 
    Public Property TAKINGID() As String
        Get
            Return mRecord.TAKINGID '盘点单号
        End Get
        Set(ByVal value As String)
            mRecord.TAKINGID = value
            ' Recomputing the flag from the full comparison, rather than setting it to True, lets
            ' a value written back to its original clear the flag. After Backup with NOTE =
            ' Nothing, setting NOTE = "x" gives True and setting it back to Nothing gives False.
            ' Nothing and "" differ, so writing "" still reads as dirty.
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''科室编码
    ''' </summary> 
    Public Property ORGID_PL() As String
        Get
            Return mRecord.ORGID_PL '科室编码
        End Get
        Set(ByVal value As String)
            mRecord.ORGID_PL = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''科室名称
    ''' </summary> 
    Public Property ORGNAME_PL() As String
        Get
            Return mRecord.ORGNAME_PL '科室名称
        End Get
        Set(ByVal value As String)
            mRecord.ORGNAME_PL = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''库存属性编码
    ''' </summary> 
    Public Property INVPROPID() As String
        Get
            Return mRecord.INVPROPID '库存属性编码
        End Get
        Set(ByVal value As String)
            mRecord.INVPROPID = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''库存属性名称
    ''' </summary> 
    Public Property INVPROPNAME() As String
        Get
            Return mRecord.INVPROPNAME '库存属性名称
        End Get
        Set(ByVal value As String)
            mRecord.INVPROPNAME = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''盘点时间
    ''' </summary> 
    Public Property TAKINGDATE() As String
        Get
            Return mRecord.TAKINGDATE '盘点时间
        End Get
        Set(ByVal value As String)
            mRecord.TAKINGDATE = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''单据号
    ''' </summary> 
    Public Property TAKINGNO() As String
        Get
            Return mRecord.TAKINGNO '单据号
        End Get
        Set(ByVal value As String)
            mRecord.TAKINGNO = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''盘点类型
    ''' </summary> 
    Public Property TAKINGTYPEID() As String
        Get
            Return mRecord.TAKINGTYPEID '盘点类型
        End Get
        Set(ByVal value As String)
            mRecord.TAKINGTYPEID = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''制单编码
    ''' </summary> 
    Public Property EMPID_MAKE() As String
        Get
            Return mRecord.EMPID_MAKE '制单编码
        End Get
        Set(ByVal value As String)
            mRecord.EMPID_MAKE = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''制单名称
    ''' </summary> 
    Public Property EMPNAME_MAKE() As String
        Get
            Return mRecord.EMPNAME_MAKE '制单名称
        End Get
        Set(ByVal value As String)
            mRecord.EMPNAME_MAKE = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''审核人编码
    ''' </summary> 
    Public Property EMPID_CHECK() As String
        Get
            Return mRecord.EMPID_CHECK '审核人编码
        End Get
        Set(ByVal value As String)
            mRecord.EMPID_CHECK = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''审核人名称
    ''' </summary> 
    Public Property EMPNAME_CHECK() As String
        Get
            Return mRecord.EMPNAME_CHECK '审核人名称
        End Get
        Set(ByVal value As String)
            mRecord.EMPNAME_CHECK = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''盘点人编码
    ''' </summary> 
    Public Property EMPID_INVER() As String
        Get
            Return mRecord.EMPID_INVER '盘点人编码
        End Get
        Set(ByVal value As String)
            mRecord.EMPID_INVER = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''盘点人名称
    ''' </summary> 
    Public Property EMPNAME_INVER() As String
        Get
            Return mRecord.EMPNAME_INVER '盘点人名称
        End Get
        Set(ByVal value As String)
            mRecord.EMPNAME_INVER = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''完成标志
    ''' </summary> 
    Public Property FINISHFLAG() As Boolean
        Get
            Return mRecord.FINISHFLAG '完成标志
        End Get
        Set(ByVal value As Boolean)
            mRecord.FINISHFLAG = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''备注
    ''' </summary> 
    Public Property NOTE() As String
        Get
            Return mRecord.NOTE '备注
        End Get
        Set(ByVal value As String)
            mRecord.NOTE = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
#End Region

#Region "其他方法"
    Public Function GetNextInOutID() As String
        ' The prefix is the client's gOperID followed by the server date in yyyyMMdd form. Keys
        ' made by one operator on one server day therefore share a prefix whatever the client's
        ' clock says.
        Dim mNoType As String = gApp.GetClientAppData(ClientID).gOperID & DataObj.GetServerTime("yyyyMMdd")
        ' Passes the table, the TakingID column, the prefix and 4 to StrGetSerialNo and returns
        ' the result as is. Nothing here assigns it to TAKINGID, so the caller must set the
        ' property.
        Return (PubLib.StrGetSerialNo("Me_Tk_Hd", "TakingID", mNoType, 4))
    End Function
#End Region

End Class
