' Two persistence entities that each hold one row of a four-column-keyed table, one with a per-key
' report count and one with per-patient detail. Each row lives in a value-type structure, with a
' second copy kept as the last snapshot. Property setters recompute IsDirty by comparing the two
' copies. QueryData loads a row by its full key through DataObj, and InitSave turns current and
' snapshot values into a TBFieldCollection for the inherited save. Save runs a class-specific
' SyncDataBeforeSave hook only when IsSvcEntry is set, so a service entry and a direct caller can
' persist different data for the same input.
Imports DB.Base.AppGlobal.Svc
Imports DB.Base.Data.Svc
Imports DB.HIS.AppGlobal.Svc
Imports System.Runtime.Serialization

''' <summary>
''' Entity for table Pai_Transreport_Cate, keyed by date, type ID, category ID and organization ID,
''' with an integer count column.
''' </summary>
<DataContract(Namespace:="http://his.example/DB.HIS.CLN.ENT", Name:="EnPaiTransreportCate")> _
Public Class EnPaiTransreportCate : Inherits DBOperBase
    ''' <summary>
    ''' Plain value-type row; assigning it to another variable copies every field, which is what
    ''' makes the Backup/Restore snapshot independent of later edits.
    ''' </summary>
    <DataContract(Namespace:="http://his.example/DB.HIS.CLN.ENT", Name:="typPaiTransreportCate")> _
    Public Structure typPaiTransreportCate
        ''' <summary>
        ''' 日期_传染报告
        ''' </summary>
        <DataMember()> Public Date_TransRep As String
        ''' <summary>
        ''' 传染报告类型ID
        ''' </summary>
        <DataMember()> Public TransRepTypeID As String
        ''' <summary>
        ''' 传染报告分类ID
        ''' </summary>
        <DataMember()> Public TransRepTypeCateID As String
        ''' <summary>
        ''' 机构ID_报告
        ''' </summary>
        <DataMember()> Public OrgID_TransRep As String
        ''' <summary>
        ''' 机构名称_报告
        ''' </summary>
        <DataMember()> Public OrgName_TransRep As String
        ''' <summary>
        ''' 报告数量
        ''' </summary>
        <DataMember()> Public TransRepQuan As Integer
    End Structure
    ''' <summary>
    ''' Working copy that every property reads and writes.
    ''' </summary>
    <DataMember()> Private mRecord As New typPaiTransreportCate
    ''' <summary>
    ''' Snapshot of the last backed-up state, passed to AddField as the old value of each column and
    ''' compared against mRecord to decide IsDirty.
    ''' </summary>
    <DataMember()> Private mOldRecord As New typPaiTransreportCate
    ''' <summary>
    ''' Sets the table name and key layout before any query or save, because QueryData and InitSave
    ''' both read TableName and PKAry.
    ''' </summary>
    Public Sub New()
        TableName = "Pai_Transreport_Cate"
        ' ReDim with upper bound 3 gives four slots, 0 to 3, one per key column; QueryData indexes
        ' all four, so shrinking this breaks the WHERE clause.
        ReDim PKAry(3)
        PKAry(0) = "Date_TransRep"
        PKAry(1) = "TransRepTypeID"
        PKAry(2) = "TransRepTypeCateID"
        PKAry(3) = "OrgID_TransRep"
        ' The selection fields are the same four key columns, in the same order as PKAry.
        ReDim SelFieldAry(3)
        SelFieldAry(0) = "Date_TransRep"
        SelFieldAry(1) = "TransRepTypeID"
        SelFieldAry(2) = "TransRepTypeCateID"
        SelFieldAry(3) = "OrgID_TransRep"
    End Sub
    ''' <summary>
    ''' Structure assignment copies the values, so the snapshot stays fixed even when the properties
    ''' are set afterwards.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    ''' <summary>
    ''' Rolls back to the snapshot; IsDirty is forced to False instead of recomputed, which matches
    ''' because both copies are now equal.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    ''' <summary>
    ''' Replaces both copies with default structures (Nothing strings, zero count) and resets the
    ''' inherited status flags.
    ''' </summary>
    Public Overrides Sub Clear()
        mRecord = New typPaiTransreportCate
        mOldRecord = New typPaiTransreportCate
        ResetStatus()
    End Sub
    ''' <summary>
    ''' Accepts every record, so in Save the only service-side step that can change the outcome is
    ''' SyncDataBeforeSave.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Loads the row whose four key columns match the current key properties; the key properties
    ''' must be set before calling.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        ' Service callers get the inherited pre-query sync before the key values are read into the
        ' SQL.
        If IsSvcEntry Then SyncDataBeforeQuery()
        Dim RS As New DataResultSet
        Dim strSql As String
        ' Doubling each single quote keeps a value such as O'Neil inside its literal ('O''Neil');
        ' a Nothing key is passed to Replace as it stands.
        strSql = "Select * From " & TableName & _
                 " Where " & PKAry(0) & "='" & Replace(Date_TransRep, "'", "''") & "'" & " and " & _
                             PKAry(1) & "='" & Replace(TransRepTypeID, "'", "''") & "'" & " and " & _
                             PKAry(2) & "='" & Replace(TransRepTypeCateID, "'", "''") & "'" & " and " & _
                             PKAry(3) & "='" & Replace(OrgID_TransRep, "'", "''") & "'"
        If DataObj.GetRs(strSql, RS) Then
            ' Only an exact single match counts; zero rows or several rows return False and leave
            ' ErrDes unchanged, so a caller cannot tell "not found" from a database failure by
            ' ErrDes alone.
            If RS.RowCount = 1 Then
                If RS.FillObject(Me) Then
                    Return True
                Else
                    ' On a fill failure the result set's error text is copied so the caller can
                    ' read it from this entity.
                    ErrDes = RS.ErrDes
                    Return False
                End If
            Else
                ' Reached when the key matched no row or more than one.
                Return False
            End If
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Rebuilds FieldsObj from scratch on each call, pairing every column's current value with its
    ''' snapshot value.
    ''' </summary>
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            ' Nothing strings are sent as "", so an unset column and an empty one are saved alike;
            ' IIf evaluates both branches, which is harmless here because neither has side
            ' effects.
            .AddField("Date_TransRep", IIf(IsNothing(mRecord.Date_TransRep), "", mRecord.Date_TransRep), "", mOldRecord.Date_TransRep, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("TransRepTypeID", IIf(IsNothing(mRecord.TransRepTypeID), "", mRecord.TransRepTypeID), "", mOldRecord.TransRepTypeID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("TransRepTypeCateID", IIf(IsNothing(mRecord.TransRepTypeCateID), "", mRecord.TransRepTypeCateID), "", mOldRecord.TransRepTypeCateID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("OrgID_TransRep", IIf(IsNothing(mRecord.OrgID_TransRep), "", mRecord.OrgID_TransRep), "", mOldRecord.OrgID_TransRep, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("OrgName_TransRep", IIf(IsNothing(mRecord.OrgName_TransRep), "", mRecord.OrgName_TransRep), "", mOldRecord.OrgName_TransRep, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            ' The count column is passed without a Nothing check because Integer cannot be
            ' Nothing; its default argument is Integer.MinValue rather than "".
            .AddField("TransRepQuan", mRecord.TransRepQuan, Integer.MinValue, mOldRecord.TransRepQuan, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            ' The collection receives the same key array and table name set in the constructor.
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub
    ''' <summary>
    ''' Service entries run SyncDataBeforeSave and then Validate before the inherited save; other
    ''' callers go straight to MyBase.Save.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            ' Validate always returns True here, so this early exit is never taken as the class
            ' stands.
            If Not Validate() Then Return False
        End If
        Return MyBase.Save()
    End Function
    ''' <summary>
    ''' Turns a non-positive count into a delete request: count 0 or -2 sets IsDeleted, count 1
    ''' leaves it as it was.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
        ' The flag is only ever set to True here, never cleared, so once a save marks the row
        ' deleted, raising the count later does not undo it within this method.
        If Me.TransRepQuan <= 0 Then Me.IsDeleted = True
    End Sub

    ''' <summary>
    ''' 日期_传染报告
    ''' </summary>
    Public Property Date_TransRep() As String
        Get
            Return mRecord.Date_TransRep
        End Get
        Set(ByVal Value As String)
            ' Writing into the working copy and then comparing with the snapshot means setting a
            ' value back to its original clears IsDirty again.
            mRecord.Date_TransRep = Value
            ' Equals on a structure compares all of its fields, so a change in any one column
            ' marks the entity dirty.
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    ''' 传染报告类型ID
    ''' </summary>
    Public Property TransRepTypeID() As String
        Get
            Return mRecord.TransRepTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.TransRepTypeID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    ''' 传染报告分类ID
    ''' </summary>
    Public Property TransRepTypeCateID() As String
        Get
            Return mRecord.TransRepTypeCateID
        End Get
        Set(ByVal Value As String)
            mRecord.TransRepTypeCateID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    ''' 机构ID_报告
    ''' </summary>
    Public Property OrgID_TransRep() As String
        Get
            Return mRecord.OrgID_TransRep
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_TransRep = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    ''' 机构名称_报告
    ''' </summary>
    Public Property OrgName_TransRep() As String
        Get
            Return mRecord.OrgName_TransRep
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_TransRep = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    ''' 报告数量
    ''' </summary>
    Public Property TransRepQuan() As Integer
        Get
            Return mRecord.TransRepQuan
        End Get
        Set(ByVal Value As Integer)
            ' Same dirty rule as the string properties; with a service-entry save, a value of 0 or
            ' below also triggers deletion.
            mRecord.TransRepQuan = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

