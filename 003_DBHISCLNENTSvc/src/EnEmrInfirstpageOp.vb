''' <summary>
''' Maps one row of the Emr_Infirstpage_Op table, keyed by SERIALNO plus ROWNO, onto a value-type
''' record held in mRecord, with mOldRecord kept as a snapshot. Each property setter writes into
''' mRecord and then recomputes IsDirty by comparing the whole record with the snapshot, so the flag
''' always measures change since the last Backup or Clear. QueryData builds a two-key SELECT and
''' accepts the result only when exactly one row comes back. InitSave turns the current and snapshot
''' values into a field collection alongside the key array and table name. Save runs the
''' service-entry hook and Validate before handing over to the base save.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnEmrInfirstpageOp")> _
Public Class EnEmrInfirstpageOp
    Inherits Base.Data.Svc.DBOperBase

    ''' <summary>
    ''' Because this is a Structure, assigning it copies every field, which is what lets Backup and
    ''' Restore swap whole snapshots and lets Equals compare the two records field by field.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typEmrInfirstpageOp")> _
    Public Structure typEmrInfirstpageOp
        <System.Runtime.Serialization.DataMember()> Public SerialNo As String
        ''' <summary>
        ''' RowNo is the only non-string field: as an Integer it defaults to 0 rather than Nothing,
        ''' and QueryData writes it into the SQL unquoted.
        ''' </summary>
        <System.Runtime.Serialization.DataMember()> Public RowNo As Integer
        <System.Runtime.Serialization.DataMember()> Public Date_OP As String
        <System.Runtime.Serialization.DataMember()> Public OPID As String
        <System.Runtime.Serialization.DataMember()> Public OPName As String
        <System.Runtime.Serialization.DataMember()> Public EmpID_Oper1 As String
        <System.Runtime.Serialization.DataMember()> Public EmpID_Oper2 As String
        <System.Runtime.Serialization.DataMember()> Public EmpID_Oper3 As String
        <System.Runtime.Serialization.DataMember()> Public EmpID_Anaser As String
        <System.Runtime.Serialization.DataMember()> Public IncitypeID As String
        <System.Runtime.Serialization.DataMember()> Public IncitypeName As String
        <System.Runtime.Serialization.DataMember()> Public ConctypeID As String
        <System.Runtime.Serialization.DataMember()> Public ConctypeName As String
        <System.Runtime.Serialization.DataMember()> Public AisthID As String
        <System.Runtime.Serialization.DataMember()> Public AisthName As String
        <System.Runtime.Serialization.DataMember()> Public DiagID_Befor As String
        <System.Runtime.Serialization.DataMember()> Public DiagName_Befor As String
        <System.Runtime.Serialization.DataMember()> Public DiagID_After As String
        <System.Runtime.Serialization.DataMember()> Public DiagName_After As String
        <System.Runtime.Serialization.DataMember()> Public EmpID_OperName1 As String
        <System.Runtime.Serialization.DataMember()> Public EmpID_OperName2 As String
        <System.Runtime.Serialization.DataMember()> Public EmpID_OperName3 As String
        <System.Runtime.Serialization.DataMember()> Public EmpID_AnaserName As String
    End Structure

    ''' <summary>
    ''' Both records are data members, so the snapshot is serialized together with the live values
    ''' and the dirty comparison has its baseline on the other side.
    ''' </summary>
    <System.Runtime.Serialization.DataMember()> Private mRecord As New typEmrInfirstpageOp
    <System.Runtime.Serialization.DataMember()> Private mOldRecord As New typEmrInfirstpageOp
    ''' <summary>
    ''' PKAry order matters: QueryData reads index 0 as a quoted string key and index 1 as an
    ''' unquoted integer key, and InitSave hands this same array to the field collection;
    ''' SelFieldAry lists the same two columns.
    ''' </summary>
    Public Sub New()
        TableName = "Emr_Infirstpage_Op"

        ReDim PKAry(1)
        PKAry(0) = "SERIALNO"
        PKAry(1) = "ROWNO"

        ReDim SelFieldAry(1)
        SelFieldAry(0) = "SERIALNO"
        SelFieldAry(1) = "ROWNO"
    End Sub

    Public Overrides Sub Backup()
        ' Structure assignment copies all fields, so later setter calls on mRecord leave the
        ' snapshot unchanged; the strings are immutable, so the shared references cannot change
        ' underneath it.
        mOldRecord = mRecord
    End Sub
    Public Overrides Sub Restore()
        ' Rolls the live record back to the last snapshot; IsDirty is set False because the two
        ' records are now equal.
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    Public Overrides Sub Clear()
        ' CType(Nothing, ...) yields the default structure, with every string field Nothing and
        ' RowNo 0; both records are reset, so the next setter compares against an empty snapshot.
        mRecord = CType(Nothing, typEmrInfirstpageOp)
        mOldRecord = CType(Nothing, typEmrInfirstpageOp)
        ResetStatus()
    End Sub
    ''' <summary>
    ''' Accepts every record, so the Validate check in Save never stops a save in this class.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    Public Overrides Function QueryData() As Boolean
        Dim dsTmp As Base.Data.Svc.DataResultSet
        Dim strSql, strWhere As String

        ' The hook runs only in service-entry mode, and this class does not override it.
        If IsSvcEntry Then SyncDataBeforeQuery()

        dsTmp = New Base.Data.Svc.DataResultSet

        ' Single quotes in SerialNo are doubled so the value stays inside its literal: O'B becomes
        ' SERIALNO='O''B'. RowNo is appended as a bare number, so SerialNo A1 with RowNo 3 gives
        ' SERIALNO='A1' and ROWNO=3. A Nothing SerialNo concatenates as empty, giving SERIALNO=''.
        strWhere = PKAry(0) + "='" & Replace(SerialNo, "'", "''") & "' and " + PKAry(1) + "=" & RowNo
        strSql = "Select * From " + TableName + " Where " + strWhere

        If DataObj.GetRs(strSql, dsTmp) Then
            ' Zero rows and several rows both return False without setting ErrDes, so ErrDes alone
            ' cannot tell a missing row from a duplicate key.
            If dsTmp.RowCount = 1 Then
                If dsTmp.FillObject(Me) Then
                    Return True
                Else
                    ' Only a fill failure copies the result set's error text into ErrDes.
                    ErrDes = dsTmp.ErrDes
                    Return False
                End If
            Else
                Return False
            End If
        Else
            ' A failed GetRs also returns False, and this method leaves ErrDes unchanged.
            Return False
        End If
    End Function

    Protected Overrides Sub InitSave()
        ' A fresh collection is built on every call, so no field from an earlier save carries
        ' over.
        FieldsObj = New Base.Data.Svc.TBFieldCollection

        With FieldsObj
            ' SERIALNO,ROWNO 主键
            .AddField("SERIALNO", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            ' RowNo cannot be Nothing, so it is passed directly, with Int32.MinValue in the slot
            ' where the string fields pass an empty string.
            .AddField("ROWNO", mRecord.RowNo, Int32.MinValue, mOldRecord.RowNo, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            ' Date_OP is passed as is, without the Nothing-to-empty mapping the other string
            ' fields get, so a Nothing date reaches AddField as Nothing.
            .AddField("DATE_OP", mRecord.Date_OP, "", mOldRecord.Date_OP, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            ' Each current value maps Nothing to an empty string through IIf, while the snapshot
            ' value from mOldRecord is passed unchanged as the fourth argument.
            .AddField("OPID", IIf(IsNothing(mRecord.OPID), "", mRecord.OPID), "", mOldRecord.OPID, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("OPNAME", IIf(IsNothing(mRecord.OPName), "", mRecord.OPName), "", mOldRecord.OPName, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("EMPID_OPER1", IIf(IsNothing(mRecord.EmpID_Oper1), "", mRecord.EmpID_Oper1), "", mOldRecord.EmpID_Oper1, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("EMPID_OPER2", IIf(IsNothing(mRecord.EmpID_Oper2), "", mRecord.EmpID_Oper2), "", mOldRecord.EmpID_Oper2, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("EMPID_OPER3", IIf(IsNothing(mRecord.EmpID_Oper3), "", mRecord.EmpID_Oper3), "", mOldRecord.EmpID_Oper3, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("EMPID_ANASER", IIf(IsNothing(mRecord.EmpID_Anaser), "", mRecord.EmpID_Anaser), "", mOldRecord.EmpID_Anaser, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("INCITYPEID", IIf(IsNothing(mRecord.IncitypeID), "", mRecord.IncitypeID), "", mOldRecord.IncitypeID, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("INCITYPENAME", IIf(IsNothing(mRecord.IncitypeName), "", mRecord.IncitypeName), "", mOldRecord.IncitypeName, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("CONCTYPEID", IIf(IsNothing(mRecord.ConctypeID), "", mRecord.ConctypeID), "", mOldRecord.ConctypeID, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("CONCTYPENAME", IIf(IsNothing(mRecord.ConctypeName), "", mRecord.ConctypeName), "", mOldRecord.ConctypeName, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("AISTHID", IIf(IsNothing(mRecord.AisthID), "", mRecord.AisthID), "", mOldRecord.AisthID, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("AISTHNAME", IIf(IsNothing(mRecord.AisthName), "", mRecord.AisthName), "", mOldRecord.AisthName, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("DIAGID_BEFOR", IIf(IsNothing(mRecord.DiagID_Befor), "", mRecord.DiagID_Befor), "", mOldRecord.DiagID_Befor, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("DIAGNAME_BEFOR", IIf(IsNothing(mRecord.DiagName_Befor), "", mRecord.DiagName_Befor), "", mOldRecord.DiagName_Befor, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("DIAGID_AFTER", IIf(IsNothing(mRecord.DiagID_After), "", mRecord.DiagID_After), "", mOldRecord.DiagID_After, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("DIAGNAME_AFTER", IIf(IsNothing(mRecord.DiagName_After), "", mRecord.DiagName_After), "", mOldRecord.DiagName_After, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("EMPID_OPERNAME1", IIf(IsNothing(mRecord.EmpID_OperName1), "", mRecord.EmpID_OperName1), "", mOldRecord.EmpID_OperName1, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("EMPID_OPERNAME2", IIf(IsNothing(mRecord.EmpID_OperName2), "", mRecord.EmpID_OperName2), "", mOldRecord.EmpID_OperName2, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("EMPID_OPERNAME3", IIf(IsNothing(mRecord.EmpID_OperName3), "", mRecord.EmpID_OperName3), "", mOldRecord.EmpID_OperName3, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            ' The columns follow the structure's field order, with the four operator and
            ' anaesthetist name fields added last.
            .AddField("EMPID_ANASERNAME", IIf(IsNothing(mRecord.EmpID_AnaserName), "", mRecord.EmpID_AnaserName), "", mOldRecord.EmpID_AnaserName, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)

            ' The collection receives the same key array and table name as the object, so its key
            ' columns match the ones QueryData filters on.
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub
    Public Overrides Function Save() As Boolean
        ' Outside service-entry mode the hook and Validate are skipped, and control goes straight
        ' to the base save.
        If IsSvcEntry Then
            SyncDataBeforeSave()
            ' Validate here always returns True, so this early exit never fires with this class's
            ' own Validate.
            If Not Validate() Then Return False
        End If
        Return MyBase.Save()
    End Function
    ''' <summary>
    ''' Empty override: no fields are adjusted before saving.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
    End Sub
#Region " Public Properties "
    ''' <summary>
    ''' Every setter follows this pattern: write the field, then recompute IsDirty against the
    ''' snapshot, so assigning the backed-up value again clears the flag. For example, after Backup
    ''' with SerialNo A1, setting B2 makes IsDirty True, and setting A1 again makes it False.
    ''' </summary>
    Public Property SerialNo() As String
        Get
            Return mRecord.SerialNo
        End Get
        Set(ByVal Value As String)
            mRecord.SerialNo = Value
            ' Equals on the structure compares field by field, and Nothing is not equal to an
            ' empty string, so replacing a Nothing field with empty text still counts as a change.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    ''' <summary>
    ''' On a cleared record, setting RowNo to 0 leaves IsDirty False, because 0 is already the
    ''' default.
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
    Public Property Date_OP() As String
        Get
            Return mRecord.Date_OP
        End Get
        Set(ByVal Value As String)
            mRecord.Date_OP = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property OPID() As String
        Get
            Return mRecord.OPID
        End Get
        Set(ByVal Value As String)
            mRecord.OPID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property OPName() As String
        Get
            Return mRecord.OPName
        End Get
        Set(ByVal Value As String)
            mRecord.OPName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property EmpID_Oper1() As String
        Get
            Return mRecord.EmpID_Oper1
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Oper1 = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property EmpID_Oper2() As String
        Get
            Return mRecord.EmpID_Oper2
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Oper2 = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property EmpID_Oper3() As String
        Get
            Return mRecord.EmpID_Oper3
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Oper3 = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property EmpID_Anaser() As String
        Get
            Return mRecord.EmpID_Anaser
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Anaser = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property IncitypeID() As String
        Get
            Return mRecord.IncitypeID
        End Get
        Set(ByVal Value As String)
            mRecord.IncitypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property IncitypeName() As String
        Get
            Return mRecord.IncitypeName
        End Get
        Set(ByVal Value As String)
            mRecord.IncitypeName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property ConctypeID() As String
        Get
            Return mRecord.ConctypeID
        End Get
        Set(ByVal Value As String)
            mRecord.ConctypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property ConctypeName() As String
        Get
            Return mRecord.ConctypeName
        End Get
        Set(ByVal Value As String)
            mRecord.ConctypeName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property AisthID() As String
        Get
            Return mRecord.AisthID
        End Get
        Set(ByVal Value As String)
            mRecord.AisthID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property AisthName() As String
        Get
            Return mRecord.AisthName
        End Get
        Set(ByVal Value As String)
            mRecord.AisthName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property DiagID_Befor() As String
        Get
            Return mRecord.DiagID_Befor
        End Get
        Set(ByVal Value As String)
            mRecord.DiagID_Befor = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property DiagName_Befor() As String
        Get
            Return mRecord.DiagName_Befor
        End Get
        Set(ByVal Value As String)
            mRecord.DiagName_Befor = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property DiagID_After() As String
        Get
            Return mRecord.DiagID_After
        End Get
        Set(ByVal Value As String)
            mRecord.DiagID_After = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property DiagName_After() As String
        Get
            Return mRecord.DiagName_After
        End Get
        Set(ByVal Value As String)
            mRecord.DiagName_After = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property EmpID_OperName1() As String
        Get
            Return mRecord.EmpID_OperName1
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_OperName1 = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property EmpID_OperName2() As String
        Get
            Return mRecord.EmpID_OperName2
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_OperName2 = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property EmpID_OperName3() As String
        Get
            Return mRecord.EmpID_OperName3
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_OperName3 = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    ''' <summary>
    ''' Stored separately from EmpID_Anaser; no setter here keeps an ID and its matching name field
    ''' in step.
    ''' </summary>
    Public Property EmpID_AnaserName() As String
        Get
            Return mRecord.EmpID_AnaserName
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_AnaserName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

#End Region
End Class
