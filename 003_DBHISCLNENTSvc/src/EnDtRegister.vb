' Represents one row of the Dt_Register table, keyed by RegistID. Current values live in mRecord
' and a snapshot lives in mOldRecord, so each data setter can recompute IsDirty by comparing the
' two. QueryData loads a row together with joined type, organization and employee names. Validate
' checks required fields, the type-dependent employee rule and duplicates among rows with
' PauseFlag = 0. Save runs validation when IsSvcEntry is set, then passes the field list built by
' InitSave to the base class. Delete keeps the row and sets PauseFlag to 1, which takes it out of
' those duplicate checks.
Imports DB.Base.Data.Svc
Imports DB.Base.Pub
Imports System.Runtime.Serialization

<DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnDtRegister")> _
Public Class EnDtRegister
    Inherits DBOperBase

#Region "Variable Defination"

    ''' <summary>
    ''' A value type that holds one row, so assigning it copies every field; Backup and Restore rely
    ''' on this, and Equals compares the two records field by field.
    ''' </summary>
    <DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typDtRegister")> _
Public Structure typDtRegister
        <DataMember()> Dim RegistID As String
        <DataMember()> Dim RegistName As String
        <DataMember()> Dim RegistTypeID As String
        <DataMember()> Dim RegistTypeName As String
        <DataMember()> Dim OrgID As String
        <DataMember()> Dim OrgName As String
        <DataMember()> Dim EmpID As String
        <DataMember()> Dim EmpName As String
        <DataMember()> Dim InputStr As String
        <DataMember()> Dim PauseFlag As Int32
        <DataMember()> Dim Note As String
        <DataMember()> Dim InputCode As String
        <DataMember()> Dim RekValiadDiagFlag As Int32
    End Structure
    ''' <summary>
    ''' Holds the current values that the properties read and write; mOldRecord holds the last
    ''' Backup snapshot and supplies the old values that InitSave passes to AddField.
    ''' </summary>
    <DataMember()> Private mRecord As typDtRegister
    <DataMember()> Private mOldRecord As typDtRegister

