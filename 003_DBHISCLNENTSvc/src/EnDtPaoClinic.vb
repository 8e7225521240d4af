' Keeps one row of Dt_Pao_Clinic, keyed by date, RegistID and DateTypeID, which holds a day's
' general and reservation quotas together with their used counts, and offers shared helpers that
' check and change those counters through SQL. An instance holds a current record and a snapshot:
' QueryData fills the current record from the row plus joined display names, Backup copies it to
' the snapshot, and the setters compare the two to keep IsDirty. InitSave gives the new and old
' value of each column for saving. The shared functions each take a DataAccess and report failures
' through SetErr. Use and UseRes run a capacity check before their UPDATE; Release does not.
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc

''' <summary>
''' The data contract carries both records, so a serialized entity arrives with its snapshot and
''' dirty comparison intact.
''' </summary>
<Runtime.Serialization.DataContract([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnDtPaoClinic")> _
Public Class EnDtPaoClinic
    Inherits DBOperBase
    ''' <summary>
    ''' typDtPaoClinic is a Structure, so assigning one of these fields to the other copies every
    ''' field rather than sharing the data.
    ''' </summary>
    <Runtime.Serialization.DataMember()> _
Private mRecord, mOldRecord As typDtPaoClinic 'Specific
    ''' <summary>
    ''' Sets up the table name and the three-column key that QueryData and InitSave read back
    ''' through PKAry.
    ''' </summary>
    Public Sub New()
        TableName = "Dt_Pao_Clinic"
        ' ReDim(2) gives three slots, one for each key column: CurDate, RegistID and DateTypeID.
        ReDim PKAry(2)
        PKAry(0) = "CurDate"
        PKAry(1) = "RegistID"
        PKAry(2) = "DateTypeID"
        ReDim SelFieldAry(2)
        SelFieldAry(0) = "CurDate"
        SelFieldAry(1) = "RegistID"
        SelFieldAry(2) = "DateTypeID"
        ' Nothing for a structure gives all default fields: Nothing strings and zero integers.
        mRecord = CType(Nothing, typDtPaoClinic)
        mOldRecord = CType(Nothing, typDtPaoClinic)
        ResetStatus()
    End Sub
    ''' <summary>
    ''' These display-only properties come from QueryData's joins and do not recompute IsDirty when
    ''' set.
    ''' </summary>
    Public Property RegistName() As String 'Generic Property
        Get
            Return mRecord.RegistName
        End Get
        Set(ByVal Value As String)
            mRecord.RegistName = Value
        End Set
    End Property
    Public Property RegistTypeName() As String 'Generic Property
        Get
            Return mRecord.RegistTypeName
        End Get
        Set(ByVal Value As String)
            mRecord.RegistTypeName = Value
        End Set
    End Property
    Public Property DateTypeName() As String 'Generic Property
        Get
            Return mRecord.DateTypeName
        End Get
        Set(ByVal Value As String)
            mRecord.DateTypeName = Value
        End Set
    End Property
    Public Property EmpID() As Integer 'Generic Property
        Get
            Return mRecord.EmpID
        End Get
        Set(ByVal Value As Integer)
            mRecord.EmpID = Value
        End Set
    End Property
    Public Property EmpName() As String 'Generic Property
        Get
            Return mRecord.EmpName
        End Get
        Set(ByVal Value As String)
            mRecord.EmpName = Value
        End Set
    End Property
    ''' <summary>
    ''' Because the record is a value type, the snapshot is unaffected by later edits to mRecord.
    ''' </summary>
    Public Overrides Sub Backup() 'Generic Method
        mOldRecord = mRecord
    End Sub
    ''' <summary>
    ''' Copies the snapshot back and clears IsDirty, undoing every edit made since the last Backup.
    ''' </summary>
    Public Overrides Sub Restore() 'Generic Method
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    ''' <summary>
    ''' Always passes, so the Validate step in Save never stops a save.
    ''' </summary>
    Public Overrides Function Validate() As Boolean 'Generic Method
        Return True
    End Function
    ''' <summary>
    ''' Resets both records to defaults; afterwards any setter that changes a field from its default
    ''' marks the entity dirty.
    ''' </summary>
    Public Overrides Sub Clear() 'Generic Method
        mRecord = CType(Nothing, typDtPaoClinic)
        mOldRecord = CType(Nothing, typDtPaoClinic)
        ResetStatus()
    End Sub
    ''' <summary>
    ''' Reads the row whose key matches the current CurDate, RegistID and DateTypeID properties, so
    ''' those must be set first.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        Dim rs As New DataResultSet
        Dim BlnRet As Boolean
        ' In service mode the base class syncs data before the key values are read.
        If IsSvcEntry Then SyncDataBeforeQuery()
        ' Left joins keep the row even when the register, employee or code entry is missing; the
        ' joined names then come back empty. Single quotes in the key values are doubled so they
        ' stay inside the SQL literals.
        BlnRet = DataObj.GetRs( _
                  "SELECT A.*,B.RegistName,B.RegistTypeID " & _
                  ",C.CodeName AS RegistTypeName" & _
                  ",B.EmpID,D.EmpName " & _
                  ",E.CodeName As DateTypeName" & _
                  " FROM dt_pao_clinic A " & _
                  " LEFT JOIN dt_register B ON A.RegistID = B.RegistID  " & _
                  " LEFT JOIN DT_CODE C ON B.RegistTypeID = C.CodeID AND C.CODETYPEID= '000500' " & _
                  " LEFT JOIN DT_EMP  D ON B.EmpID = D.EmpID  " & _
                  " LEFT JOIN DT_CODE E ON A.DateTypeID = E.CodeID AND E.CODETYPEID= '000501'" & _
                   " Where A." & PKAry(0) & "='" & Replace(CurDate, "'", "''") & "' and A." & PKAry(1) & "='" & Replace(RegistID, "'", "''") & _
                   "' and A." & PKAry(2) & "='" & Replace(DateTypeID, "'", "''") & "'", rs)
        If BlnRet Then
            ' Zero or several matching rows both give False without setting ErrDes.
            If rs.RowCount = 1 Then
                ' FillObject copies the columns onto this object's properties; only its failure
                ' sets ErrDes.
                If rs.FillObject(Me) Then Return True Else ErrDes = rs.ErrDes
                Return False
            Else
                Return False
            End If
        End If
        Return False
    End Function
    ''' <summary>
    ''' Each AddField call passes the column name, the new value, a default, the old value, the
    ''' ToDBNull conversion and SelectStyle.Where.
    ''' </summary>
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        Dim objTB As TBFieldCollection = FieldsObj
        ' CurDate is passed as is, with the empty string as its default.
        objTB.AddField("CurDate", mRecord.CurDate, "", mOldRecord.CurDate, FieldDefaultConversion.ToDBNull, SelectStyle.Where, Nothing)
        ' A Nothing RegistID or DateTypeID is replaced by the empty string, the same value given
        ' as that field's default.
        objTB.AddField("RegistID", IIf(IsNothing(mRecord.RegistID), "", mRecord.RegistID), "", mOldRecord.RegistID, FieldDefaultConversion.ToDBNull, SelectStyle.Where, Nothing)
        objTB.AddField("DateTypeID", IIf(IsNothing(mRecord.DateTypeID), "", mRecord.DateTypeID), "", mOldRecord.DateTypeID, FieldDefaultConversion.ToDBNull, SelectStyle.Where, Nothing)
        ' Integer columns use Integer.MinValue as their default, so zero remains an ordinary
        ' value.
        objTB.AddField("LimitAmount", mRecord.LimitAmount, Integer.MinValue, mOldRecord.LimitAmount, FieldDefaultConversion.ToDBNull, SelectStyle.Where, Nothing)
        objTB.AddField("UsedAmount", mRecord.UsedAmount, Integer.MinValue, mOldRecord.UsedAmount, FieldDefaultConversion.ToDBNull, SelectStyle.Where, Nothing)
        objTB.AddField("StopFlag", mRecord.StopFlag, Integer.MinValue, mOldRecord.StopFlag, FieldDefaultConversion.ToDBNull, SelectStyle.Where, Nothing)
        objTB.AddField("IncumBencyFlag", mRecord.IncumBencyFlag, Integer.MinValue, mOldRecord.IncumBencyFlag, FieldDefaultConversion.ToDBNull, SelectStyle.Where, Nothing)
        objTB.AddField("LimitResAmount", mRecord.LimitResAmount, Integer.MinValue, mOldRecord.LimitResAmount, FieldDefaultConversion.ToDBNull, SelectStyle.Where, Nothing)
        objTB.AddField("UsedResAmount", mRecord.UsedResAmount, Integer.MinValue, mOldRecord.UsedResAmount, FieldDefaultConversion.ToDBNull, SelectStyle.Where, Nothing)
        objTB.AddField("ResStartNo", mRecord.ResStartNo, Integer.MinValue, mOldRecord.ResStartNo, FieldDefaultConversion.ToDBNull, SelectStyle.Where, Nothing)
        objTB.AddField("RekValiadDiagFlag", mRecord.RekValiadDiagFlag, Integer.MinValue, mOldRecord.RekValiadDiagFlag, FieldDefaultConversion.ToDBNull, SelectStyle.Where, Nothing)
        ' The collection gets the same key columns and table name that the constructor set.
        objTB.PKAry = PKAry : objTB.TableName = TableName
    End Sub
    Public Overrides Sub SyncDataBeforeSave()

    End Sub
    ''' <summary>
    ''' Sync and validation run only in service mode; otherwise the call goes straight to the base
    ''' Save.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then
                Return False
            End If
        End If
        Return MyBase.Save()
    End Function
    Public Property CurDate() As String 'Generic Property
        Get
            Return mRecord.CurDate
        End Get
        Set(ByVal Value As String)
            mRecord.CurDate = Value
            ' Every key and counter setter compares the whole current record with the snapshot, so
            ' changing a value back to its original clears IsDirty again.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property RegistID() As String 'Generic Property
        Get
            Return mRecord.RegistID
        End Get
        Set(ByVal Value As String)
            mRecord.RegistID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property DateTypeID() As String 'Generic Property
        Get
            Return mRecord.DateTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.DateTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property LimitAmount() As Integer 'Generic Property
        Get
            Return mRecord.LimitAmount
        End Get
        Set(ByVal Value As Integer)
            mRecord.LimitAmount = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property UsedAmount() As Integer 'Generic Property
        Get
            Return mRecord.UsedAmount
        End Get
        Set(ByVal Value As Integer)
            mRecord.UsedAmount = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property StopFlag() As Integer 'Generic Property
        Get
            Return mRecord.StopFlag
        End Get
        Set(ByVal Value As Integer)
            mRecord.StopFlag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property IncumBencyFlag() As Integer 'Generic Property
        Get
            Return mRecord.IncumBencyFlag
        End Get
        Set(ByVal Value As Integer)
            mRecord.IncumBencyFlag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property LimitResAmount() As Integer 'Generic Property
        Get
            Return mRecord.LimitResAmount
        End Get
        Set(ByVal Value As Integer)
            mRecord.LimitResAmount = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property UsedResAmount() As Integer 'Generic Property
        Get
            Return mRecord.UsedResAmount
        End Get
        Set(ByVal Value As Integer)
            mRecord.UsedResAmount = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property ResStartNo() As Integer 'Generic Property
        Get
            Return mRecord.ResStartNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.ResStartNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property RekValiadDiagFlag() As Integer 'Generic Property
        Get
            Return mRecord.RekValiadDiagFlag
        End Get
        Set(ByVal Value As Integer)
            mRecord.RekValiadDiagFlag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Passes when at least one non-stopped row for the date, register and date type has
    ''' LimitAmount minus UsedAmount of at least the requested amount. For example, with limit 30
    ''' and 28 used, a request of 2 passes and a request of 3 fails.
    ''' </summary>
    Public Shared Function IsValid(ByVal dteDate As DateTime, ByVal strRegistID As String, _
                          ByVal strDateType As String, ByVal intReqrAmount As Integer, ByVal DataObj As DataAccess) As Boolean
        ' The check is skipped only when the NeedCheckOutRsrc setting exists and is false; a
        ' missing setting still runs the check.
        If gApp.SysConfigs.ContainsKey("NeedCheckOutRsrc") AndAlso Not gApp.SysConfigs("NeedCheckOutRsrc").CfgBoolValue Then Return True
        Dim dteDateTime, stmSql As String
        Dim ObjVal As Double
        ' The date is written as year, unpadded month and day followed by a midnight time, the
        ' same form used by the other counter functions except IsStop.
        dteDateTime = Format(dteDate, "yyyy-M-d") & " 0:00:00"
        stmSql = "SELECT Count(*) FROM DT_PAO_CLINIC WHERE " & _
              "CurDate='" & dteDateTime & "' AND RegistID='" & Replace(strRegistID, "'", "''") & _
              "' AND DateTypeID='" & Replace(strDateType, "'", "''") & _
              "'  AND StopFlag=0 AND LimitAmount-UsedAmount>=" & intReqrAmount

        ' Val turns the scalar count into a number; a count of zero means no row meets the
        ' condition.
        ObjVal = Val(DataObj.GetScalar(stmSql))
        If ObjVal = 0 Then
            SetErr("所选号别已没有可用数量!")
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Works like IsValid but on the reservation pool (LimitResAmount minus UsedResAmount), and it
    ''' has no configuration bypass.
    ''' </summary>
    Public Shared Function IsValidRes(ByVal dteDate As DateTime, ByVal strRegistID As String, _
                          ByVal strDateType As String, ByVal intReqrAmount As Integer, ByVal DataObj As DataAccess) As Boolean
        Dim dteDateTime, stmSql As String
        Dim ObjVal As Double
        dteDateTime = Format(dteDate, "yyyy-M-d") & " 0:00:00"
        stmSql = "SELECT Count(*) FROM DT_PAO_CLINIC WHERE " & _
              "CurDate='" & dteDateTime & "' AND RegistID='" & Replace(strRegistID, "'", "''") & _
              "' AND DateTypeID='" & Replace(strDateType, "'", "''") & _
              "'  AND StopFlag=0 AND LimitResAmount-UsedResAmount>=" & intReqrAmount

        ObjVal = Val(DataObj.GetScalar(stmSql))
        If ObjVal = 0 Then
            SetErr("所选号别已没有可预约数量!")
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' 网络预约 每半天不得超过预留号总数的一半
    ''' </summary>
    Public Shared Function IsValidWebRes(ByVal dteDate As DateTime, ByVal strRegistID As String, _
             ByVal strDateType As String, ByVal intReqrAmount As Integer, ByVal DataObj As DataAccess) As Boolean
        ' Allows web bookings up to half the reservation quota, rounded down, minus the active web
        ' bookings in pao_book (bookusemode 2 with no cancel date) for the same date, type and
        ' register. For example, a quota of 9 gives 4; with 3 active web bookings, 1 remains, so a
        ' request of 1 passes and 2 fails.
        Dim dteDateTime, stmSql As String
        Dim ObjVal As Double
        dteDateTime = Format(dteDate, "yyyy-M-d") & " 0:00:00"
        ' NVL turns a missing quota or a missing booking group into 0 before the subtraction.
        stmSql = "SELECT nvl(floor(dt_pao_clinic.limitresamount/2),0)-NVL(paobook.usedresamount,0) LeftAmount " & _
                 "FROM DT_PAO_CLINIC LEFT JOIN (SELECT COUNT(*) UsedresAmount,pao_book.date_book,pao_book.datetypeid,pao_book.registid " & _
                 "FROM pao_book where pao_book.bookusemode=2 and date_canc is null group by pao_book.date_book,pao_book.datetypeid,pao_book.registid) " & _
                 "PaoBook ON paobook.date_book=dt_pao_clinic.curdate and paobook.datetypeid=dt_pao_clinic.datetypeid and paobook.registid=dt_pao_clinic.registid " & _
                 "WHERE DT_PAO_CLINIC.CurDate='" & dteDateTime & "' AND DT_PAO_CLINIC.RegistID='" & Replace(strRegistID, "'", "''") & _
                 "' AND DT_PAO_CLINIC.DateTypeID='" & Replace(strDateType, "'", "''") & _
                 "' AND DT_PAO_CLINIC.StopFlag=0 "

        ObjVal = Val(DataObj.GetScalar(stmSql))
        ' The remaining amount itself is compared here, not a row count as in IsValid and
        ' IsValidRes.
        If ObjVal < intReqrAmount Then
            SetErr("所选号别已没有可预约数量!")
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' When the BlnWebPaoBookUsed setting is missing or false, the ordinary reservation check
    ''' applies. Otherwise local bookings get the other half of the quota.
    ''' </summary>
    Public Shared Function IsValidLocalRes(ByVal dteDate As DateTime, ByVal strRegistID As String, _
         ByVal strDateType As String, ByVal intReqrAmount As Integer, ByVal DataObj As DataAccess) As Boolean

        If Not gApp.SysConfigs.ContainsKey("BlnWebPaoBookUsed") OrElse Not gApp.SysConfigs("BlnWebPaoBookUsed").CfgBoolValue Then
            Return IsValidRes(dteDate, strRegistID, strDateType, intReqrAmount, DataObj)
        End If

        Dim dteDateTime, stmSql As String
        Dim ObjVal As Double

        dteDateTime = Format(dteDate, "yyyy-M-d") & " 0:00:00"
        ' round against floor in IsValidWebRes splits an odd quota with no gap: 9 gives 5 local
        ' and 4 web. Only bookings with bookusemode other than 2 and no cancel date count here.
        stmSql = "SELECT nvl(round(dt_pao_clinic.limitresamount/2),0)-NVL(paobook.usedresamount,0) LeftAmount " & _
                 "FROM DT_PAO_CLINIC LEFT JOIN (SELECT COUNT(*) UsedresAmount,pao_book.date_book,pao_book.datetypeid,pao_book.registid " & _
                 "FROM pao_book where pao_book.bookusemode<>2 and date_canc is null group by pao_book.date_book,pao_book.datetypeid,pao_book.registid) " & _
                 "PaoBook ON paobook.date_book=dt_pao_clinic.curdate and paobook.datetypeid=dt_pao_clinic.datetypeid and paobook.registid=dt_pao_clinic.registid " & _
                 "WHERE DT_PAO_CLINIC.CurDate='" & dteDateTime & "' AND DT_PAO_CLINIC.RegistID='" & Replace(strRegistID, "'", "''") & _
                 "' AND DT_PAO_CLINIC.DateTypeID='" & Replace(strDateType, "'", "''") & _
                 "' AND DT_PAO_CLINIC.StopFlag=0 "

        ObjVal = Val(DataObj.GetScalar(stmSql))

        If ObjVal < intReqrAmount Then
            SetErr("所选号别已没有可预约数量!")
            Return False
        Else
            Return True
        End If
    End Function


    ''' <summary>
    ''' Takes general quota: checks capacity through IsValid, then adds the amount to UsedAmount.
    ''' </summary>
    Public Shared Function Use(ByVal dteDate As DateTime, ByVal strRegistID As String, ByVal strDateType As String, ByVal intReqrAmount As Integer, ByVal DataObj As DataAccess) As Boolean
        Dim dteDateTime, stmSql As String
        dteDateTime = Format(dteDate, "yyyy-M-d") & " 0:00:00"
        ' When the NeedCheckOutRsrc bypass makes IsValid pass, the increment runs with no capacity
        ' check.
        If Not IsValid(dteDate, strRegistID, strDateType, intReqrAmount, DataObj) Then Return False
        ' The UPDATE has no StopFlag condition; the stop check is made only inside IsValid.
        stmSql = "UPDATE DT_PAO_CLINIC SET UsedAmount=UsedAmount+" & intReqrAmount & _
            " WHERE " & _
            "CurDate='" & dteDateTime & "' AND RegistID='" & Replace(strRegistID, "'", "''") & _
            "' AND DateTypeID='" & Replace(strDateType, "'", "''") & "'"

        If DataObj.ExecSql(stmSql) Then
            Return True
        Else
            SetErr("占用挂号数失败:" & DataObj.ErrDes)
            Return False
        End If
    End Function
    ''' <summary>
    ''' A reservation counts against both pools, so UsedAmount and UsedResAmount both grow by the
    ''' amount.
    ''' </summary>
    Public Shared Function UseRes(ByVal dteDate As DateTime, ByVal strRegistID As String, ByVal strDateType As String, _
     ByVal intReqrAmount As Integer, ByVal DataObj As DataAccess, Optional ByVal BlnIsValidRes As Boolean = True) As Boolean
        Dim dteDateTime, stmSql As String
        dteDateTime = Format(dteDate, "yyyy-M-d") & " 0:00:00"
        ' Passing False skips the reservation capacity check and the increment runs
        ' unconditionally.
        If BlnIsValidRes Then
            If Not IsValidRes(dteDate, strRegistID, strDateType, intReqrAmount, DataObj) Then Return False
        End If

        stmSql = "UPDATE DT_PAO_CLINIC SET UsedAmount=UsedAmount+" & intReqrAmount & _
            ",UsedResAmount=UsedResAmount+" & intReqrAmount & _
            " WHERE " & _
            "CurDate='" & dteDateTime & "' AND RegistID='" & Replace(strRegistID, "'", "''") & _
            "' AND DateTypeID='" & Replace(strDateType, "'", "''") & "'"

        If DataObj.ExecSql(stmSql) Then
            Return True
        Else
            SetErr("占用预约挂号数失败:" & DataObj.ErrDes)
            Return False
        End If
    End Function
    ''' <summary>
    ''' Gives back general quota by subtracting from UsedAmount only. It makes no check, and
    ''' UsedResAmount is unchanged.
    ''' </summary>
    Public Shared Function Release(ByVal dteDate As DateTime, ByVal strRegistID As String, _
                          ByVal strDateType As String, ByVal intReqrAmount As Integer, ByVal DataObj As DataAccess) As Boolean
        Dim dteDateTime, stmSql As String
        dteDateTime = Format(dteDate, "yyyy-M-d") & " 0:00:00"
        stmSql = "UPDATE DT_PAO_CLINIC SET UsedAmount=UsedAmount-" & intReqrAmount & _
            " WHERE " & _
           "CurDate='" & dteDateTime & "' AND RegistID='" & Replace(strRegistID, "'", "''") & _
           "' AND DateTypeID='" & Replace(strDateType, "'", "''") & "'"

        If DataObj.ExecSql(stmSql) Then
            Return True
        Else
            SetErr("释放挂号数失败:" & DataObj.ErrDes)
            Return False
        End If
    End Function
    ''' <summary>
    ''' Returns True when any matching row has a nonzero StopFlag; no matching row gives False.
    ''' </summary>
    Public Shared Function IsStop(ByVal strDate As String, _
              ByVal strRegistID As String, _
              ByVal strDateType As String, ByVal DataObj As DataAccess) As Boolean
        Dim dteDateTime, stmSql As String
        Dim ObjVal As Double
        ' The string is converted to a Date first and then written as a padded date with no time
        ' part, unlike the other functions here.
        dteDateTime = Format(CType(strDate, Date), "yyyy-MM-dd")
        stmSql = "SELECT Count(*) FROM DT_PAO_CLINIC WHERE " & _
              "CurDate='" & dteDateTime & "' AND RegistID='" & Replace(strRegistID, "'", "''") & _
              "' AND DateTypeID='" & Replace(strDateType, "'", "''") & _
              "'  AND StopFlag<>0"

        ObjVal = Val(DataObj.GetScalar(stmSql))
        If ObjVal = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Holds one row's stored columns plus the display fields that QueryData joins in. RegistTypeID
    ''' is filled but has no property on the entity.
    ''' </summary>
    <Runtime.Serialization.DataContract([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typDtPaoClinic")> _
    Public Structure typDtPaoClinic 'Specific
        <Runtime.Serialization.DataMember()> _
        Public CurDate As String 'CurDate
        <Runtime.Serialization.DataMember()> _
         Public RegistID As String 'Field
        <Runtime.Serialization.DataMember()> _
         Public DateTypeID As String 'Field
        <Runtime.Serialization.DataMember()> _
         Public LimitAmount As Integer 'Field
        <Runtime.Serialization.DataMember()> _
         Public UsedAmount As Integer 'Field
        <Runtime.Serialization.DataMember()> _
         Public StopFlag As Integer 'Field
        <Runtime.Serialization.DataMember()> _
         Public IncumBencyFlag As Integer 'Field
        <Runtime.Serialization.DataMember()> _
       Public LimitResAmount As Integer 'Field
        <Runtime.Serialization.DataMember()> _
        Public UsedResAmount As Integer 'Field
        <Runtime.Serialization.DataMember()> _
         Public ResStartNo As Integer 'Field
        <Runtime.Serialization.DataMember()> _
         Public RegistTypeID As String 'Field
        <Runtime.Serialization.DataMember()> _
         Public RegistName As String 'Field
        <Runtime.Serialization.DataMember()> _
         Public RegistTypeName As String 'Field
        <Runtime.Serialization.DataMember()> _
         Public DateTypeName As String 'Field
        <Runtime.Serialization.DataMember()> _
         Public EmpID As Integer 'Field
        <Runtime.Serialization.DataMember()> _
         Public EmpName As String 'Field
        ''' <summary>
        ''' Saved by InitSave like the other counters, with Integer.MinValue as its default.
        ''' </summary>
        <Runtime.Serialization.DataMember()> _
        Public RekValiadDiagFlag As Integer 'Field
    End Structure
End Class
