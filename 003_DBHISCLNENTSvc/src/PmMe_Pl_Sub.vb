''' <summary>
''' Maps plan header rows of table Me_Pl_Hd and their line rows of table Me_Pl_Sub onto two
''' serializable entity classes built on DBOperBase. Each class keeps its column values in a private
''' structure, mRecord, and a second copy of the same structure, mOldRecord. Every property setter
''' writes into mRecord and then recomputes IsDirty by comparing the two copies. QueryData loads
''' exactly one row by primary key and lets the result set fill the object. Save optionally
''' validates and then defers to the base Save, while InitSave supplies the column list with current
''' and snapshot values side by side. Dirty tracking and Restore always measure against whatever
''' Backup last copied into mOldRecord.
''' </summary>
<Runtime.Serialization.DataContractAttribute(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnMePlHd")> _
 Public Class EnMePlHd
    Inherits Base.Data.Svc.DBOperBase
    ''' <summary>
    ''' Holds one header row column by column, so the whole record can be copied, compared or reset
    ''' as a single value. Date_PL is kept as a string, not a date type.
    ''' </summary>
    <Runtime.Serialization.DataContractAttribute(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typMePlHd")> _
    Public Structure typMePlHd
        <Runtime.Serialization.DataMember()> Public PLID As String
        <Runtime.Serialization.DataMember()> Public PLDes As String
        <Runtime.Serialization.DataMember()> Public OrgID_PL As String
        <Runtime.Serialization.DataMember()> Public EmpID_Reqr As String
        <Runtime.Serialization.DataMember()> Public EmpID_Check As String
        <Runtime.Serialization.DataMember()> Public Inver As String
        <Runtime.Serialization.DataMember()> Public Date_PL As String
        <Runtime.Serialization.DataMember()> Public PLTypeID As String
        <Runtime.Serialization.DataMember()> Public PLStatus As String
        <Runtime.Serialization.DataMember()> Public OrgID_InOut As String
        <Runtime.Serialization.DataMember()> Public OrgID_PL_FullCode As String
        <Runtime.Serialization.DataMember()> Public OrgID_InOut_FullCode As String
        <Runtime.Serialization.DataMember()> Public OrgScope As Boolean
        <Runtime.Serialization.DataMember()> Public Note As String
        <Runtime.Serialization.DataMember()> Public PlIsExec As Boolean
    End Structure

    ''' <summary>
    ''' Current values that the properties read and write. It is a DataMember, so it travels with
    ''' the object when serialized.
    ''' </summary>
    <Runtime.Serialization.DataMember()> Private mRecord As typMePlHd
    ''' <summary>
    ''' Snapshot that the properties compare against to set IsDirty, and the source Restore copies
    ''' back from. It is serialized too, so dirty state can still be computed after the object
    ''' crosses a service boundary.
    ''' </summary>
    <Runtime.Serialization.DataMember()> Private mOldRecord As typMePlHd

    ''' <summary>
    ''' Names the table and its key. PKAry and SelFieldAry both get one slot, because ReDim (0)
    ''' gives a single element, holding PLID.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        TableName = "Me_Pl_Hd"
        ReDim PKAry(0)
        PKAry(0) = "PLID"
        ReDim SelFieldAry(0)
        SelFieldAry(0) = "PLID"
    End Sub
    ''' <summary>
    ''' Copies the current structure into the snapshot. Because typMePlHd is a value type, later
    ''' setter calls change only mRecord and leave this copy untouched.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    ''' <summary>
    ''' Returns to the last snapshot and clears IsDirty directly, since mRecord now equals
    ''' mOldRecord.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    ''' <summary>
    ''' Replaces both copies with empty structures, so every string is Nothing and every Boolean is
    ''' False, then lets the base reset its status flags.
    ''' </summary>
    Public Overrides Sub Clear()
        mRecord = New typMePlHd
        mOldRecord = New typMePlHd
        ResetStatus()
    End Sub

    ''' <summary>
    ''' Checks the four required header values in a fixed order and reports only the first failure
    ''' through ErrDes.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        ' With VB string equality, Nothing compares equal to "", so an unset PLID fails here just
        ' as an empty one does. The same holds for OrgID_PL and PLTypeID.
        If PLID = "" Then
            ErrDes = "计划编码为空！"
            Return False
        End If

        If OrgID_PL = "" Then
            ErrDes = "申请部门为空！"
            Return False
        End If

        If PLTypeID = "" Then
            ErrDes = "计划类型为空！"
            Return False
        End If

        ' Only this check trims, so " " is rejected for OrgID_InOut but would pass the three
        ' checks above.
        If OrgID_InOut Is Nothing OrElse OrgID_InOut.Trim = "" Then
            ErrDes = "服务部门为空！"
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Reads the header whose key equals the current PLID. It returns True only when exactly one
    ''' row comes back and filling succeeds.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        If IsSvcEntry Then SyncDataBeforeQuery()

        Dim strSQL As String
        Dim objRs As New DB.Base.Data.Svc.DataResultSet

        ' Single quotes in the key are doubled before they are placed inside the literal. For
        ' example, PLID "A'1" gives: Select * From Me_Pl_Hd Where PLID='A''1'.
        strSQL = "Select * From " & Me.TableName & " Where " & PKAry(0) & "='" & Replace(PLID, "'", "''") & "'"

        If DataObj.GetRs(strSQL, objRs) Then
            ' Zero rows or several rows both return False without setting ErrDes here, so callers
            ' cannot tell "not found" apart from "ambiguous" through this object.
            If objRs.RowCount = 1 Then
                If objRs.FillObject(Me) Then
                    Return True
                Else
                    ErrDes = objRs.ErrDes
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
    ''' Builds a fresh field collection on each call from mRecord and mOldRecord. Each AddField
    ''' pairs a column's current value with its snapshot value, and the third argument differs by
    ''' type: "" for strings, Integer.MinValue for Booleans.
    ''' </summary>
    Protected Overrides Sub InitSave()
        Me.FieldsObj = New DB.Base.Data.Svc.TBFieldCollection()
        With Me.FieldsObj
            ' Each IIf turns a Nothing string into "" before it is handed over. The snapshot
            ' argument is passed as-is and may still be Nothing.
            .AddField("PLID", IIf(IsNothing(mRecord.PLID), "", mRecord.PLID), "", mOldRecord.PLID, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("PLDes", IIf(IsNothing(mRecord.PLDes), "", mRecord.PLDes), "", mOldRecord.PLDes, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("OrgID_PL", IIf(IsNothing(mRecord.OrgID_PL), "", mRecord.OrgID_PL), "", mOldRecord.OrgID_PL, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("EmpID_Reqr", IIf(IsNothing(mRecord.EmpID_Reqr), "", mRecord.EmpID_Reqr), "", mOldRecord.EmpID_Reqr, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("EmpID_Check", IIf(IsNothing(mRecord.EmpID_Check), "", mRecord.EmpID_Check), "", mOldRecord.EmpID_Check, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("Inver", IIf(IsNothing(mRecord.Inver), "", mRecord.Inver), "", mOldRecord.Inver, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            ' Unlike the other string columns, Date_PL is passed without the Nothing-to-""
            ' conversion.
            .AddField("Date_PL", mRecord.Date_PL, "", mOldRecord.Date_PL, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("PLTypeID", IIf(IsNothing(mRecord.PLTypeID), "", mRecord.PLTypeID), "", mOldRecord.PLTypeID, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("PLStatus", IIf(IsNothing(mRecord.PLStatus), "", mRecord.PLStatus), "", mOldRecord.PLStatus, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("OrgID_InOut", IIf(IsNothing(mRecord.OrgID_InOut), "", mRecord.OrgID_InOut), "", mOldRecord.OrgID_InOut, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("OrgID_PL_FullCode", IIf(IsNothing(mRecord.OrgID_PL_FullCode), "", mRecord.OrgID_PL_FullCode), "", mOldRecord.OrgID_PL_FullCode, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("OrgID_InOut_FullCode", IIf(IsNothing(mRecord.OrgID_InOut_FullCode), "", mRecord.OrgID_InOut_FullCode), "", mOldRecord.OrgID_InOut_FullCode, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            ' OrgScope and PlIsExec are Booleans but carry Integer.MinValue as their third
            ' argument, the same as numeric columns.
            .AddField("OrgScope", mRecord.OrgScope, Integer.MinValue, mOldRecord.OrgScope, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("PlIsExec", mRecord.PlIsExec, Integer.MinValue, mOldRecord.PlIsExec, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            ' Hands over the key column names and table name so the collection is self-contained
            ' for the write.
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    ''' <summary>
    ''' Validation and the sync hook run only when IsSvcEntry is True. Otherwise the base Save runs
    ''' without calling Validate here. A failed Validate returns False with ErrDes already set.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then Return False
        End If
        Return MyBase.Save()
    End Function

    ''' <summary>
    ''' Overridden with an empty body, so the sync step in Save does nothing for this class.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()

    End Sub

    ''' <summary>
    ''' Every setter follows the same pattern: write the field, then compare the whole structure
    ''' with the snapshot. Setting a value back to its snapshot value makes IsDirty False again. For
    ''' example, if Note was "a" at Backup, is set to "b" and then back to "a", IsDirty ends False.
    ''' </summary>
    Public Property PLID() As String
        Get
            Return mRecord.PLID
        End Get
        Set(ByVal Value As String)
            mRecord.PLID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PLDes() As String
        Get
            Return mRecord.PLDes
        End Get
        Set(ByVal Value As String)
            mRecord.PLDes = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_PL() As String
        Get
            Return mRecord.OrgID_PL
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_PL = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID_Reqr() As String
        Get
            Return mRecord.EmpID_Reqr
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Reqr = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID_Check() As String
        Get
            Return mRecord.EmpID_Check
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Check = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Inver() As String
        Get
            Return mRecord.Inver
        End Get
        Set(ByVal Value As String)
            mRecord.Inver = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Date_PL() As String
        Get
            Return mRecord.Date_PL
        End Get
        Set(ByVal Value As String)
            mRecord.Date_PL = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PLTypeID() As String
        Get
            Return mRecord.PLTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.PLTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PLStatus() As String
        Get
            Return mRecord.PLStatus
        End Get
        Set(ByVal Value As String)
            mRecord.PLStatus = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_InOut() As String
        Get
            Return mRecord.OrgID_InOut
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_InOut = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_PL_FullCode() As String
        Get
            Return mRecord.OrgID_PL_FullCode
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_PL_FullCode = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_InOut_FullCode() As String
        Get
            Return mRecord.OrgID_InOut_FullCode
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_InOut_FullCode = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Structure comparison covers Booleans as well, so toggling OrgScope twice also ends clean.
    ''' </summary>
    Public Property OrgScope() As Boolean
        Get
            Return mRecord.OrgScope
        End Get
        Set(ByVal Value As Boolean)
            mRecord.OrgScope = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Note() As String
        Get
            Return mRecord.Note
        End Get
        Set(ByVal Value As String)
            mRecord.Note = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' PlIsExec is written by InitSave but is not checked by Validate.
    ''' </summary>
    Public Property PlIsExec() As Boolean
        Get
            Return mRecord.PlIsExec
        End Get
        Set(ByVal Value As Boolean)
            mRecord.PlIsExec = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

End Class

''' <summary>
''' Line rows of a plan, keyed by the plan code plus a row number. Its state handling mirrors
''' EnMePlHd: current record, snapshot record, and setters that recompute IsDirty.
''' </summary>
<Runtime.Serialization.DataContractAttribute(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnMePlSub")> _
Public Class EnMePlSub
    Inherits Base.Data.Svc.DBOperBase
    ''' <summary>
    ''' One line row. The decimal quantities, factor and price are stored as Decimal, while NeedDate
    ''' stays a string. ItemName and ItemSpec are carried with the row but not written by InitSave.
    ''' </summary>
    <Runtime.Serialization.DataContractAttribute(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typMePlSub")> _
    Public Structure typMePlSub
        <Runtime.Serialization.DataMember()> Public PLID As String
        <Runtime.Serialization.DataMember()> Public RowNo As Integer
        <Runtime.Serialization.DataMember()> Public ItemID As String
        <Runtime.Serialization.DataMember()> Public Quantity As Decimal
        <Runtime.Serialization.DataMember()> Public FinQuantity As Decimal
        <Runtime.Serialization.DataMember()> Public EmpID_Fin As String
        <Runtime.Serialization.DataMember()> Public UnitName As String
        <Runtime.Serialization.DataMember()> Public UnitQuantity As Decimal
        <Runtime.Serialization.DataMember()> Public Factor As Decimal
        <Runtime.Serialization.DataMember()> Public NeedDate As String
        <Runtime.Serialization.DataMember()> Public SalesPrice As Decimal
        <Runtime.Serialization.DataMember()> Public OrgID As String
        <Runtime.Serialization.DataMember()> Public EntID As String
        <Runtime.Serialization.DataMember()> Public PurFLNo As String
        <Runtime.Serialization.DataMember()> Public Note As String
        <Runtime.Serialization.DataMember()> Public ItemName As String
        <Runtime.Serialization.DataMember()> Public ItemSpec As String

    End Structure

    ''' <summary>
    ''' Current line values, serialized with the object.
    ''' </summary>
    <Runtime.Serialization.DataMember()> Private mRecord As typMePlSub
    ''' <summary>
    ''' Snapshot for dirty comparison and Restore, also serialized.
    ''' </summary>
    <Runtime.Serialization.DataMember()> Private mOldRecord As typMePlSub

    ''' <summary>
    ''' Composite key: PKAry and SelFieldAry each get two slots, PLID then RowNo. QueryData relies
    ''' on this order when it reads PKAry(0) and PKAry(1).
    ''' </summary>
    Public Sub New()
        MyBase.New()
        TableName = "Me_Pl_Sub"
        ReDim PKAry(1)
        PKAry(0) = "PLID"
        PKAry(1) = "RowNo"
        ReDim SelFieldAry(1)
        SelFieldAry(0) = "PLID"
        SelFieldAry(1) = "RowNo"
    End Sub
    ''' <summary>
    ''' Structure copy, so mOldRecord stays fixed while setters change mRecord.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    ''' <summary>
    ''' Copies back the snapshot and marks the object clean.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    ''' <summary>
    ''' Empty structures leave strings as Nothing and RowNo and all Decimals at zero before
    ''' ResetStatus runs.
    ''' </summary>
    Public Overrides Sub Clear()
        mRecord = New typMePlSub
        mOldRecord = New typMePlSub
        ResetStatus()
    End Sub

    ''' <summary>
    ''' Accepts every line unconditionally, so Save performs no field checks for line rows even when
    ''' IsSvcEntry is True.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Loads one line by PLID and RowNo. The result is True only for exactly one matching row that
    ''' fills without error.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        If IsSvcEntry Then SyncDataBeforeQuery()

        Dim strSQL As String
        Dim objRs As New DB.Base.Data.Svc.DataResultSet

        ' PlID resolves to the property of that name, which reads mRecord.PLID. RowNo is an
        ' Integer and is appended unquoted. For example, PLID "P1" and RowNo 3 give: Select * From
        ' Me_Pl_Sub Where PLID='P1' and RowNo=3.
        strSQL = "Select * From " & Me.TableName & " Where " & PKAry(0) & "='" & Replace(PlID, "'", "''") & "' and " & PKAry(1) & "=" & RowNo

        If DataObj.GetRs(strSQL, objRs) Then
            ' Any row count other than 1 returns False and leaves ErrDes unchanged by this method.
            If objRs.RowCount = 1 Then
                If objRs.FillObject(Me) Then
                    Return True
                Else
                    ErrDes = objRs.ErrDes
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
    ''' Pairs each column's current value with its snapshot value. Integers use Integer.MinValue as
    ''' the third argument, Decimals use Decimal.MinValue, and strings use "".
    ''' </summary>
    Protected Overrides Sub InitSave()
        Me.FieldsObj = New DB.Base.Data.Svc.TBFieldCollection()
        With Me.FieldsObj
            .AddField("PLID", IIf(IsNothing(mRecord.PLID), "", mRecord.PLID), "", mOldRecord.PLID, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            ' RowNo is part of the key and has no Nothing case, so an unset row number is written
            ' as 0.
            .AddField("RowNo", mRecord.RowNo, Integer.MinValue, mOldRecord.RowNo, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("ItemID", IIf(IsNothing(mRecord.ItemID), "", mRecord.ItemID), "", mOldRecord.ItemID, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("Quantity", mRecord.Quantity, Decimal.MinValue, mOldRecord.Quantity, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("FinQuantity", mRecord.FinQuantity, Decimal.MinValue, mOldRecord.FinQuantity, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("EmpID_Fin", IIf(IsNothing(mRecord.EmpID_Fin), "", mRecord.EmpID_Fin), "", mOldRecord.EmpID_Fin, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("UnitName", IIf(IsNothing(mRecord.UnitName), "", mRecord.UnitName), "", mOldRecord.UnitName, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("UnitQuantity", mRecord.UnitQuantity, Decimal.MinValue, mOldRecord.UnitQuantity, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("Factor", mRecord.Factor, Decimal.MinValue, mOldRecord.Factor, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            ' NeedDate is passed raw, unlike the other strings, and so may go in as Nothing.
            .AddField("NeedDate", mRecord.NeedDate, "", mOldRecord.NeedDate, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("SalesPrice", mRecord.SalesPrice, Decimal.MinValue, mOldRecord.SalesPrice, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("OrgID", IIf(IsNothing(mRecord.OrgID), "", mRecord.OrgID), "", mOldRecord.OrgID, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("EntID", IIf(IsNothing(mRecord.EntID), "", mRecord.EntID), "", mOldRecord.EntID, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .AddField("PurFLNo", IIf(IsNothing(mRecord.PurFLNo), "", mRecord.PurFLNo), "", mOldRecord.PurFLNo, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            ' The list ends at Note. ItemName and ItemSpec are absent, so changing them marks the
            ' object dirty yet does not add them to the saved field set.
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Normal, Nothing)
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    ''' <summary>
    ''' Same flow as the header: sync and Validate run only for service entry. Because Validate here
    ''' always returns True, only the base Save can fail.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then Return False
        End If
        Return MyBase.Save()
    End Function

    ''' <summary>
    ''' Empty, so the sync call in Save has no effect for line rows.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()

    End Sub


    ''' <summary>
    ''' Tracked in mRecord and the snapshot like any column, so it can be filled by a query and
    ''' compared for IsDirty, even though InitSave leaves it out.
    ''' </summary>
    Public Property ItemName() As String
        Get
            Return mRecord.ItemName
        End Get
        Set(ByVal Value As String)
            mRecord.ItemName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ItemSpec() As String
        Get
            Return mRecord.ItemSpec
        End Get
        Set(ByVal Value As String)
            mRecord.ItemSpec = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' The property name differs from the field PLID only in case. VB treats both spellings as the
    ''' same identifier, which is why QueryData can call PlID.
    ''' </summary>
    Public Property PlID() As String
        Get
            Return mRecord.PLID
        End Get
        Set(ByVal Value As String)
            mRecord.PLID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Changing RowNo changes the key that QueryData uses for lookup, and it also affects IsDirty.
    ''' </summary>
    Public Property RowNo() As Integer
        Get
            Return mRecord.RowNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.RowNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ItemID() As String
        Get
            Return mRecord.ItemID
        End Get
        Set(ByVal Value As String)
            mRecord.ItemID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Decimal fields compare by value in the structure comparison, so setting Quantity from 2 to
    ''' 2.0 leaves IsDirty False.
    ''' </summary>
    Public Property Quantity() As Decimal
        Get
            Return mRecord.Quantity
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Quantity = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property FinQuantity() As Decimal
        Get
            Return mRecord.FinQuantity
        End Get
        Set(ByVal Value As Decimal)
            mRecord.FinQuantity = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID_Fin() As String
        Get
            Return mRecord.EmpID_Fin
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Fin = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property UnitName() As String
        Get
            Return mRecord.UnitName
        End Get
        Set(ByVal Value As String)
            mRecord.UnitName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property UnitQuantity() As Decimal
        Get
            Return mRecord.UnitQuantity
        End Get
        Set(ByVal Value As Decimal)
            mRecord.UnitQuantity = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Factor is stored as given. Nothing in this class relates it to Quantity or UnitQuantity.
    ''' </summary>
    Public Property Factor() As Decimal
        Get
            Return mRecord.Factor
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Factor = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property NeedDate() As String
        Get
            Return mRecord.NeedDate
        End Get
        Set(ByVal Value As String)
            mRecord.NeedDate = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property SalesPrice() As Decimal
        Get
            Return mRecord.SalesPrice
        End Get
        Set(ByVal Value As Decimal)
            mRecord.SalesPrice = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID() As String
        Get
            Return mRecord.OrgID
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EntID() As String
        Get
            Return mRecord.EntID
        End Get
        Set(ByVal Value As String)
            mRecord.EntID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PurFLNo() As String
        Get
            Return mRecord.PurFLNo
        End Get
        Set(ByVal Value As String)
            mRecord.PurFLNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Last tracked column. Like every setter here, it recomputes IsDirty against the whole
    ''' snapshot, not just this field.
    ''' </summary>
    Public Property Note() As String
        Get
            Return mRecord.Note
        End Get
        Set(ByVal Value As String)
            mRecord.Note = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
End Class