#End Region


    ''' <summary>
    ''' Sets the table name and a single-column key; RegistID is both the only primary key column
    ''' and the only select field.
    ''' </summary>
    Public Sub New()

        TableName = "Dt_Register"

        'Initialize PKAry
        ReDim PKAry(0)
        PKAry(0) = "RegistID"

        'Initialize SelFieldAry
        ReDim SelFieldAry(0)
        SelFieldAry(0) = "RegistID"
    End Sub

    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL literal, e.g. ab'c becomes
    ''' ab''c; Nothing comes back as Nothing, which string concatenation then turns into an empty
    ''' literal ''.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Copies the whole structure, so later property changes leave the snapshot untouched.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    ''' <summary>
    ''' Reverts to the snapshot and clears IsDirty directly, because no setter runs here to
    ''' recompute it.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, which leaves its message in ErrDes; the
    ''' four required strings are tested only for Nothing and zero length, so a value made of spaces
    ''' passes.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
      
        If Me.RegistID Is Nothing OrElse Me.RegistID.Length = 0 Then
            ErrDes = "号别编码为空不能保存"
            Return False
        End If

        If Me.RegistTypeID Is Nothing OrElse Me.RegistTypeID.Length = 0 Then
            ErrDes = "请选择挂号类型"
            Return False
        End If

        If Me.InputStr Is Nothing OrElse Me.InputStr.Length = 0 Then
            ErrDes = "请录入助记符"
            Return False
        End If

        If Me.RegistName Is Nothing OrElse Me.RegistName.Length = 0 Then
            ErrDes = "请录入号别名称"
            Return False
        End If

        ' A type ID starting with 00 must have no employee, and a whitespace-only EmpID passes
        ' because it is trimmed; every other type needs a non-empty EmpID, e.g. type 0301 with
        ' EmpID Nothing fails.
        If Me.RegistTypeID.Trim().Substring(0, 2) = "00" Then
            If Not Me.EmpID Is Nothing Then
                If Me.EmpID.Trim().Length > 0 Then
                    ErrDes = "当前挂号类型不需要分配人员"
                    Return False
                End If
            End If
        Else
            If Me.EmpID Is Nothing OrElse Me.EmpID.Length = 0 Then
                ErrDes = "专科挂号必须选择人员"
                Return False
            End If

        End If

        Dim strSQL As String = Nothing
        Dim lngRow As Integer
        ' For a new record, the name/InputStr check and the type/organization/employee check both
        ' skip rows with this RegistID, while the InputCode check counts every active row; an
        ' existing record only rechecks InputCode and excludes its own row.
        If IsNew Then
            Dim rsTemp As New DataResultSet
            strSQL = "SELECT * FROM " & TableName & " WHERE (RegistName = '" & SqlText(RegistName.Trim().ToString()) & "' OR InputStr = '" & SqlText(InputStr.Trim().ToString()) & "')" & _
                " AND RegistID <> '" & SqlText(RegistID.Trim()) & "' AND PauseFlag = 0 "
            If DataObj.GetRs(strSQL, rsTemp) Then
                If Not rsTemp Is Nothing And rsTemp.RowCount > 0 Then
                    ErrDes = "号型名称=" & RegistName.Trim().ToString() & "或者助记符 = " & InputStr.Trim().ToString() & "的号别已经存在"
                    Return False
                End If
            End If

            ' (x & "") turns a Nothing OrgID or EmpID into an empty string before Trim, so a
            ' record with no organization or employee is compared against rows whose column holds
            ' ''.
            strSQL = "SELECT * FROM " & TableName & " WHERE RegistTypeID = '" & SqlText(RegistTypeID.Trim().ToString()) & "' And OrgID = '" & SqlText((OrgID & "").Trim().ToString()) & "' AND EmpID = '" & SqlText((EmpID & "").Trim().ToString()) & "' AND RegistID <> '" & SqlText(RegistID.Trim()) & "' AND PauseFlag = 0 "
            If DataObj.GetRs(strSQL, rsTemp) Then
                If Not rsTemp Is Nothing And rsTemp.RowCount > 0 Then
                    ErrDes = "挂号类别重复　号型名称=" & RegistName.Trim().ToString() & "机构=" & (OrgName & "").Trim().ToString() & "人员为" & (EmpName & "").Trim()
                    Return False
                End If
            End If
            rsTemp = Nothing
            
            ' A count above zero means another active row already uses this InputCode.
            strSQL = "SELECT Count(*) FROM " & TableName & " WHERE InputCode='" + SqlText(InputCode) + "' AND PauseFlag = 0 "
            lngRow = CType(DataObj.GetScalar(strSQL), Integer)
            If lngRow > 0 Then
                ErrDes = "当前输入码:[" + InputCode + "]已经存在"
                Return False
            End If
        Else
            strSQL = "SELECT Count(*) FROM " & TableName & " WHERE InputCode='" + SqlText(InputCode) + "' AND PauseFlag = 0 AND RegistID<>'" + SqlText(RegistID) + "'"
            Dim intRowCount As Integer
            intRowCount = CType(DataObj.GetScalar(strSQL), Integer)
            If intRowCount > 0 Then
                ErrDes = "当前输入码:[" + InputCode + "]已经存在"
                Return False
            End If
        End If
        Return True
    End Function

    Public Overrides Sub Clear()
        mRecord = New typDtRegister
        mOldRecord = New typDtRegister
        ResetStatus()
    End Sub

    ''' <summary>
    ''' Looks up the row by the current RegistID and adds display names from the code, organization
    ''' and employee tables through left joins, so a missing reference still returns the row with a
    ''' null name. Exactly one row is required: no row or a failed query returns False without
    ''' setting ErrDes, and a FillObject failure copies that object's ErrDes.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        Dim rsTemp As New DataResultSet
        Dim strSql As String

        If IsSvcEntry Then SyncDataBeforeQuery()

        strSql = " SELECT A.* ,B.CodeName AS RegistTypeName,C.OrgName AS OrgName,D.EmpName AS EmpName " & _
                 " FROM " & Me.TableName & " A " & _
                 " LEFT JOIN DT_CODE B ON A.RegistTypeID = B.CodeID AND B.CODETYPEID= '000500' " & _
                 " LEFT JOIN DT_ORG  C ON A.OrgID = C.OrgID " & _
                 " LEFT JOIN DT_EMP  D ON A.EmpID = D.EmpID " & _
                 " WHERE A.RegistID = '" + SqlText(RegistID) + "'"

        If DataObj.GetRs(strSql, rsTemp) Then
            If rsTemp.RowCount = 1 Then
                If rsTemp.FillObject(Me) Then Return True
                ErrDes = rsTemp.ErrDes
                Return False
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Builds the column list for the base Save, giving each stored column its current value (a
    ''' Nothing string becomes ""), a third argument ('' for strings, Integer.MinValue for integers)
    ''' and its Backup value. RegistTypeName, OrgName and EmpName are left out because they come
    ''' only from the joins in QueryData.
    ''' </summary>
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection

        With FieldsObj
            .AddField("RegistID", IIf(IsNothing(mRecord.RegistID), "", mRecord.RegistID), "", mOldRecord.RegistID, FieldDefaultConversion.None, SelectStyle.Keyword, Nothing)
            .AddField("RegistName", IIf(IsNothing(mRecord.RegistName), "", mRecord.RegistName), "", mOldRecord.RegistName, FieldDefaultConversion.None, SelectStyle.Keyword, Nothing)
            .AddField("RegistTypeID", IIf(IsNothing(mRecord.RegistTypeID), "", mRecord.RegistTypeID), "", mOldRecord.RegistTypeID, FieldDefaultConversion.None, SelectStyle.Keyword, Nothing)
            .AddField("OrgID", IIf(IsNothing(mRecord.OrgID), "", mRecord.OrgID), "", mOldRecord.OrgID, FieldDefaultConversion.None, SelectStyle.Keyword, Nothing)
            .AddField("EmpID", IIf(IsNothing(mRecord.EmpID), "", mRecord.EmpID), "", mOldRecord.EmpID, FieldDefaultConversion.None, SelectStyle.Keyword, Nothing)
            .AddField("InputStr", IIf(IsNothing(mRecord.InputStr), "", mRecord.InputStr), "", mOldRecord.InputStr, FieldDefaultConversion.None, SelectStyle.Keyword, Nothing)
            .AddField("PauseFlag", mRecord.PauseFlag, Integer.MinValue, mOldRecord.PauseFlag, FieldDefaultConversion.None, SelectStyle.Keyword, Nothing)
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note, FieldDefaultConversion.None, SelectStyle.Keyword, Nothing)
            .AddField("InputCode", IIf(IsNothing(mRecord.InputCode), "", mRecord.InputCode), "", mOldRecord.InputCode, FieldDefaultConversion.None, SelectStyle.Keyword, Nothing)
            .AddField("RekValiadDiagFlag", mRecord.RekValiadDiagFlag, Integer.MinValue, mOldRecord.RekValiadDiagFlag, FieldDefaultConversion.None, SelectStyle.Keyword, Nothing)
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With
    End Sub

    ''' <summary>
    ''' Empty, so the call to it in Save has no effect before Validate runs.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()

    End Sub

    ''' <summary>
    ''' The update keeps the row and only sets PauseFlag = 1, which removes it from every PauseFlag
    ''' = 0 check in Validate; a failed update writes its message to gErr.ErrDes, not to this
    ''' object's ErrDes.
    ''' </summary>
    Public Overrides Function Delete() As Boolean
        Dim sqlstr As String = ""
        sqlstr = "Update " & Me.TableName & " SET PauseFlag = 1 WHERE RegistID = '" & SqlText(Me.RegistID) & "'"
        If Not DataObj.ExecSql(sqlstr) Then
            gErr.ErrDes = "删除失败"
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Validate runs only when IsSvcEntry is set; otherwise Save goes straight to the new-record
    ''' lookup and the base save.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then Return False
        End If

        ' For a new record, looks for any row with the same type, organization and employee,
        ' whether paused or not; if one exists, the object is marked dirty and PauseFlag is set to
        ' 0 before the base save.
        If IsNew Then
            Dim strSQL As String = "SELECT * FROM DT_REGISTER WHERE RegistTypeID='" & SqlText(Me.RegistTypeID) & "' AND OrgID='" & SqlText(Me.OrgID) & "' AND EMPID ='" & SqlText(Me.EmpID) & "'"
            Dim rsTemp As New DataResultSet
            If DataObj.GetRs(strSQL, rsTemp) Then
                If rsTemp.RowCount > 0 Then
                    IsDirty = True
                    PauseFlag = 0
                End If
            End If
        End If

        ' Clearing IsNew after a successful save makes the next Validate take the existing-record
        ' branch.
        If MyBase.Save() Then
            IsNew = False
            Return True
        End If
        Return False

    End Function