End Class
''' <summary>
''' Entity for table Pai_Transreport_List, one row per date, type ID, serial number and organization
''' ID, holding patient and input details as strings.
''' </summary>
<DataContract(Namespace:="http://his.example/DB.HIS.CLN.ENT", Name:="EnPaiTransreportList")> _
Public Class EnPaiTransreportList : Inherits DBOperBase
    ''' <summary>
    ''' Value-type row like the category structure, with SerialNo in the key instead of a category
    ''' ID and every column a String.
    ''' </summary>
    <DataContract(Namespace:="http://his.example/DB.HIS.CLN.ENT", Name:="typPaiTransreportList")> _
    Public Structure typPaiTransreportList
        ''' <summary>
        '''   报告数据
        ''' </summary>
        <DataMember()> Public Date_TransRep As String
        ''' <summary>
        '''   传染病类型ID
        ''' </summary>
        <DataMember()> Public TransRepTypeID As String
        ''' <summary>
        ''' 序号
        ''' </summary>
        <DataMember()> Public SerialNo As String
        ''' <summary>
        '''   机构ID_报告
        ''' </summary>
        <DataMember()> Public OrgID_TransRep As String
        ''' <summary>
        '''   机构名称_报告
        ''' </summary>
        <DataMember()> Public OrgName_TransRep As String
        ''' <summary>
        '''   员工ID_录入
        ''' </summary>
        <DataMember()> Public EmpID_Input As String
        ''' <summary>
        '''   患者付款类型ID
        ''' </summary>
        <DataMember()> Public PatiPayTypeID As String
        ''' <summary>
        '''   住院号
        ''' </summary>
        <DataMember()> Public InPatiID As String
        ''' <summary>
        '''   床号
        ''' </summary>
        <DataMember()> Public BedName As String
        ''' <summary>
        '''   患者姓名
        ''' </summary>
        <DataMember()> Public PatiName As String
        ''' <summary>
        '''   性别名称
        ''' </summary>
        <DataMember()> Public SexName As String
        ''' <summary>
        '''   年龄
        ''' </summary>
        <DataMember()> Public Age As String
        ''' <summary>
        '''   备注
        ''' </summary>
        <DataMember()> Public Note As String
    End Structure
    ''' <summary>
    ''' Working copy read and written by the properties below.
    ''' </summary>
    <DataMember()> Private mRecord As New typPaiTransreportList
    ''' <summary>
    ''' Snapshot used as the old value in InitSave and as the baseline for IsDirty.
    ''' </summary>
    <DataMember()> Private mOldRecord As New typPaiTransreportList
    ''' <summary>
    ''' Sets the key layout that QueryData and InitSave depend on; it must stay in step with the
    ''' structure's key fields.
    ''' </summary>
    Public Sub New()
        TableName = "Pai_Transreport_List"
        ReDim PKAry(3)
        PKAry(0) = "Date_TransRep"
        PKAry(1) = "TransRepTypeID"
        ' SerialNo takes the third key slot, so QueryData fills it from the SerialNo property.
        PKAry(2) = "SerialNo"
        PKAry(3) = "OrgID_TransRep"
        ReDim SelFieldAry(3)
        SelFieldAry(0) = "Date_TransRep"
        SelFieldAry(1) = "TransRepTypeID"
        SelFieldAry(2) = "SerialNo"
        SelFieldAry(3) = "OrgID_TransRep"
    End Sub
    ''' <summary>
    ''' Copies the current structure into the snapshot by value.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    ''' <summary>
    ''' Restores the snapshot and clears IsDirty.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    ''' <summary>
    ''' Resets both copies to default structures and the inherited status.
    ''' </summary>
    Public Overrides Sub Clear()
        mRecord = New typPaiTransreportList
        mOldRecord = New typPaiTransreportList
        ResetStatus()
    End Sub
    ''' <summary>
    ''' Always passes, so a service save never stops at the validation step.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Same single-row lookup as the category entity, matched on the four key columns of this
    ''' table.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        If IsSvcEntry Then SyncDataBeforeQuery()
        Dim RS As New DataResultSet
        Dim strSql As String
        ' Quote doubling guards each literal, and the column names come from PKAry in constructor
        ' order.
        strSql = "Select * From " & TableName & _
                 " Where " & PKAry(0) & "='" & Replace(Date_TransRep, "'", "''") & "'" & " and " & _
                             PKAry(1) & "='" & Replace(TransRepTypeID, "'", "''") & "'" & " and " & _
                             PKAry(2) & "='" & Replace(SerialNo, "'", "''") & "'" & " and " & _
                             PKAry(3) & "='" & Replace(OrgID_TransRep, "'", "''") & "'"
        If DataObj.GetRs(strSql, RS) Then
            ' A missing row and a duplicated key both return False with no error text.
            If RS.RowCount = 1 Then
                If RS.FillObject(Me) Then
                    Return True
                Else
                    ErrDes = RS.ErrDes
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
    ''' Builds thirteen fields, one per structure member, each with "" as the default and the
    ''' snapshot value as the old value.
    ''' </summary>
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            .AddField("Date_TransRep", IIf(IsNothing(mRecord.Date_TransRep), "", mRecord.Date_TransRep), "", mOldRecord.Date_TransRep, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("TransRepTypeID", IIf(IsNothing(mRecord.TransRepTypeID), "", mRecord.TransRepTypeID), "", mOldRecord.TransRepTypeID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            ' SerialNo is saved as a string; any ordering or numbering of serials is not produced
            ' by this class.
            .AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("OrgID_TransRep", IIf(IsNothing(mRecord.OrgID_TransRep), "", mRecord.OrgID_TransRep), "", mOldRecord.OrgID_TransRep, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("OrgName_TransRep", IIf(IsNothing(mRecord.OrgName_TransRep), "", mRecord.OrgName_TransRep), "", mOldRecord.OrgName_TransRep, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            ' For service entries this value has already been filled by SyncDataBeforeSave when it
            ' was blank.
            .AddField("EmpID_Input", IIf(IsNothing(mRecord.EmpID_Input), "", mRecord.EmpID_Input), "", mOldRecord.EmpID_Input, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("PatiPayTypeID", IIf(IsNothing(mRecord.PatiPayTypeID), "", mRecord.PatiPayTypeID), "", mOldRecord.PatiPayTypeID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("InPatiID", IIf(IsNothing(mRecord.InPatiID), "", mRecord.InPatiID), "", mOldRecord.InPatiID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("BedName", IIf(IsNothing(mRecord.BedName), "", mRecord.BedName), "", mOldRecord.BedName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("PatiName", IIf(IsNothing(mRecord.PatiName), "", mRecord.PatiName), "", mOldRecord.PatiName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("SexName", IIf(IsNothing(mRecord.SexName), "", mRecord.SexName), "", mOldRecord.SexName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("Age", IIf(IsNothing(mRecord.Age), "", mRecord.Age), "", mOldRecord.Age, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub
    ''' <summary>
    ''' Only service entries get the EmpID_Input fill-in; a direct caller saves the field as it is,
    ''' blank or not.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then Return False
        End If
        Return MyBase.Save()
    End Function
    ''' <summary>
    ''' Fills in the input employee when none was given, using the operator ID that gApp holds for
    ''' this entity's ClientID.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
        ' Concatenating with "" turns Nothing into "", so both Nothing and an empty string count
        ' as blank; going through the property also updates IsDirty.
        If String.Concat(Me.EmpID_Input, "").Length = 0 Then Me.EmpID_Input = gApp.GetClientAppData(Me.ClientID).gOperID
    End Sub

    ''' <summary>
    '''   报告数据
    ''' </summary>
    Public Property Date_TransRep() As String
        Get
            Return mRecord.Date_TransRep
        End Get
        Set(ByVal Value As String)
            mRecord.Date_TransRep = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    '''   传染病类型ID
    ''' </summary>
    Public Property TransRepTypeID() As String
        Get
            Return mRecord.TransRepTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.TransRepTypeID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    ''' 序号
    ''' </summary>
    Public Property SerialNo() As String
        Get
            Return mRecord.SerialNo
        End Get
        Set(ByVal Value As String)
            ' A key field, so after changing it the caller must query or save under the new key,
            ' since QueryData reads the current value.
            mRecord.SerialNo = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    '''   机构ID_报告
    ''' </summary>
    Public Property OrgID_TransRep() As String
        Get
            Return mRecord.OrgID_TransRep
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_TransRep = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    '''   机构名称_报告
    ''' </summary>
    Public Property OrgName_TransRep() As String
        Get
            Return mRecord.OrgName_TransRep
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_TransRep = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    '''   员工ID_录入
    ''' </summary>
    Public Property EmpID_Input() As String
        Get
            Return mRecord.EmpID_Input
        End Get
        Set(ByVal Value As String)
            ' Left blank, this is overwritten on a service save, so an explicit value is kept only
            ' when it has at least one character.
            mRecord.EmpID_Input = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    '''   患者付款类型ID
    ''' </summary>
    Public Property PatiPayTypeID() As String
        Get
            Return mRecord.PatiPayTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.PatiPayTypeID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    '''   住院号
    ''' </summary>
    Public Property InPatiID() As String
        Get
            Return mRecord.InPatiID
        End Get
        Set(ByVal Value As String)
            mRecord.InPatiID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    '''   床号
    ''' </summary>
    Public Property BedName() As String
        Get
            Return mRecord.BedName
        End Get
        Set(ByVal Value As String)
            mRecord.BedName = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    '''   患者姓名
    ''' </summary>
    Public Property PatiName() As String
        Get
            Return mRecord.PatiName
        End Get
        Set(ByVal Value As String)
            mRecord.PatiName = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    '''   性别名称
    ''' </summary>
    Public Property SexName() As String
        Get
            Return mRecord.SexName
        End Get
        Set(ByVal Value As String)
            mRecord.SexName = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    '''   年龄
    ''' </summary>
    Public Property Age() As String
        Get
            Return mRecord.Age
        End Get
        Set(ByVal Value As String)
            mRecord.Age = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    ''' <summary>
    '''   备注
    ''' </summary>
    Public Property Note() As String
        Get
            Return mRecord.Note
        End Get
        Set(ByVal Value As String)
            ' The last column in the structure and in InitSave; a new column needs a structure
            ' field, a property and an AddField line.
            mRecord.Note = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

End Class
