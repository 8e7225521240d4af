' Maps one row of Me_Tk_Sub, keyed by the pair TAKINGID and ROWNO, onto a serializable DBOperBase
' entity. It uses a record/baseline pattern: mRecord holds current values, Backup copies them into
' mOldRecord, and every setter recomputes IsDirty by comparing the two. InitSave pairs current and
' old values for the base Save, and QueryData filters on both key columns. Validate accepts every
' record, so Save on the service path only adds SyncDataBeforeSave before the base save. ItemName
' and ItemSpec are kept and serialized but are not part of the field set InitSave builds.
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc
Imports System.Runtime.Serialization

<DataContract(Name:="EnMeTkSub", [Namespace]:="http://entities.example/DB.HIS.CLN.ENT")> Public Class EnMeTkSub
    Inherits DBOperBase

    ''' <summary>
    ''' One structure holds every column, including ItemName and ItemSpec. Backup, Restore and the
    ''' Equals-based dirty check therefore cover all of them together, and a new member added here
    ''' joins those automatically but still needs its own AddField line to be saved.
    ''' </summary>
    <DataContract(Name:="typMeTkSub", [Namespace]:="http://entities.example/DB.HIS.CLN.ENT")> Public Structure typMeTkSub
        <DataMember()> Dim TAKINGID As String                '盘点单号
        <DataMember()> Dim ROWNO As Integer                  '行号
        <DataMember()> Dim ITEMID As String                  '物资编码
        <DataMember()> Dim UNITNAME As String                '计量单位
        <DataMember()> Dim FACTOR As Decimal                 '换算系数
        <DataMember()> Dim BATCHCODE As String               '批次号
        <DataMember()> Dim SORTMARKS As String               '分类标识
        <DataMember()> Dim FACTQUANT As Decimal              '实盘数量
        <DataMember()> Dim ACCOUNTQUANT As Decimal            '账存数量
        <DataMember()> Dim DIFFQUANT As Decimal              '盈亏数量
        <DataMember()> Dim NOTE As String                    '备注
        <DataMember()> Dim ItemName As String                    '物资名称
        <DataMember()> Dim ItemSpec As String                '规格
        <DataMember()> Dim FACTQUANTPKG As Decimal           '实盘数量大包装
        <DataMember()> Dim ACCOUNTQUANTPKG As Decimal        '账存数量大包装
        <DataMember()> Dim DIFFQUANTPKG As Decimal           '盈亏数量大包装
        <DataMember()> Dim PKGUNIT As String                 '包装单位
    End Structure

    ''' <summary>
    ''' By default strings are Nothing and ROWNO and every Decimal are 0. A record that was never
    ''' keyed therefore queries ROWNO=0.
    ''' </summary>
    <DataMember()> Private mRecord As typMeTkSub = Nothing
    ''' <summary>
    ''' Baseline snapshot, assigned only by Backup and Clear in this class and given as the old
    ''' value of each field in InitSave.
    ''' </summary>
    <DataMember()> Private mOldRecord As typMeTkSub = Nothing

    Public Sub New()
        MyBase.New()
        TableName = "Me_Tk_Sub"
        ' Two-element key. QueryData reads PKAry(0) and PKAry(1) by position, so the order
        ' TAKINGID then ROWNO must stay in step with how that query quotes each value.
        ReDim PKAry(1)
        PKAry(0) = "TAKINGID"
        PKAry(1) = "ROWNO"
        ReDim SelFieldAry(1)
        SelFieldAry(0) = "TAKINGID"
        SelFieldAry(1) = "ROWNO"
    End Sub

    '名称
    Public Property ItemName() As String
        Get
            Return mRecord.ItemName '物资名称
        End Get
        Set(ByVal value As String)
            mRecord.ItemName = value
            ' Changing ItemName marks the entity dirty like any other field. InitSave adds no
            ' ItemName field, though, so its value is not among the columns a save receives.
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ItemSpec() As String
        Get
            Return mRecord.ItemSpec '规格
        End Get
        Set(ByVal value As String)
            mRecord.ItemSpec = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    '''<summary> 
    '''保存实例的数据到临时存储区  
    ''' </summary> 
    Public Overrides Sub Backup()
        ' Structure assignment copies every field, so later edits to mRecord leave this snapshot
        ' unchanged. Until it is called, the baseline is the default record.
        mOldRecord = mRecord
    End Sub

    '''<summary> 
    '''恢复原来的数据从临时存储区，抛弃当前更改 
    ''' </summary> 
    Public Overrides Sub Restore()
        ' After this copy the two records are equal, which is why IsDirty can be cleared directly.
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    ''' <summary>
    ''' 业务逻辑检查
    ''' </summary>
    ''' <returns>如果校验通过，则返回True; 否则返回False; </returns>
    ''' <remarks>出错时，请设置ErrNumber, ErrDesc, ErrSource等属性，然后返回False</remarks>
    Public Overrides Function Validate() As Boolean
        ' Returns True for every record, so the Validate call in Save never blocks a save of this
        ' entity.
        Return True
    End Function

    '''<summary> 
    '''实体状态初始化   
    ''' </summary> 
    Public Overrides Sub Clear()
        ' Both records go back to defaults together, so a later setter compares against an empty
        ' baseline, not a stale one.
        mRecord = CType(Nothing, typMeTkSub)
        mOldRecord = CType(Nothing, typMeTkSub)
        ResetStatus()
    End Sub

    ''' <summary>
    ''' 根据实体主键字段的值，查询实体表中指定的记录
    ''' </summary>
    ''' <returns>如果查询成功返回True, 否则返回False</returns>
    ''' <remarks></remarks>
    Public Overrides Function QueryData() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If

        Dim DA As DataResultSet = New DataResultSet
        ' The text key is quoted with single quotes doubled, while the Integer ROWNO is appended
        ' unquoted. For example, TAKINGID X1 and ROWNO 3 give Where TAKINGID='X1' and ROWNO=3.
        Dim SQL As String = "Select * From " & Me.TableName & " Where " & PKAry(0) & "='" & Replace(TAKINGID, "'", "''") & "' and " & PKAry(1) & "=" & ROWNO
        If DataObj.GetRs(SQL, DA) Then
            ' Success needs exactly one row. An empty or multi-row result returns False without an
            ' ErrDes, the same as a failed GetRs.
            If DA.RowCount = 1 Then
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
        FieldsObj = New TBFieldCollection
        With FieldsObj
            ' String fields swap a Nothing current value for "" while passing the old value
            ' unchanged.
            .AddField("TAKINGID", IIf(IsNothing(mRecord.TAKINGID), "", mRecord.TAKINGID), "", mOldRecord.TAKINGID) '盘点单号
            ' Value-type fields cannot be Nothing, so they are passed directly. Integer.MinValue
            ' or Decimal.MinValue takes the third-argument place that "" fills for strings.
            .AddField("ROWNO", mRecord.ROWNO, Integer.MinValue, mOldRecord.ROWNO) '行号
            .AddField("ITEMID", IIf(IsNothing(mRecord.ITEMID), "", mRecord.ITEMID), "", mOldRecord.ITEMID) '物资编码
            .AddField("UNITNAME", IIf(IsNothing(mRecord.UNITNAME), "", mRecord.UNITNAME), "", mOldRecord.UNITNAME) '计量单位
            .AddField("FACTOR", mRecord.FACTOR, Decimal.MinValue, mOldRecord.FACTOR) '换算系数
            .AddField("BATCHCODE", IIf(IsNothing(mRecord.BATCHCODE), "", mRecord.BATCHCODE), "", mOldRecord.BATCHCODE) '批次号
            .AddField("SORTMARKS", IIf(IsNothing(mRecord.SORTMARKS), "", mRecord.SORTMARKS), "", mOldRecord.SORTMARKS) '分类标识
            .AddField("FACTQUANT", mRecord.FACTQUANT, Decimal.MinValue, mOldRecord.FACTQUANT) '实盘数量
            .AddField("ACCOUNTQUANT", mRecord.ACCOUNTQUANT, Decimal.MinValue, mOldRecord.ACCOUNTQUANT) '账存数量
            .AddField("DIFFQUANT", mRecord.DIFFQUANT, Decimal.MinValue, mOldRecord.DIFFQUANT) '盈亏数量
            .AddField("NOTE", IIf(IsNothing(mRecord.NOTE), "", mRecord.NOTE), "", mOldRecord.NOTE) '备注
            .AddField("FACTQUANTPKG", mRecord.FACTQUANTPKG, Decimal.MinValue, mOldRecord.FACTQUANTPKG) '实盘数量大包装
            .AddField("ACCOUNTQUANTPKG", mRecord.ACCOUNTQUANTPKG, Decimal.MinValue, mOldRecord.ACCOUNTQUANTPKG) '账存数量大包装
            .AddField("DIFFQUANTPKG", mRecord.DIFFQUANTPKG, Decimal.MinValue, mOldRecord.DIFFQUANTPKG) '盈亏数量大包装
            .AddField("PKGUNIT", IIf(IsNothing(mRecord.PKGUNIT), "", mRecord.PKGUNIT), "", mOldRecord.PKGUNIT) '包装单位
            ' Both key columns go to the collection, so a save identifies the row by TAKINGID and
            ' ROWNO together.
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
        ' Sync runs only on the service path. Validate always passes here, so the base save then
        ' runs whenever this block completes.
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
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''行号
    ''' </summary> 
    Public Property ROWNO() As Integer
        Get
            Return mRecord.ROWNO '行号
        End Get
        Set(ByVal value As Integer)
            mRecord.ROWNO = value
            ' ROWNO is part of the key, so changing it also changes which row QueryData targets
            ' and which key InitSave sends.
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''物资编码
    ''' </summary> 
    Public Property ITEMID() As String
        Get
            Return mRecord.ITEMID '物资编码
        End Get
        Set(ByVal value As String)
            mRecord.ITEMID = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    '''<summary> 
    '''计量单位
    ''' </summary> 
    Public Property UNITNAME() As String
        Get
            Return mRecord.UNITNAME '计量单位
        End Get
        Set(ByVal value As String)
            mRecord.UNITNAME = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''换算系数
    ''' </summary> 
    Public Property FACTOR() As Decimal
        Get
            Return mRecord.FACTOR '换算系数
        End Get
        Set(ByVal value As Decimal)
            mRecord.FACTOR = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''批次号
    ''' </summary> 
    Public Property BATCHCODE() As String
        Get
            Return mRecord.BATCHCODE '批次号
        End Get
        Set(ByVal value As String)
            mRecord.BATCHCODE = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''分类标识
    ''' </summary> 
    Public Property SORTMARKS() As String
        Get
            Return mRecord.SORTMARKS '分类标识
        End Get
        Set(ByVal value As String)
            mRecord.SORTMARKS = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''实盘数量
    ''' </summary> 
    Public Property FACTQUANT() As Decimal
        Get
            Return mRecord.FACTQUANT '实盘数量
        End Get
        Set(ByVal value As Decimal)
            mRecord.FACTQUANT = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''账存数量
    ''' </summary> 
    Public Property ACCOUNTQUANT() As Decimal
        Get
            Return mRecord.ACCOUNTQUANT '账存数量
        End Get
        Set(ByVal value As Decimal)
            mRecord.ACCOUNTQUANT = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''盈亏数量
    ''' </summary> 
    Public Property DIFFQUANT() As Decimal
        Get
            Return mRecord.DIFFQUANT '盈亏数量
        End Get
        Set(ByVal value As Decimal)
            mRecord.DIFFQUANT = value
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
    '''<summary> 
    '''实盘数量大包装
    ''' </summary> 
    Public Property FACTQUANTPKG() As Decimal
        Get
            Return mRecord.FACTQUANTPKG '实盘数量大包装
        End Get
        Set(ByVal value As Decimal)
            mRecord.FACTQUANTPKG = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''账存数量大包装
    ''' </summary> 
    Public Property ACCOUNTQUANTPKG() As Decimal
        Get
            Return mRecord.ACCOUNTQUANTPKG '账存数量大包装
        End Get
        Set(ByVal value As Decimal)
            mRecord.ACCOUNTQUANTPKG = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    '''<summary> 
    '''盈亏数量大包装
    ''' </summary> 
    Public Property DIFFQUANTPKG() As Decimal
        Get
            Return mRecord.DIFFQUANTPKG '盈亏数量大包装
        End Get
        Set(ByVal value As Decimal)
            mRecord.DIFFQUANTPKG = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    '''<summary> 
    '''包装单位
    ''' </summary> 
    Public Property PKGUNIT() As String
        Get
            Return mRecord.PKGUNIT '包装单位
        End Get
        Set(ByVal value As String)
            mRecord.PKGUNIT = value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
#End Region

End Class