#Region "属性设置"

    ''' <summary>
    ''' Each data setter recomputes IsDirty by comparing the whole record with the snapshot, so
    ''' setting a field back to its backed-up value clears the flag again.
    ''' </summary>
    Public Property RegistID() As String
        Get
            RegistID = mRecord.RegistID
        End Get
        Set(ByVal Value As String)
            mRecord.RegistID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RegistName() As String
        Get
            RegistName = mRecord.RegistName
        End Get
        Set(ByVal Value As String)
            mRecord.RegistName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RegistTypeID() As String
        Get
            RegistTypeID = mRecord.RegistTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.RegistTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    ''' <summary>
    ''' A display-only name filled by the join in QueryData; its setter leaves IsDirty alone, and
    ''' InitSave never stores it.
    ''' </summary>
    Public Property RegistTypeName() As String
        Get
            RegistTypeName = mRecord.RegistTypeName
        End Get
        Set(ByVal Value As String)
            mRecord.RegistTypeName = Value
        End Set
    End Property
    Public Property OrgID() As String
        Get
            OrgID = mRecord.OrgID
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property OrgName() As String
        Get
            OrgName = mRecord.OrgName
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName = Value
        End Set
    End Property
    Public Property EmpID() As String
        Get
            EmpID = mRecord.EmpID
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpName() As String
        Get
            EmpName = mRecord.EmpName
        End Get
        Set(ByVal Value As String)
            mRecord.EmpName = Value
        End Set
    End Property

    Public Property InputStr() As String
        Get
            InputStr = mRecord.InputStr
        End Get
        Set(ByVal Value As String)
            mRecord.InputStr = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PauseFlag() As Int32
        Get
            PauseFlag = mRecord.PauseFlag
        End Get
        Set(ByVal Value As Int32)
            mRecord.PauseFlag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Note() As String
        Get
            Note = mRecord.Note
        End Get
        Set(ByVal Value As String)
            mRecord.Note = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property InputCode() As String
        Get
            InputCode = mRecord.InputCode
        End Get
        Set(ByVal Value As String)
            mRecord.InputCode = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RekValiadDiagFlag() As Int32
        Get
            RekValiadDiagFlag = mRecord.RekValiadDiagFlag
        End Get
        Set(ByVal Value As Int32)
            mRecord.RekValiadDiagFlag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property


#End Region

    '取得下一号别编码
    Public Function GetNextID() As String
        ' Reads the current maximum RegistID and passes it to PubLib.StrGetNextID; an empty table
        ' returns one row with a NULL maximum, and that case, a zero-row result and a failed query
        ' all fall back to 000001.
        Dim strSQL, strNextID As String
        Dim rsTemp As DataResultSet

        strNextID = Nothing
        strSQL = "Select Max(RegistID) From " + TableName
        rsTemp = New DataResultSet
        If DataObj.GetRs(strSQL, rsTemp) Then
            If rsTemp.RowCount = 0 Then
                strNextID = "000001"
            Else
                If Not rsTemp.Item(0) Is DBNull.Value Then
                    strNextID = PubLib.StrGetNextID(CType(rsTemp.Item(0), String), False)
                Else
                    strNextID = "000001"
                End If
            End If
        Else
            strNextID = "000001"
        End If

        GetNextID = strNextID
    End Function
End Class
