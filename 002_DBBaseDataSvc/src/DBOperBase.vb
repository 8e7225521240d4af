Imports System.Data.Common
Imports System.Reflection
Imports DB.Base.Data
Imports System.Runtime.Serialization
Imports System.Runtime.InteropServices

''' <summary>
''' 服务的基本定义
''' </summary>
<DataContract(Name:="DBOperBase", [Namespace]:="http://datalayer.example/DB.Base.Data")> _
Public MustInherit Class DBOperBase
    Implements IDBOperBase, icloneable, IDisposable


    ''' <summary>
    ''' Message written to ErrDes when Delete, Save, Validate, Insert or Update is called directly
    ''' on an object whose IsQueryObj is True; those calls then return False.
    ''' </summary>
    Private Const cQueryObjErrMessage As String = "查询对象不支持该操作"
    Private Const cSvcObjErrMessage As String = "服务对象不支持该操作"

    ''' <summary>
    ''' Holds the three flags behind IsNew, IsDirty and IsDeleted. Because typStatus is a structure
    ''' held in a field, assignments such as m_Status.mIsNew = Value change this object's copy in
    ''' place. ResetStatus writes mIsDirty directly so that it can bypass the IsDBInput guard in the
    ''' IsDirty setter.
    ''' </summary>
    <DataMember()> _
    Protected m_Status As typStatus

    <DataMember()> _
    Private mClientID As String

    ''' <summary>
    ''' 前端的ClientID。该值在Controler入口创建，并采用Soap Header传递到后续的Service，
    ''' </summary>
    ''' <remarks>后续service不必设置该值。用于调用UseImpersonation时设置执行身份</remarks>
    Public Property ClientID() As String
        Get
            Return mClientID
        End Get
        Set(ByVal value As String)
            mClientID = value
        End Set
    End Property

    ''' <summary>
    ''' Runs MakeDefaultValue before ResetStatus, so the object starts new, clean and not deleted,
    ''' even if the defaults raise IsDirty. Parent is still Nothing here, so none of these
    ''' assignments reach another object.
    ''' </summary>
    Public Sub New()
        TableName = ""
        ErrDes = ""
        IsLob = False
        Me.MakeDefaultValue()

        Me.ResetStatus()

    End Sub

    ''' <summary>
    ''' The one data access object shared by a whole object tree through SetDataObj or
    ''' SetSvcContext. Delete, Save, Insert, Update and the LOB helpers all run their SQL,
    ''' transactions and connection through it. It is not a DataMember, so it is Nothing after
    ''' deserialization until OnDeserializedMethod rebuilds it.
    ''' </summary>
    Private mDataObj As DataAccess
    Public Property DataObj() As DataAccess
        Get
            Return mDataObj
        End Get
        Set(ByVal value As DataAccess)
            mDataObj = value
        End Set
    End Property


    
    ''' <summary>
    ''' Set by SetParent. The IsNew, IsDirty, IsDeleted and ErrDes setters use it to pass a change
    ''' up to the owning object.
    ''' </summary>
    Public Property Parent() As DBOperBase
        Get
            Return mParent
        End Get
        Set(ByVal value As DBOperBase)
            mParent = value
        End Set
    End Property

    ''' <summary>
    ''' The flag is always stored. The parent is marked dirty only when the value is True and this
    ''' object is not being loaded from the database. For example, a child with IsDBInput = True
    ''' that sets IsNew = True leaves Parent.IsDirty unchanged.
    ''' </summary>
    Public Property IsNew() As Boolean
        Get
            Return m_Status.mIsNew
        End Get
        Set(ByVal Value As Boolean)
            m_Status.mIsNew = Value
            If IsDBInput() = False Then
                If Parent Is Nothing = False And Value Then
                    Parent.IsDirty = True
                End If
            End If

        End Set
    End Property

    ''' <summary>
    ''' While IsDBInput is True, every assignment is ignored, including a reset to False. Setting
    ''' True also goes through the parent's own setter, so dirtiness climbs the chain until it
    ''' reaches the root or an ancestor that is itself in DB input.
    ''' </summary>
    Public Property IsDirty() As Boolean
        Get
            Return m_Status.mIsDirty
        End Get
        Set(ByVal Value As Boolean)
            If IsDBInput() = False Then
                m_Status.mIsDirty = Value
                If Parent Is Nothing = False And Value Then
                    Me.Parent.IsDirty = True
                End If

            End If

        End Set
    End Property

    ''' <summary>
    ''' Unlike IsNew and IsDirty, this setter ignores IsDBInput. Marking an object deleted always
    ''' makes its parent dirty, so a group's Save will not skip the deletion.
    ''' </summary>
    Public Property IsDeleted() As Boolean
        Get
            Return m_Status.mIsDeleted
        End Get
        Set(ByVal Value As Boolean)
            m_Status.mIsDeleted = Value
            If Parent Is Nothing = False And Value Then
                Parent.IsDirty = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' The field is declared as DBOperBase itself, and Type.IsSubclassOf returns False for the same
    ''' type. The reflective child walks therefore never pick this field up, so no walk recurses
    ''' back into the parent. The OperNo attribute states the same exclusion explicitly.
    ''' </summary>
    <ObjOperType(DBObjOperType.OperNo)> _
    Private mParent As DBOperBase

    ''' <summary>
    ''' Produces the insert, update and delete SQL for an entity object. InsertLOB and UpdateLOB
    ''' also read each field's current value and its ignore values from it.
    ''' </summary>
    Public FieldsObj As TBFieldCollection

    <DataMember()> _
    Private mIsDBInput As Boolean

    ''' <summary>
    ''' 是否必须从数据库取得数据后才能进行原值比较判断是否Dirty="否"
    ''' 该属性用于保存在从数据库读入时是否不设置IsDirty=True。其他情形设置为IsDirty
    ''' </summary>
    Public Property IsDBInput() As Boolean
        Get
            Return mIsDBInput
        End Get
        Set(ByVal value As Boolean)
            mIsDBInput = value
        End Set
    End Property

    <DataMember()> _
    Private mTableName As String

    ''' <summary>
    ''' 表对象的表名
    ''' </summary>
    Public Property TableName() As String
        Get
            Return mTableName
        End Get
        Set(ByVal Value As String)
            mTableName = Value
        End Set
    End Property

    ''' <summary>
    ''' A non-Nothing array makes IsEntityObj True. UpdateLOB upper-cases each name to find the key
    ''' field in FieldsObj, and writes the name as given into its WHERE clause.
    ''' </summary>
    <DataMember()> _
    Public PKAry() As String

    <DataMember()> _
    Public SelFieldAry() As String

    ''' <summary>
    ''' 数据对象错误信息
    ''' </summary>
    <DataMember()> _
    Private mErrDes As String
    ''' <summary>
    ''' The setter appends the new value to the parent's text through the parent's own setter, so
    ''' the parent's whole accumulated message is appended to the grandparent in turn. Example:
    ''' parent "X" and grandparent "G". A child setting "A" leaves the parent with "XA" and the
    ''' grandparent with "GXA". Even assigning "" re-enters the parent's setter.
    ''' </summary>
    Public Property ErrDes() As String
        Get
            Return mErrDes
        End Get
        Set(ByVal Value As String)
            mErrDes = Value
            '父对象的错误信息追加该对象错误信息
            If Parent Is Nothing = False Then Parent.ErrDes = Parent.ErrDes & Value
            ' After propagation, SetErr receives only this object's own message.
            SetErr(mErrDes)
        End Set
    End Property

    ''' <summary>
    ''' Combined with ExistLobContent, this flag makes Insert and Update use the DataAdapter path
    ''' (InsertLOB or UpdateLOB) instead of plain SQL text.
    ''' </summary>
    <DataMember()> _
    Private mIsLob As Boolean
    ''' <summary>
    ''' 是否包含Lob字段
    ''' </summary>
    Public Property IsLob() As Boolean
        Get
            Return mIsLob
        End Get
        Set(ByVal Value As Boolean)
            mIsLob = Value
        End Set
    End Property

    ''' <summary>
    ''' Serialized with the object. When it is True, Commit and SyncDataBeforeSave return at once,
    ''' and the DML entry points fail with cQueryObjErrMessage.
    ''' </summary>
    <DataMember()> _
    Private mIsQueryObj As Boolean = False

    ''' <summary>
    ''' 该服务是否是查询服务对象，将不执行DML操作。默认值=False
    ''' </summary>
    ''' <remarks>
    ''' （2）在调用服务时，根据该值执行不同的处理
    ''' (3)该值设置必须在Commit之后！！！</remarks>
    Public Property IsQueryObj() As Boolean
        Get
            Return mIsQueryObj
        End Get
        Set(ByVal value As Boolean)
            mIsQueryObj = value
        End Set
    End Property

    ''' <summary>
    ''' SetParent sets this on the root object, the one with no Parent. It is serialized, so after
    ''' deserialization only the root rebuilds DataObj in OnDeserializedMethod.
    ''' </summary>
    <DataMember()> _
    Public IsSvcEntry As Boolean = False

    ''' <summary>
    ''' 判断是否是实体对象，而不是分组对象
    ''' </summary>
    Public ReadOnly Property IsEntityObj() As Boolean
        Get
            ' An object with PKAry maps to a single table row and does its own SQL. Without PKAry
            ' it is a group, and Save, Delete and Commit work through its child fields.
            Return Not PKAry Is Nothing
        End Get
    End Property

    ''' <summary>
    ''' 备份该对象。将从前端传递过来的历史值传递给后端以便于对比，通过Commit触发备份
    ''' </summary>
    Public Overridable Sub Backup() Implements IDBOperBase.Backup
        ' The base version saves nothing for itself. It only walks every field typed as a
        ' DBOperBase subclass, skips those marked OperNo, and calls Backup on each non-Nothing
        ' child, so overrides store their own values and should call MyBase.
        Dim objType As Type = Me.GetType()
        ' Without DeclaredOnly, GetFields returns public and protected fields inherited from base
        ' classes, but not their private fields. The same holds for every reflective walk in this
        ' class, so a child kept in a private field of an intermediate base class is not visited.
        Dim aryField() As FieldInfo = objType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
        Dim oneAttribute As Attribute
        Dim bFindAttr As Boolean
        For Each oneField As FieldInfo In aryField
            ' A field must be declared with a type derived from DBOperBase. A field typed exactly
            ' as DBOperBase, or a collection of children, is not visited.
            If oneField.FieldType.IsSubclassOf(GetType(DBOperBase)) Then
                bFindAttr = True
                ' bFindAttr starts True, and any ObjOperType attribute equal to OperNo clears it.
                ' The walks in Commit, Delete, Save, SyncDataBeforeSave and Validate are stricter:
                ' they keep a field only when it has no such attribute or the value is
                ' OperDefault.
                For Each oneAttribute In Attribute.GetCustomAttributes(oneField)
                    If TypeOf (oneAttribute) Is ObjOperTypeAttribute Then
                        Dim objPro As ObjOperTypeAttribute = DirectCast(oneAttribute, ObjOperTypeAttribute)
                        If objPro.DBOperBaseOperType = DBObjOperType.OperNo Then
                            bFindAttr = False
                        End If
                    End If
                Next
                If bFindAttr Then
                    Dim objOper As DBOperBase = CType(oneField.GetValue(Me), DBOperBase)
                    If objOper Is Nothing = False Then
                        objOper.Backup()
                    End If
                End If
            End If
        Next

    End Sub


    ''' <summary>
    ''' 清空，回到初始值状态
    ''' </summary>
    Public Overridable Sub Clear() Implements IDBOperBase.Clear
        ' Each child is cleared and reset before this object is. A child's ResetStatus sets IsNew
        ' = True, which can mark this object dirty, and the final ResetStatus below clears that
        ' again.
        Dim objType As Type = Me.GetType()
        Dim aryField() As FieldInfo = objType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
        Dim oneAttribute As Attribute
        Dim bFindAttr As Boolean
        For Each oneField As FieldInfo In aryField
            If oneField.FieldType.IsSubclassOf(GetType(DBOperBase)) Then
                bFindAttr = True
                For Each oneAttribute In Attribute.GetCustomAttributes(oneField)
                    If TypeOf (oneAttribute) Is ObjOperTypeAttribute Then
                        Dim objPro As ObjOperTypeAttribute = DirectCast(oneAttribute, ObjOperTypeAttribute)
                        If objPro.DBOperBaseOperType = DBObjOperType.OperNo Then
                            bFindAttr = False
                        End If
                    End If
                Next
                If bFindAttr Then
                    Dim objOper As DBOperBase = CType(oneField.GetValue(Me), DBOperBase)
                    If objOper Is Nothing = False Then
                        objOper.Clear()
                        objOper.ResetStatus()
                    End If
                End If
            End If
        Next
        ' Defaults are assigned first, so ResetStatus can discard any dirty flag that assigning
        ' them raised on this object.
        Me.MakeDefaultValue()
        Me.ResetStatus()
    End Sub

    ''' <summary>
    ''' Query objects are left untouched. A deleted entity becomes a blank new object through Clear.
    ''' Other entities are backed up and then marked clean and existing. Groups only have their
    ''' flags cleared. Afterwards every OperDefault child that is not a query object is committed as
    ''' well.
    ''' </summary>
    Public Overridable Sub Commit() Implements IDBOperBase.Commit
        If IsQueryObj Then Exit Sub
        If Me.IsEntityObj Then
            If Not Me.IsDeleted Then
                Me.Backup()
                ' These resets send nothing to the parent, because the setters propagate only
                ' True. IsDirty = False has no effect while IsDBInput is True.
                Me.IsNew = False
                Me.IsDirty = False
                Me.IsDeleted = False
            Else
                ' Clear ends in ResetStatus, so after committing a delete the object reports IsNew
                ' = True, the same as an empty record.
                Me.Clear()
            End If
        Else
            Me.IsNew = False
            Me.IsDirty = False
            Me.IsDeleted = False
        End If

        '子对象处理
        Dim objType As Type = Me.GetType()
        Dim aryField() As FieldInfo = objType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
        Dim oneAttribute As Attribute
        Dim bFindAttr As Boolean
        For Each oneField As FieldInfo In aryField
            If oneField.FieldType.IsSubclassOf(GetType(DBOperBase)) Then
                bFindAttr = True
                For Each oneAttribute In Attribute.GetCustomAttributes(oneField)
                    If TypeOf (oneAttribute) Is ObjOperTypeAttribute Then
                        Dim objPro As ObjOperTypeAttribute = DirectCast(oneAttribute, ObjOperTypeAttribute)
                        If objPro.DBOperBaseOperType <> DBObjOperType.OperDefault Then
                            bFindAttr = False
                        End If
                    End If
                Next
                If bFindAttr Then
                    Dim objOper As DBOperBase = CType(oneField.GetValue(Me), DBOperBase)
                    If objOper Is Nothing = False Then
                        If objOper.IsQueryObj = False Then
                            objOper.Commit()
                        End If
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' An entity runs InitSave and then FieldsObj's delete SQL. A group deletes its OperDefault,
    ''' non-query children in declaration order and stops at the first failure. Children deleted
    ''' before that point stay deleted unless an enclosing transaction rolls back.
    ''' </summary>
    Public Overridable Function Delete() As Boolean Implements IDBOperBase.Delete
        If IsQueryObj Then
            ErrDes = cQueryObjErrMessage
            Return False
        End If

        Dim bSubRes As Boolean = False

        If Me.IsEntityObj Then
            ErrDes = ""
            Me.InitSave()
            Dim cmdText As String = FieldsObj.GetDeleteSql
            If DataObj.ExecSql(cmdText) Then
                ' Outside a transaction the change is already final, so state is committed now.
                ' Inside one, the group Save that opened the transaction commits state after all
                ' of its children succeed.
                If Me.DataObj.InTransactionScope = False Then
                    Commit()
                End If
            Else
                Me.ErrDes = DataObj.ErrDes
                Return False
            End If
            Return True
        Else
            Dim objType As Type = Me.GetType()
            Dim aryField() As FieldInfo = objType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)

            Try
                Dim oneAttribute As Attribute
                Dim bFindAttr As Boolean
                For Each oneField As FieldInfo In aryField
                    If oneField.FieldType.IsSubclassOf(GetType(DBOperBase)) Then
                        bFindAttr = True
                        For Each oneAttribute In Attribute.GetCustomAttributes(oneField)
                            If TypeOf (oneAttribute) Is ObjOperTypeAttribute Then
                                Dim objPro As ObjOperTypeAttribute = DirectCast(oneAttribute, ObjOperTypeAttribute)
                                If objPro.DBOperBaseOperType <> DBObjOperType.OperDefault Then
                                    bFindAttr = False
                                End If
                            End If
                        Next
                        If bFindAttr = False Then Continue For
                        Dim objOper As DBOperBase = CType(oneField.GetValue(Me), DBOperBase)
                        If objOper Is Nothing = False Then
                            If objOper.IsQueryObj = False Then
                                bSubRes = objOper.Delete()
                                If bSubRes = False Then Return False
                            End If
                        End If
                    End If
                Next
                Return True

            Catch ex As Exception
                ErrDes &= ex.Message
                Return False
            End Try


        End If


    End Function

    ''' <summary>
    ''' Runs SyncDataBeforeQuery on the whole subtree first, then QueryData on each child not marked
    ''' OperNo, including query objects. Each child's QueryData syncs its own subtree again, so a
    ''' grandchild's SyncDataBeforeQuery runs three times. Overrides of it must tolerate repeated
    ''' calls.
    ''' </summary>
    Public Overridable Function QueryData() As Boolean Implements IDBOperBase.QueryData
        Dim bSucc As Boolean = False
        Me.SyncDataBeforeQuery()
        Dim objType As Type = Me.GetType()
        Dim aryField() As FieldInfo = objType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
        Dim oneAttribute As Attribute
        Dim bFindAttr As Boolean
        For Each oneField As FieldInfo In aryField
            If oneField.FieldType.IsSubclassOf(GetType(DBOperBase)) Then
                bFindAttr = True
                For Each oneAttribute In Attribute.GetCustomAttributes(oneField)
                    If TypeOf (oneAttribute) Is ObjOperTypeAttribute Then
                        Dim objPro As ObjOperTypeAttribute = DirectCast(oneAttribute, ObjOperTypeAttribute)
                        If objPro.DBOperBaseOperType = DBObjOperType.OperNo Then
                            bFindAttr = False
                        End If
                    End If
                Next
                If bFindAttr Then
                    Dim objOper As DBOperBase = CType(oneField.GetValue(Me), DBOperBase)
                    If objOper Is Nothing = False Then
                        bSucc = objOper.QueryData
                        If bSucc = False Then Return False
                    End If
                End If
            End If
        Next

        ' Children finish first, and each child's ResetStatus may set this object dirty through
        ' IsNew = True. ResetStatus here then clears this object's dirty flag directly, and the
        ' next line marks it existing, so the whole loaded tree ends clean.
        ResetStatus()
        IsNew = False
        Return True

    End Function

    ''' <summary>
    ''' 重置状态.放Commit,QueryData和DBInput时使用
    ''' </summary>
    ''' <remarks>不递归调用子对象！！！</remarks>
    Public Sub ResetStatus() Implements IDBOperBase.ResetStatus
        ' Not recursive. IsNew = True goes through the setter, so it marks the parent dirty unless
        ' IsDBInput is still True at that moment. IsDBInput is cleared last.
        IsNew = True
        m_Status.mIsDirty = False
        IsDeleted = False
        IsDBInput = False
    End Sub

    ''' <summary>
    ''' 恢复到前一个状态
    ''' </summary>
    ''' <remarks>用于业务操作失败时，恢复基本状态</remarks>
    Public Overridable Sub Restore() Implements IDBOperBase.Restore
        ' The base version only forwards Restore to children not marked OperNo. Restoring an
        ' object's own values is left to overrides.
        Dim objType As Type = Me.GetType()
        Dim aryField() As FieldInfo = objType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
        Dim oneAttribute As Attribute
        Dim bFindAttr As Boolean
        For Each oneField As FieldInfo In aryField
            If oneField.FieldType.IsSubclassOf(GetType(DBOperBase)) Then
                bFindAttr = True
                For Each oneAttribute In Attribute.GetCustomAttributes(oneField)
                    If TypeOf (oneAttribute) Is ObjOperTypeAttribute Then
                        Dim objPro As ObjOperTypeAttribute = DirectCast(oneAttribute, ObjOperTypeAttribute)
                        If objPro.DBOperBaseOperType = DBObjOperType.OperNo Then
                            bFindAttr = False
                        End If
                    End If
                Next
                If bFindAttr Then
                    Dim objOper As DBOperBase = CType(oneField.GetValue(Me), DBOperBase)
                    If objOper Is Nothing = False Then
                        objOper.Restore()
                    End If
                End If
            End If
        Next


    End Sub

    ''' <summary>
    ''' For an entity the flags decide the action. New and deleted means the row was never written,
    ''' so nothing is done. New inserts, deleted deletes, dirty updates, and otherwise nothing is
    ''' done. A group saves its OperDefault, non-query children inside one named transaction.
    ''' </summary>
    Public Overridable Function Save() As Boolean Implements IDBOperBase.Save
        Dim bSucc As Boolean = False
        ' Clearing first also clears stale text, because the setter also re-enters the parent's
        ' ErrDes.
        ErrDes = ""
        If IsQueryObj Then
            ErrDes = cQueryObjErrMessage
            Return False
        End If
        If IsEntityObj Then
            If IsNew And IsDeleted Then
                bSucc = True
            ElseIf IsNew Then
                bSucc = Me.Insert
            ElseIf IsDeleted Then
                bSucc = Delete()
            ElseIf IsDirty Then
                bSucc = Me.Update()
            Else
                bSucc = True
            End If
            Return bSucc
        Else
            ' A group relies on its children having raised its IsDirty through the setters. If
            ' they did not, none of the children are saved.
            If Not IsDirty Then Return True
            Dim objType As Type = Me.GetType()
            Dim aryField() As FieldInfo = objType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
            ' Example: a class named OrderGroup uses the transaction name "OrderGroup_Save_Auto".
            ' The same name is used later to roll back or commit.
            Dim sTransactionName As String = objType.Name & "_Save_Auto"
            DataObj.BeginTransaction(sTransactionName)
            Try
                Dim oneAttribute As Attribute
                Dim bFindAttr As Boolean
                For Each oneField As FieldInfo In aryField
                    If oneField.FieldType.IsSubclassOf(GetType(DBOperBase)) Then
                        bFindAttr = True
                        For Each oneAttribute In Attribute.GetCustomAttributes(oneField)
                            If TypeOf (oneAttribute) Is ObjOperTypeAttribute Then
                                Dim objPro As ObjOperTypeAttribute = DirectCast(oneAttribute, ObjOperTypeAttribute)
                                If objPro.DBOperBaseOperType <> DBObjOperType.OperDefault Then
                                    bFindAttr = False
                                End If
                            End If
                        Next
                        If bFindAttr = False Then Continue For
                        Dim objOper As DBOperBase = CType(oneField.GetValue(Me), DBOperBase)
                        If objOper Is Nothing = False Then
                            If objOper.IsQueryObj = False Then
                                bSucc = objOper.Save()
                                If bSucc = False Then
                                    Me.DataObj.RollBackTransaction(sTransactionName)
                                    Return False
                                End If
                            End If
                        End If
                    End If
                Next

                ' Flags are committed only when DataObj reports this call's name as the current
                ' TransactionID. Commit recurses into the children, so it runs before the database
                ' transaction is committed.
                If DataObj.TransactionID = sTransactionName Then
                    Commit()
                End If
                DataObj.CommitTransaction(sTransactionName)
            Catch ex As Exception
                ErrDes &= ex.Message
                Me.DataObj.RollBackTransaction(sTransactionName)
                Return False
            End Try

        End If


        Return True
    End Function

    ''' <summary>
    ''' 在调用QueryData之前，将要更新的数据同步到字段内,增加主调对象自动增量
    ''' </summary>
    ''' <remarks>一个对象一个字段，服务调度的结束函数调用该函数</remarks>
    Public Overridable Sub SyncDataBeforeQuery() Implements IDBOperBase.SyncDataBeforeQuery
        ' Forwards the call to every child not marked OperNo, including query objects. QueryData
        ' calls it before loading.
        Dim objType As Type = Me.GetType()
        Dim aryField() As FieldInfo = objType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
        Dim oneAttribute As Attribute
        Dim bFindAttr As Boolean
        For Each oneField As FieldInfo In aryField
            If oneField.FieldType.IsSubclassOf(GetType(DBOperBase)) Then
                bFindAttr = True
                For Each oneAttribute In Attribute.GetCustomAttributes(oneField)
                    If TypeOf (oneAttribute) Is ObjOperTypeAttribute Then
                        Dim objPro As ObjOperTypeAttribute = DirectCast(oneAttribute, ObjOperTypeAttribute)
                        If objPro.DBOperBaseOperType = DBObjOperType.OperNo Then
                            bFindAttr = False
                        End If
                    End If
                Next
                If bFindAttr Then
                    Dim objOper As DBOperBase = CType(oneField.GetValue(Me), DBOperBase)
                    If objOper Is Nothing = False Then
                        objOper.SyncDataBeforeQuery()
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' 在保存之前同步数据到字段内
    ''' </summary>
    ''' <remarks>一个对象一个字段，服务调度的结束函数调用该函数</remarks>
    Public Overridable Sub SyncDataBeforeSave() Implements IDBOperBase.SyncDataBeforeSave
        ' Query objects and children not marked OperDefault are skipped, which matches the set of
        ' children that Save visits.
        If IsQueryObj Then Exit Sub
        Dim objType As Type = Me.GetType()
        Dim aryField() As FieldInfo = objType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
        Dim oneAttribute As Attribute
        Dim bFindAttr As Boolean
        For Each oneField As FieldInfo In aryField
            If oneField.FieldType.IsSubclassOf(GetType(DBOperBase)) Then
                bFindAttr = True
                For Each oneAttribute In Attribute.GetCustomAttributes(oneField)
                    If TypeOf (oneAttribute) Is ObjOperTypeAttribute Then
                        Dim objPro As ObjOperTypeAttribute = DirectCast(oneAttribute, ObjOperTypeAttribute)
                        If objPro.DBOperBaseOperType <> DBObjOperType.OperDefault Then
                            bFindAttr = False
                        End If
                    End If
                Next
                If bFindAttr Then
                    Dim objOper As DBOperBase = CType(oneField.GetValue(Me), DBOperBase)
                    If objOper Is Nothing = False Then
                        If objOper.IsQueryObj = False Then
                            objOper.SyncDataBeforeSave()
                        End If
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' 验证数据，只检查数据是否符合要求。如重复性检查，必填性检查等，不检查数据状态
    ''' </summary>
    Public Overridable Function Validate() As Boolean Implements IDBOperBase.Validate
        ' Stops at the first child that fails. Children that are query objects are skipped, so
        ' cQueryObjErrMessage appears only when a query object is validated directly.
        Dim bSubRes As Boolean = False

        If IsQueryObj Then
            ErrDes = cQueryObjErrMessage
            Return False
        End If

        Dim objType As Type = Me.GetType()
        Dim aryField() As FieldInfo = objType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
        Dim oneAttribute As Attribute
        Dim bFindAttr As Boolean
        For Each oneField As FieldInfo In aryField
            If oneField.FieldType.IsSubclassOf(GetType(DBOperBase)) Then
                bFindAttr = True
                For Each oneAttribute In Attribute.GetCustomAttributes(oneField)
                    If TypeOf (oneAttribute) Is ObjOperTypeAttribute Then
                        Dim objPro As ObjOperTypeAttribute = DirectCast(oneAttribute, ObjOperTypeAttribute)
                        If objPro.DBOperBaseOperType <> DBObjOperType.OperDefault Then
                            bFindAttr = False
                        End If
                    End If
                Next
                If bFindAttr Then
                    Dim objOper As DBOperBase = CType(oneField.GetValue(Me), DBOperBase)
                    If objOper Is Nothing = False Then
                        If objOper.IsQueryObj = False Then
                            bSubRes = objOper.Validate()
                            If bSubRes = False Then Return False
                        End If
                    End If
                End If
            End If
        Next
        Return True


    End Function

    ''' <summary>
    ''' 清空后初始化默认值
    ''' </summary>
    Protected Overridable Sub MakeDefaultValue()

    End Sub

    ''' <summary>
    ''' 保存前进行数据适配处理，如从界面到字段类，从字段到硬件的需要类型转换的地方
    ''' </summary>
    Protected Overridable Sub InitSave()

    End Sub

    ''' <summary>
    ''' 执行插入操作
    ''' </summary>
    Protected Overridable Function Insert() As Boolean
        ' When IsLob is True and a public Byte() property holds data, the row goes through
        ' InsertLOB. Otherwise FieldsObj's insert SQL is executed. In both cases Commit runs only
        ' outside a transaction scope.
        If IsQueryObj Then
            ErrDes = cQueryObjErrMessage
            Return False
        End If
        If IsEntityObj() Then
            ErrDes = ""
            InitSave()
            Dim sSql As String

            If IsLob AndAlso ExistLobContent() Then
                If Me.InsertLOB(Me.FieldsObj) Then
                    If Me.DataObj.InTransactionScope = False Then
                        Commit()
                    End If
                Else
                    Return False
                End If

            Else
                sSql = FieldsObj.GetInsertSql()
                If DataObj.ExecSql(sSql) Then
                    If Me.DataObj.InTransactionScope = False Then
                        Commit()
                    End If
                Else
                    Me.ErrDes = DataObj.ErrDes
                    Return False

                End If
            End If
            Return True
        End If
    End Function

    ''' <summary>
    ''' 更新处理
    ''' </summary>
    Protected Overridable Function Update() As Boolean
        If IsQueryObj Then
            ErrDes = cQueryObjErrMessage
            Return False
        End If
        If Me.IsEntityObj Then
            ErrDes = ""
            Me.InitSave()

            Dim sSql As String
            If IsLob AndAlso ExistLobContent() Then
                If Me.UpdateLOB(Me.FieldsObj) Then
                    If Me.DataObj.InTransactionScope = False Then
                        Commit()
                    End If
                Else
                    Return False
                End If
            Else
                ' An empty string means FieldsObj found no changed field. This is treated as a
                ' successful update and committed in the same way.
                sSql = FieldsObj.GetUpdateSql()
                If sSql.Length = 0 Then
                    '没有发生变更
                    If Me.DataObj.InTransactionScope = False Then
                        Commit()
                    End If
                    Return True
                End If
                If DataObj.ExecSql(sSql) Then
                    If Me.DataObj.InTransactionScope = False Then
                        Commit()
                    End If
                Else
                    ErrDes = DataObj.ErrDes
                    Return False

                End If
            End If

            Return True
        End If

    End Function

    ''' <summary>
    ''' 包含内容的Lob字段插入到数据库
    ''' </summary>
    ''' <param name="tbfields"></param>
    Private Function InsertLOB(ByVal tbfields As TBFieldCollection) As Boolean
        ' Builds the row through a DataAdapter so that byte arrays are bound as parameters rather
        ' than written into SQL text. Returns False when tbfields is Nothing or empty.
        Dim cmd As DbCommand = Nothing
        Dim da As DbDataAdapter = Nothing
        Dim dbCmdBuilder As DbCommandBuilder = Nothing
        Dim cmdInsert As DbCommand = Nothing
        Dim bSuccess As Boolean = False
        If tbfields Is Nothing OrElse tbfields.Count = 0 Then Return False
        Try
            cmd = DataObj.DB_Connection.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandTimeout = c_SelTimeout
            ' The always-false condition gives the table's columns and keys without reading any
            ' rows. The DbCommandBuilder needs these to generate the INSERT.
            cmd.CommandText = "Select * From " + TableName + " Where 1=0"
            If DataObj.DB_Connection.State = ConnectionState.Closed Then
                DataObj.DB_Connection.Open()
            End If
            da = DataObj.GetDBDataAdapter(cmd)
            Dim ds As New DataSet()
            da.MissingSchemaAction = MissingSchemaAction.AddWithKey
            ' Every command that touches the connection inside an open transaction must carry that
            ' transaction. This applies here before FillSchema, and below to the generated insert
            ' command and the adapter's select command.
            If DataObj.InTransactionScope Then
                cmd.Transaction = DataObj.TransactionObj
            End If
            da.FillSchema(ds, SchemaType.Mapped)
            dbCmdBuilder = DataObj.GetDbCommandBuilder(da)
            cmdInsert = dbCmdBuilder.GetInsertCommand
            If DataObj.InTransactionScope Then
                cmdInsert.Transaction = DataObj.TransactionObj
                da.SelectCommand.Transaction = DataObj.TransactionObj
            End If
            da.Fill(ds)
            Dim dr As DataRow = ds.Tables(0).NewRow
            Dim oneField As TBField
            For Each oneField In tbfields.Fields.Values
                If oneField.IsMaped Then Continue For
                ' Mapped fields are skipped. A value equal to IgnoreValueForInsert leaves the
                ' column at its DataRow default. Arrays are compared with Equals, which for arrays
                ' means the same instance. Other types are compared by ToString: an Integer 0
                ' against an ignore value of 0 gives "0" = "0", so the column is not set.
                If oneField.FieldValue Is Nothing Then
                    dr(oneField.FieldName) = DBNull.Value
                ElseIf oneField.FieldValue.GetType().Name.CompareTo("Byte[]") = 0 Then
                    If oneField.FieldValue.Equals(oneField.IgnoreValueForInsert) = False Then
                        dr(oneField.FieldName) = oneField.FieldValue
                    End If
                ElseIf oneField.FieldValue.ToString() <> oneField.IgnoreValueForInsert.ToString Then
                    dr(oneField.FieldName) = oneField.FieldValue
                End If
            Next oneField

            ds.Tables(0).Rows.Add(dr)
            ' Update returns the number of rows affected. Only exactly one counts as success.
            Dim iUpdate As Integer = da.Update(ds)
            If iUpdate = 1 Then

                bSuccess = True
            Else
                bSuccess = False
            End If
        Catch ex As Exception
            ErrDes = ex.Message + "--" + ex.Source
            Return False
        Finally
            If da Is Nothing = False Then da.Dispose()
            If cmd Is Nothing = False Then cmd.Dispose()
            If dbCmdBuilder Is Nothing = False Then dbCmdBuilder.Dispose()
            If cmdInsert Is Nothing = False Then cmdInsert.Dispose()
            ' Inside a transaction the connection must stay open for the statements that follow.
            ' It is closed only when no transaction scope is active.
            If DataObj.InTransactionScope = False Then
                DataObj.DB_Connection.Close()
            End If
        End Try
        Return bSuccess
    End Function

    ''' <summary>
    ''' Reads the existing row by its original key values, changes the modified fields, and writes
    ''' the row back through a generated UPDATE. Any failure, including a key missing from Fields or
    ''' a key whose FieldValue is Nothing, ends in the Catch, which sets ErrDes and returns False.
    ''' </summary>
    Private Function UpdateLOB(ByVal tbfields As TBFieldCollection) As Boolean
        Dim selCmd As DbCommand = Nothing
        Dim da As DbDataAdapter = Nothing
        Dim dbCmdBuilder As DbCommandBuilder = Nothing
        Dim cmdUpdate As DbCommand = Nothing
        Dim sKey As String = ""
        Dim bSuccess As Boolean = False
        If tbfields Is Nothing OrElse tbfields.Count = 0 Then Return False
        Try
            Dim pkField As TBField
            For Each sOnePK As String In Me.PKAry
                pkField = tbfields.Fields(sOnePK.ToUpper)
                sKey = sKey + sOnePK + "="
                ' Quoting is chosen by the current value's type, but the literal is the original
                ' value from IgnoreValueForUpdate, with single quotes doubled. Example: PKAry
                ' {"ID","CODE"}, ID 5 and CODE O'K give "ID=5 And CODE='O''K' And ".
                Select Case pkField.FieldValue.GetType().Name
                    Case "String", "DateTime", "Char"
                        sKey = sKey + "'" + pkField.IgnoreValueForUpdate.ToString().Replace("'", "''") + "' And "
                    Case Else
                        sKey = sKey + pkField.IgnoreValueForUpdate.ToString() + " And "

                End Select

            Next
            ' Removes the final "And " (4 characters). This leaves "ID=5 And CODE='O''K' " with a
            ' harmless trailing space. If PKAry is empty, the call throws and the Catch handles
            ' it.
            sKey = sKey.Substring(0, sKey.Length - 4)
            selCmd = DataObj.DB_Connection.CreateCommand
            selCmd.CommandType = CommandType.Text
            selCmd.CommandTimeout = c_ExecTimeout
            selCmd.CommandText = "Select * From " + TableName + " Where " + sKey

            If DataObj.DB_Connection.State = ConnectionState.Closed Then
                DataObj.DB_Connection.Open()
            End If
            da = DataObj.GetDBDataAdapter(selCmd)
            Dim ds As New DataSet()
            If DataObj.InTransactionScope Then
                selCmd.Transaction = DataObj.TransactionObj
            End If
            da.FillSchema(ds, SchemaType.Mapped)
            dbCmdBuilder = DataObj.GetDbCommandBuilder(da)
            cmdUpdate = dbCmdBuilder.GetUpdateCommand
            If DataObj.InTransactionScope Then
                cmdUpdate.Transaction = DataObj.TransactionObj
                da.SelectCommand.Transaction = DataObj.TransactionObj
            End If
            da.Fill(ds)
            ' If no row matches the original key, the result is False and ErrDes is left
            ' unchanged.
            If ds.Tables(0).Rows.Count = 0 Then
                bSuccess = False
                Return bSuccess
            End If
            Dim dr As DataRow = ds.Tables(0).Rows(0)

            ' Fields whose value still equals IgnoreValueForUpdate keep the value read from the
            ' database. For Byte() values this is reference equality, so an array that is not the
            ' same instance is always written.
            For Each oneField As TBField In tbfields.Fields.Values
                If oneField.IsMaped Then Continue For

                If oneField.FieldValue Is Nothing Then
                    dr(oneField.FieldName) = DBNull.Value
                Else
                    If oneField.FieldValue.GetType().Name.CompareTo("Byte[]") = 0 Then
                        If oneField.FieldValue.Equals(oneField.IgnoreValueForUpdate) = False Then
                            dr(oneField.FieldName) = oneField.FieldValue
                        End If

                    Else
                        If oneField.FieldValue.ToString() <> oneField.IgnoreValueForUpdate.ToString Then
                            dr(oneField.FieldName) = oneField.FieldValue
                        End If
                    End If

                End If
            Next oneField
            Dim iUpdate As Integer = da.Update(ds)
            If iUpdate = 1 Then
                bSuccess = True
            Else
                bSuccess = False
            End If
        Catch ex As Exception
            ErrDes = ex.Message + "--" + ex.Source
            Return False
        Finally
            If da Is Nothing = False Then da.Dispose()
            If selCmd Is Nothing = False Then selCmd.Dispose()
            If dbCmdBuilder Is Nothing = False Then dbCmdBuilder.Dispose()
            If cmdUpdate Is Nothing = False Then cmdUpdate.Dispose()
            If DataObj.InTransactionScope = False Then
                DataObj.DB_Connection.Close()
            End If
        End Try
        Return bSuccess
    End Function

    ''' <summary>
    ''' 是否包含了Lob内容（Lob类型，且有内容）
    ''' 判断大字段是否有值，有则采用Lob方式。否则认为不需要保存数据。例如在修改非Lob字段，数据对象没有Lob内容
    ''' </summary>
    Private Function ExistLobContent() As Boolean
        ' Checks every public instance property typed Byte(). For example, Photo = Nothing and Doc
        ' = {1, 2} gives True, while all-Nothing arrays give False, and the caller then uses plain
        ' SQL.
        Dim pty As System.Reflection.PropertyInfo
        For Each pty In Me.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
            If pty.PropertyType.FullName = "System.Byte[]" Then
                Dim method As MethodInfo = pty.GetGetMethod()
                If method Is Nothing = False Then
                    If method.Invoke(Me, Nothing) Is Nothing = False Then
                        Return True
                    End If
                End If
            End If
        Next
        Return False
    End Function

    Public Function Clone() As Object Implements ICloneable.Clone
        Return Nothing
    End Function

    Private disposedValue As Boolean = False        ' 检测冗余的调用

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        Me.disposedValue = True
    End Sub

    ' 添加此代码是为了正确实现处置模式。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' 请勿更改此代码。将清理代码放入上方的 Dispose(ByVal disposing As Boolean) 中。
        Dispose(True)
        ' The object needs no finalization once disposed. This keeps the standard pattern for
        ' derived classes that add a finalizer.
        GC.SuppressFinalize(Me)
    End Sub


#Region "与Web服务调用相关的事件和函数"
    ''' <summary>
    ''' 序列化后的事件。该事件不在服务端触发
    ''' </summary>
    <OnDeserialized()> _
    Friend Sub OnDeserializedMethod(ByVal context As StreamingContext)
        ' Parent and DataObj are not data members, so they arrive as Nothing. Only the entry
        ' object rebuilds them: it creates a DataAccess, relinks parents, and then pushes the
        ' DataObj down the tree. Children arrive with IsSvcEntry False and skip this step.
        If mDataObj Is Nothing AndAlso IsSvcEntry = True Then
            mDataObj = DataAccess.NewInstance("")
            Me.SetParent()
            SetDataObj()
        End If

    End Sub

    ''' <summary>
    ''' 和DataObj一样，在访问Web服务，创建对象时分配父对象引用，递归设置。默认值为Nothing对于只需要在服务端设置一次！
    ''' 用于服务结果返回客户端后父对象的设置。
    ''' 子类如果重载该方法，需要调用该函数（MyBase.SetParent）
    ''' </summary>
    Public Overridable Sub SetParent()
        ' An object with no parent at this point becomes the service entry. Children get Parent
        ' assigned before they recurse, so they stay False. No ObjOperType check is made here, so
        ' children marked OperNo are linked too.
        If Parent Is Nothing Then
            Me.IsSvcEntry = True
        End If
        Dim objType As Type = Me.GetType()
        Dim aryField() As FieldInfo = objType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
        Dim oneField As FieldInfo
        For Each oneField In aryField
            If oneField.FieldType.IsSubclassOf(GetType(DBOperBase)) Then
                Dim oneProObj As DBOperBase = CType(oneField.GetValue(Me), DBOperBase)
                If oneProObj Is Nothing = False Then
                    oneProObj.Parent = Me
                    oneProObj.SetParent()
                End If
            End If


        Next

    End Sub

    ''' <summary>
    ''' 创建对象的数据访问对象，递归设置。该调用在Save调用时触发，用于在web服务端实现事物的简单处理
    ''' 父对象将引用设置为子对象的DataObj。在保存操作完成后（子对象的state都设置为NoChanged后）设置为Nothing
    ''' 子类如果重载该方法，需要调用该函数（MyBase.SetDataObj）
    ''' </summary>
    Public Overridable Sub SetDataObj()
        ' Gives every descendant the same DataAccess as the root. InTransactionScope,
        ' TransactionObj and the connection checked by children therefore refer to the transaction
        ' opened by the group's Save.
        Dim objType As Type = Me.GetType()
        Dim aryField() As FieldInfo = objType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
        Dim oneField As FieldInfo
        For Each oneField In aryField
            If oneField.FieldType.IsSubclassOf(GetType(DBOperBase)) Then
                Dim oneProObj As DBOperBase = CType(oneField.GetValue(Me), DBOperBase)
                If oneProObj Is Nothing = False Then
                    oneProObj.DataObj = Me.DataObj
                    oneProObj.SetDataObj()
                End If
            End If


        Next

    End Sub

    ''' <summary>
    ''' objContext must not be Nothing. DataObj and ClientID are copied to this object and to its
    ''' direct children. Deeper descendants receive only DataObj, through SetDataObj, and keep their
    ''' own ClientID.
    ''' </summary>
    Public Overridable Sub SetSvcContext(objContext As DBOperBase)
        DataObj = objContext.DataObj
        ClientID = objContext.ClientID

        Dim objType As Type = Me.GetType()
        Dim aryField() As FieldInfo = objType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
        Dim oneField As FieldInfo
        For Each oneField In aryField
            If oneField.FieldType.IsSubclassOf(GetType(DBOperBase)) Then
                Dim oneProObj As DBOperBase = CType(oneField.GetValue(Me), DBOperBase)
                If oneProObj Is Nothing = False Then
                    oneProObj.DataObj = objContext.DataObj
                    oneProObj.ClientID = objContext.ClientID

                    oneProObj.SetDataObj()
                End If
            End If


        Next
    End Sub

#End Region

    ''' <summary>
    ''' Serialized together with the owner, so IsNew, IsDirty and IsDeleted survive a round trip
    ''' between client and service.
    ''' </summary>
    <DataContract(Name:="DBOperBase.typStatus", [Namespace]:="http://datalayer.example/DB.Base.Data")> _
    Public Structure typStatus
        <DataMember()> _
        Public mIsNew As Boolean
        <DataMember()> _
        Public mIsDirty As Boolean
        <DataMember()> _
        Public mIsDeleted As Boolean
    End Structure

End Class
