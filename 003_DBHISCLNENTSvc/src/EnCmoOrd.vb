' Maps one row of the Cmo_Ord table, keyed by OrdID, onto a serializable entity built on
' DBOperBase. The current values live in the mRecord structure and a snapshot in mOldRecord, and
' every property setter recomputes IsDirty by comparing the two whole structures. For service
' entry calls, QueryData first runs SyncDataBeforeQuery and then loads exactly one row through
' FillObject. Save runs SyncDataBeforeSave, then Validate, then the base save, and InitSave
' supplies a field list that pairs current with old values along with the table's key. Helper
' methods build new order IDs from the operator ID and the local clock, and compute the next
' prescription group name for a serial number.
Imports DB.Base.Data.Svc
Imports DB.Base.Pub
Imports DB.Base.AppGlobal.Svc
Imports VB = Microsoft.VisualBasic
Imports DB.HIS.AppGlobal.Svc
Imports System.Runtime.Serialization
''' <summary>
''' The data contract makes the class serializable, and the two private record fields below are
''' marked as members, so both the current values and the snapshot travel with the object.
''' </summary>
<DataContract(Namespace:="http://contracts.example/DB.HIS.CLN.ENT", Name:="EnCmoOrd")> _
Public Class EnCmoOrd
    Inherits DBOperBase
    ''' <summary>
    ''' Holds the live column values; every property reads and writes this structure directly, and
    ''' InitSave takes each column's current value from it.
    ''' </summary>
    <DataMember()> _
    Private mRecord As typCmoOrd
    ''' <summary>
    ''' Snapshot used as the baseline: property setters compare mRecord against it to set IsDirty,
    ''' Restore copies it back, and InitSave passes its fields as each column's old value.
    ''' </summary>
    <DataMember()> _
    Private mOldRecord As typCmoOrd

    ''' <summary>
    ''' Binds the entity to the Cmo_Ord table with OrdID as its single key; QueryData uses PKAry(0)
    ''' to build its Where clause, so the key must stay first in the array.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.TableName = "Cmo_Ord"
        Me.PKAry = New String() {"OrdID"}
        Me.SelFieldAry = New String() {"OrdID"}
    End Sub
    ''' <summary>
    ''' Because typCmoOrd is a structure, assignment copies every field, so later property changes
    ''' to mRecord leave the snapshot unchanged and IsDirty can detect them.
    ''' </summary>
    Public Overrides Sub Backup()
        Me.mOldRecord = Me.mRecord
    End Sub
    ''' <summary>
    ''' Copies the snapshot back over the live record and clears IsDirty, which discards every
    ''' property change made since the last Backup or Clear.
    ''' </summary>
    Public Overrides Sub Restore()
        Me.mRecord = Me.mOldRecord
        Me.IsDirty = False
    End Sub
    ''' <summary>
    ''' Blocks changes to an order that already exists once its stored RekStatus is nonzero. It
    ''' reads the database value rather than the in-memory RekStatus property. A new record skips
    ''' the query and passes.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        If Not Me.IsNew Then
            ' Single quotes in OrdID are doubled so the key can sit inside the quoted SQL literal.
            Dim sql As String = "Select RekStatus From Cmo_Ord Where OrdID = '" & VB.Replace(Me.OrdID, "'", "''") & "'"
            ' Joining with "" turns a Nothing result into an empty string, for which Val returns
            ' 0, so a missing row or empty status counts as zero. Val also reads only the leading
            ' number of a text value.
            Dim status As Integer = VB.Val(Me.DataObj.GetScalar(sql) & "")
            ' Any nonzero status fails. For example, a stored 1 or 2 sets the message saying the
            ' order is already charged and may not be modified or deleted, and the method returns
            ' False.
            If status <> 0 Then
                Me.ErrDes = "医嘱已经收费，不允许修改或删除！"
                Return False
            End If
        End If

        Return True
    End Function
    ''' <summary>
    ''' Resets both structures to defaults, so strings become Nothing and integers 0, which makes
    ''' the live record equal to the snapshot again before ResetStatus runs.
    ''' </summary>
    Public Overrides Sub Clear()
        Me.mRecord = (New typCmoOrd)
        Me.mOldRecord = (New typCmoOrd)
        Me.ResetStatus()
    End Sub

    ''' <summary>
    ''' Loads the row whose OrdID equals the current OrdID property, so OrdID must be set first. It
    ''' returns True only when exactly one row comes back and FillObject succeeds. A failed query or
    ''' a row count other than one returns False without setting ErrDes here; only a FillObject
    ''' failure copies the result set's message into ErrDes.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        ' The pre-query sync runs only for service entry calls, and it runs before the key is read
        ' into the SQL below.
        If Me.IsSvcEntry Then
            Me.SyncDataBeforeQuery()
        End If
        Dim selSQL As String
        Dim dtSet As New DataResultSet
        ' PKAry(0) is OrdID, set in the constructor. Select * returns every column of the table
        ' for FillObject to map onto this instance.
        selSQL = "Select * From " & Me.TableName & " Where " & Me.PKAry(0) & "='" & VB.Replace(Me.OrdID, "'", "''") & "'"
        If Me.DataObj.GetRs(selSQL, dtSet) Then
            ' Both zero rows and more than one row return False, leaving ErrDes as it was.
            If dtSet.RowCount = 1 Then
                If dtSet.FillObject(Me) Then
                    Return True
                Else
                    Me.ErrDes = dtSet.ErrDes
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
    ''' For service entry calls the order is fixed. SyncDataBeforeSave first gives a new record its
    ''' OrdID and OrdDate and fills the input department, and only then does Validate run. If
    ''' validation fails, the base save is never reached. Calls that are not service entries go
    ''' straight to the base save with neither step.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If Me.IsSvcEntry Then
            Me.SyncDataBeforeSave()
            ' For an existing record this checks the stored charge status; a new record always
            ' passes, since Validate queries only when IsNew is false.
            If Not Me.Validate() Then Return False
        End If
        Return MyBase.Save()
    End Function
    ''' <summary>
    ''' Rebuilds FieldsObj from scratch on each call, adding every column of the record in structure
    ''' order. Each AddField gets the column name, the current value, a third argument, the
    ''' snapshot's value, no default conversion and SelectStyle.Use. The third argument is "" for
    ''' text and date columns and Integer.MinValue for integer columns.
    ''' </summary>
    Protected Overrides Sub InitSave()
        Me.FieldsObj = New TBFieldCollection
        With Me.FieldsObj
            ' IIf replaces a Nothing string with "", so an unset text column is sent as an empty
            ' string, while the old value is passed as stored without this substitution.
            .AddField("OrdID", IIf(IsNothing(Me.mRecord.OrdID), "", Me.mRecord.OrdID), "", Me.mOldRecord.OrdID, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("SerialNo", IIf(IsNothing(Me.mRecord.SerialNo), "", Me.mRecord.SerialNo), "", Me.mOldRecord.SerialNo, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("PatiID", IIf(IsNothing(Me.mRecord.PatiID), "", Me.mRecord.PatiID), "", Me.mOldRecord.PatiID, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("RecipeTypeID", IIf(IsNothing(Me.mRecord.RecipeTypeID), "", Me.mRecord.RecipeTypeID), "", Me.mOldRecord.RecipeTypeID, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("RecipeTypeName", IIf(IsNothing(Me.mRecord.RecipeTypeName), "", Me.mRecord.RecipeTypeName), "", Me.mOldRecord.RecipeTypeName, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            ' OrdDate is passed without the Nothing check, so an unset date reaches the field
            ' collection as Nothing; Date_Canc below is handled the same way.
            .AddField("OrdDate", Me.mRecord.OrdDate, "", Me.mOldRecord.OrdDate, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("OrdName", IIf(IsNothing(Me.mRecord.OrdName), "", Me.mRecord.OrdName), "", Me.mOldRecord.OrdName, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            ' Integer columns need no Nothing check because a structure's Integer field defaults
            ' to 0.
            .AddField("TimesQuantity", Me.mRecord.TimesQuantity, Integer.MinValue, Me.mOldRecord.TimesQuantity, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("OrdTypeID", IIf(IsNothing(Me.mRecord.OrdTypeID), "", Me.mRecord.OrdTypeID), "", Me.mOldRecord.OrdTypeID, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("OrdTypeName", IIf(IsNothing(Me.mRecord.OrdTypeName), "", Me.mRecord.OrdTypeName), "", Me.mOldRecord.OrdTypeName, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("OrgID_Diag", IIf(IsNothing(Me.mRecord.OrgID_Diag), "", Me.mRecord.OrgID_Diag), "", Me.mOldRecord.OrgID_Diag, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("OrgName_Diag", IIf(IsNothing(Me.mRecord.OrgName_Diag), "", Me.mRecord.OrgName_Diag), "", Me.mOldRecord.OrgName_Diag, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("OrgFullPathID_Diag", IIf(IsNothing(Me.mRecord.OrgFullPathID_Diag), "", Me.mRecord.OrgFullPathID_Diag), "", Me.mOldRecord.OrgFullPathID_Diag, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("EmpID_Input", IIf(IsNothing(Me.mRecord.EmpID_Input), "", Me.mRecord.EmpID_Input), "", Me.mOldRecord.EmpID_Input, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("EmpName_Input", IIf(IsNothing(Me.mRecord.EmpName_Input), "", Me.mRecord.EmpName_Input), "", Me.mOldRecord.EmpName_Input, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("EmpID_Doct", IIf(IsNothing(Me.mRecord.EmpID_Doct), "", Me.mRecord.EmpID_Doct), "", Me.mOldRecord.EmpID_Doct, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("EmpName_Doct", IIf(IsNothing(Me.mRecord.EmpName_Doct), "", Me.mRecord.EmpName_Doct), "", Me.mOldRecord.EmpName_Doct, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("EmpID_Canc", IIf(IsNothing(Me.mRecord.EmpID_Canc), "", Me.mRecord.EmpID_Canc), "", Me.mOldRecord.EmpID_Canc, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("Date_Canc", Me.mRecord.Date_Canc, "", Me.mOldRecord.Date_Canc, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("TypeID_Canc", IIf(IsNothing(Me.mRecord.TypeID_Canc), "", Me.mRecord.TypeID_Canc), "", Me.mOldRecord.TypeID_Canc, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            ' RekStatus is saved from the in-memory record, while Validate reads the stored column
            ' before the save.
            .AddField("RekStatus", Me.mRecord.RekStatus, Integer.MinValue, Me.mOldRecord.RekStatus, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("ExecFlag", Me.mRecord.ExecFlag, Integer.MinValue, Me.mOldRecord.ExecFlag, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("PrintTimes", Me.mRecord.PrintTimes, Integer.MinValue, Me.mOldRecord.PrintTimes, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("IsApplyFlag", Me.mRecord.IsApplyFlag, Integer.MinValue, Me.mOldRecord.IsApplyFlag, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("ApplyID", IIf(IsNothing(Me.mRecord.ApplyID), "", Me.mRecord.ApplyID), "", Me.mOldRecord.ApplyID, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("OrdNote", IIf(IsNothing(Me.mRecord.OrdNote), "", Me.mRecord.OrdNote), "", Me.mOldRecord.OrdNote, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("EmpID_Precp", IIf(IsNothing(Me.mRecord.EmpID_Precp), "", Me.mRecord.EmpID_Precp), "", Me.mOldRecord.EmpID_Precp, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("OrgID_Exec", IIf(IsNothing(Me.mRecord.OrgID_Exec), "", Me.mRecord.OrgID_Exec), "", Me.mOldRecord.OrgID_Exec, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("OrgName_Exec", IIf(IsNothing(Me.mRecord.OrgName_Exec), "", Me.mRecord.OrgName_Exec), "", Me.mOldRecord.OrgName_Exec, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("PayTypeCateID", IIf(IsNothing(Me.mRecord.PayTypeCateID), "", Me.mRecord.PayTypeCateID), "", Me.mOldRecord.PayTypeCateID, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("OrdID_Canc", IIf(IsNothing(Me.mRecord.OrdID_Canc), "", Me.mRecord.OrdID_Canc), "", Me.mOldRecord.OrdID_Canc, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("Deputy", IIf(IsNothing(Me.mRecord.Deputy), "", Me.mRecord.Deputy), "", Me.mOldRecord.Deputy, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("SexName_Dep", IIf(IsNothing(Me.mRecord.SexName_Dep), "", Me.mRecord.SexName_Dep), "", Me.mOldRecord.SexName_Dep, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("Age_Dep", IIf(IsNothing(Me.mRecord.Age_Dep), "", Me.mRecord.Age_Dep), "", Me.mOldRecord.Age_Dep, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("IDCard_Dep", IIf(IsNothing(Me.mRecord.IDCard_Dep), "", Me.mRecord.IDCard_Dep), "", Me.mOldRecord.IDCard_Dep, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("OrgID_Input", IIf(IsNothing(Me.mRecord.OrgID_Input), "", Me.mRecord.OrgID_Input), "", Me.mOldRecord.OrgID_Input, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("OrgName_Input", IIf(IsNothing(Me.mRecord.OrgName_Input), "", Me.mRecord.OrgName_Input), "", Me.mOldRecord.OrgName_Input, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("OrgFullPathID_Input", IIf(IsNothing(Me.mRecord.OrgFullPathID_Input), "", Me.mRecord.OrgFullPathID_Input), "", Me.mOldRecord.OrgFullPathID_Input, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            .AddField("SpecialNote", IIf(IsNothing(Me.mRecord.SpecialNote), "", Me.mRecord.SpecialNote), "", Me.mOldRecord.SpecialNote, FieldDefaultConversion.全不处理, SelectStyle.Use, Nothing)
            ' Copying the key list and table name lets the field collection identify the Cmo_Ord
            ' row by OrdID on its own.
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With
    End Sub
    ''' <summary>
    ''' Only a new record gets a fresh OrdID and an OrdDate from the database server's clock;
    ''' existing records keep both. Each assignment goes through a property setter, so IsDirty is
    ''' recomputed. The input department is filled for new and existing records alike whenever it is
    ''' empty.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
        If Me.IsNew Then
            ' The ID combines the operator ID, the local clock and a random suffix (see
            ' GetOperDateTimeString). If that method's Try fails, it returns "" and the record
            ' gets an empty key.
            Me.OrdID = Me.GetNewOrderID
            Me.OrdDate = Me.DataObj.GetServerTime("")
        End If
        ' Joining with "" treats Nothing the same as an empty string, so both trigger the lookup.
        If (Me.OrgID_Input & "").Length = 0 Then
            ' The department name comes from gHisApp for the ID just taken from the client's
            ' configuration; OrgFullPathID_Input is not set here.
            Me.OrgID_Input = gApp.GetClientAppData(Me.ClientID).LocalConfigs.Item("Org_Loc").CfgValue '科室
            Me.OrgName_Input = gHisApp.GetOrgName(Me.OrgID_Input)
        End If
    End Sub
    ''' <summary>
    ''' Plain value structure holding one Cmo_Ord row. Its fields follow the same order as the
    ''' AddField calls in InitSave. Equals on it compares every field, and the property setters rely
    ''' on that for IsDirty.
    ''' </summary>
    <DataContract(Namespace:="http://contracts.example/DB.HIS.CLN.ENT", Name:="typCmoOrd")> _
     Public Structure typCmoOrd
        <DataMember()> Public OrdID As String
        <DataMember()> Public SerialNo As String
        <DataMember()> Public PatiID As String
        <DataMember()> Public RecipeTypeID As String
        <DataMember()> Public RecipeTypeName As String
        <DataMember()> Public OrdDate As String
        <DataMember()> Public OrdName As String
        <DataMember()> Public TimesQuantity As Integer
        <DataMember()> Public OrdTypeID As String
        <DataMember()> Public OrdTypeName As String
        <DataMember()> Public OrgID_Diag As String
        <DataMember()> Public OrgName_Diag As String
        <DataMember()> Public OrgFullPathID_Diag As String
        <DataMember()> Public EmpID_Input As String '操作员
        <DataMember()> Public EmpName_Input As String
        <DataMember()> Public EmpID_Doct As String
        <DataMember()> Public EmpName_Doct As String
        <DataMember()> Public EmpID_Canc As String
        <DataMember()> Public Date_Canc As String
        <DataMember()> Public TypeID_Canc As String
        ''' <summary>
        ''' Charge status that Validate reads from the database; any nonzero stored value blocks
        ''' saving an existing order.
        ''' </summary>
        <DataMember()> Public RekStatus As Integer
        <DataMember()> Public ExecFlag As Integer
        <DataMember()> Public PrintTimes As Integer
        <DataMember()> Public IsApplyFlag As Integer
        <DataMember()> Public ApplyID As String
        <DataMember()> Public OrdNote As String
        <DataMember()> Public EmpID_Precp As String
        <DataMember()> Public OrgID_Exec As String
        <DataMember()> Public OrgName_Exec As String
        <DataMember()> Public PayTypeCateID As String           '收费类别终结编码
        <DataMember()> Public OrdID_Canc As String           '停止医嘱时的关联医嘱
        <DataMember()> Public Deputy As String
        <DataMember()> Public SexName_Dep As String
        <DataMember()> Public Age_Dep As String
        <DataMember()> Public IDCard_Dep As String
        <DataMember()> Public OrgID_Input As String      '操作科室
        <DataMember()> Public OrgName_Input As String      '操作科室名称
        <DataMember()> Public OrgFullPathID_Input As String      '操作科室全路径
        <DataMember()> Public SpecialNote As String
    End Structure

#Region "Property"
    ''' <summary>
    ''' Every property below follows one pattern: the setter writes into mRecord and then sets
    ''' IsDirty by comparing the whole record with the snapshot. Setting a field back to its
    ''' snapshot value clears IsDirty again. For example, changing OrdName from A to B makes it
    ''' True, and changing it back to A makes it False.
    ''' </summary>
    Public Property OrdID() As String
        Get
            Return Me.mRecord.OrdID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrdID = Value
            ' Equals on the structure compares field by field, so IsDirty reflects whether any
            ' field differs, not only this one.
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property SerialNo() As String
        Get
            Return Me.mRecord.SerialNo
        End Get
        Set(ByVal Value As String)
            Me.mRecord.SerialNo = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property PatiID() As String
        Get
            Return Me.mRecord.PatiID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.PatiID = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property RecipeTypeID() As String
        Get
            Return Me.mRecord.RecipeTypeID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.RecipeTypeID = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property RecipeTypeName() As String
        Get
            Return Me.mRecord.RecipeTypeName
        End Get
        Set(ByVal Value As String)
            Me.mRecord.RecipeTypeName = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    ''' <summary>
    ''' For new records saved through the service entry, SyncDataBeforeSave overwrites this with the
    ''' server time.
    ''' </summary>
    Public Property OrdDate() As String
        Get
            Return Me.mRecord.OrdDate
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrdDate = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property OrdName() As String
        Get
            Return Me.mRecord.OrdName
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrdName = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property TimesQuantity() As Integer
        Get
            Return Me.mRecord.TimesQuantity
        End Get
        Set(ByVal Value As Integer)
            Me.mRecord.TimesQuantity = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property OrdTypeID() As String
        Get
            Return Me.mRecord.OrdTypeID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrdTypeID = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property OrdTypeName() As String
        Get
            Return Me.mRecord.OrdTypeName
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrdTypeName = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property OrgID_Diag() As String
        Get
            Return Me.mRecord.OrgID_Diag
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrgID_Diag = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property OrgName_Diag() As String
        Get
            Return Me.mRecord.OrgName_Diag
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrgName_Diag = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property OrgFullPathID_Diag() As String
        Get
            Return Me.mRecord.OrgFullPathID_Diag
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrgFullPathID_Diag = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property EmpID_Input() As String
        Get
            Return Me.mRecord.EmpID_Input
        End Get
        Set(ByVal Value As String)
            Me.mRecord.EmpID_Input = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property EmpName_Input() As String
        Get
            Return Me.mRecord.EmpName_Input
        End Get
        Set(ByVal Value As String)
            Me.mRecord.EmpName_Input = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property EmpID_Doct() As String
        Get
            Return Me.mRecord.EmpID_Doct
        End Get
        Set(ByVal Value As String)
            Me.mRecord.EmpID_Doct = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property EmpName_Doct() As String
        Get
            Return Me.mRecord.EmpName_Doct
        End Get
        Set(ByVal Value As String)
            Me.mRecord.EmpName_Doct = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property EmpID_Canc() As String
        Get
            Return Me.mRecord.EmpID_Canc
        End Get
        Set(ByVal Value As String)
            Me.mRecord.EmpID_Canc = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property Date_Canc() As String
        Get
            Return Me.mRecord.Date_Canc
        End Get
        Set(ByVal Value As String)
            Me.mRecord.Date_Canc = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property TypeID_Canc() As String
        Get
            Return Me.mRecord.TypeID_Canc
        End Get
        Set(ByVal Value As String)
            Me.mRecord.TypeID_Canc = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    ''' <summary>
    ''' Validate does not read this property; it queries the stored status instead.
    ''' </summary>
    Public Property RekStatus() As Integer
        Get
            Return Me.mRecord.RekStatus
        End Get
        Set(ByVal Value As Integer)
            Me.mRecord.RekStatus = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property ExecFlag() As Integer
        Get
            Return Me.mRecord.ExecFlag
        End Get
        Set(ByVal Value As Integer)
            Me.mRecord.ExecFlag = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property PrintTimes() As Integer
        Get
            Return Me.mRecord.PrintTimes
        End Get
        Set(ByVal Value As Integer)
            Me.mRecord.PrintTimes = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property IsApplyFlag() As Integer
        Get
            Return Me.mRecord.IsApplyFlag
        End Get
        Set(ByVal Value As Integer)
            Me.mRecord.IsApplyFlag = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property ApplyID() As String
        Get
            Return Me.mRecord.ApplyID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.ApplyID = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property EmpID_Precp() As String
        Get
            Return Me.mRecord.EmpID_Precp
        End Get
        Set(ByVal Value As String)
            Me.mRecord.EmpID_Precp = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property OrgID_Exec() As String
        Get
            Return Me.mRecord.OrgID_Exec
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrgID_Exec = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property OrgName_Exec() As String
        Get
            Return Me.mRecord.OrgName_Exec
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrgName_Exec = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property OrdNote() As String
        Get
            Return Me.mRecord.OrdNote
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrdNote = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property PayTypeCateID() As String
        Get
            Return Me.mRecord.PayTypeCateID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.PayTypeCateID = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property OrdID_Canc() As String
        Get
            Return Me.mRecord.OrdID_Canc
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrdID_Canc = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property Deputy() As String
        Get
            Return Me.mRecord.Deputy
        End Get
        Set(ByVal Value As String)
            Me.mRecord.Deputy = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property SexName_Dep() As String
        Get
            Return Me.mRecord.SexName_Dep
        End Get
        Set(ByVal Value As String)
            Me.mRecord.SexName_Dep = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property Age_Dep() As String
        Get
            Return Me.mRecord.Age_Dep
        End Get
        Set(ByVal Value As String)
            Me.mRecord.Age_Dep = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property IDCard_Dep() As String
        Get
            Return Me.mRecord.IDCard_Dep
        End Get
        Set(ByVal Value As String)
            Me.mRecord.IDCard_Dep = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    ''' <summary>
    ''' When this is left empty, SyncDataBeforeSave fills it from the client's Org_Loc
    ''' configuration, along with OrgName_Input.
    ''' </summary>
    Public Property OrgID_Input() As String
        Get
            Return Me.mRecord.OrgID_Input
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrgID_Input = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property OrgName_Input() As String
        Get
            Return Me.mRecord.OrgName_Input
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrgName_Input = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property OrgFullPathID_Input() As String
        Get
            Return Me.mRecord.OrgFullPathID_Input
        End Get
        Set(ByVal Value As String)
            Me.mRecord.OrgFullPathID_Input = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
    Public Property SpecialNote() As String
        Get
            Return Me.mRecord.SpecialNote
        End Get
        Set(ByVal Value As String)
            Me.mRecord.SpecialNote = Value
            Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
        End Set
    End Property
#End Region
#Region "Pub Method"
    ''' <summary>
    ''' New order IDs are the operator, time and random string produced by GetOperDateTimeString.
    ''' </summary>
    Public Function GetNewOrderID() As String
        Return Me.GetOperDateTimeString()
    End Function
    ''' <summary>
    ''' Builds the operator ID from the client's application data, followed by a 12-digit
    ''' yyMMddHHmmss stamp of the local clock and a four-digit random number. Only the stamp and the
    ''' random part are inside Try, so a failure there returns "", while the operator lookup at the
    ''' end runs outside it.
    ''' </summary>
    Public Function GetOperDateTimeString() As String
        Dim datePart As String
        Dim rndCode As String
        Dim iRndCode As Integer
        Try
            ' The two-digit year through the seconds gives 12 digits. It uses this process's local
            ' time rather than the database time used for OrdDate.
            datePart = VB.Now.ToString("yyMMddHHmmss")
            ' Rnd() returns a value in [0, 1), so this gives 1 to 1000 inclusive, written as
            ' four digits with leading zeros.
            iRndCode = Int((1000 * Rnd()) + 1)
            ' Padding keeps the suffix four characters wide, e.g. 7 becomes 0007 and 1000 stays
            ' 1000, so the ID's total length depends only on the operator ID's length.
            rndCode = iRndCode.ToString("0000")
        Catch err As Exception
            Return ""
        End Try
        ' With operator ID X, the result is X followed by the 12 stamp digits and the 4 random
        ' digits, so it is 16 characters longer than X.
        Return gApp.GetClientAppData(Me.ClientID).gOperID & datePart & rndCode
    End Function
    ''' <summary>
    ''' Returns the next prescription group name for a serial number. It takes the largest existing
    ''' group name that starts with the 处方 prefix and passes the part after the two prefix
    ''' characters to PubLib.StrGetNextID, or returns 处方1 when no such name exists.
    ''' </summary>
    Public Function GetDrugOrderGrpName(ByVal serialNo As String) As String
        ' If the query throws, the Catch sets ErrDes and the result is empty.
        Dim grpName As String = ""
        Dim dtSet As New DataResultSet
        Dim sql As String
        Try
            ' Max compares names as text, and serialNo is used as a Like pattern, so any % or _ it
            ' contains act as wildcards. Single quotes are doubled to keep the value inside the
            ' literal.
            sql = "Select Max(ORDGRPNAME) From " & Me.TableName & " Where ORDGRPNAME like '处方%' And SERIALNO Like '" & VB.Replace(serialNo, "'", "''") & "'"
            ' Convert.ToString turns a DBNull result into an empty string, which the length check
            ' below maps to 处方1.
            grpName = Convert.ToString(DataObj.GetScalar(sql))

            If Not grpName Is Nothing Then
                If (grpName.Length > 0) Then
                    ' Substring(2) removes the two-character prefix. For example, a maximum of 处方3
                    ' passes 3 to StrGetNextID, and the prefix is then added back to the result.
                    grpName = "处方" & PubLib.StrGetNextID(grpName.Substring(2))
                Else
                    grpName = "处方1"
                End If
            Else
                grpName = "处方1"
            End If
        Catch err As Exception
            Me.ErrDes = err.Message
            grpName = ""
        End Try
        Return grpName
    End Function
#End Region

End Class
