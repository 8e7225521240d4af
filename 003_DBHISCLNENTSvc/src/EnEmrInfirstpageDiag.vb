''' <summary>
''' Maps one row of table Emr_Infirstpage_Diag, identified by the pair SERIALNO and ROWNO, onto an
''' entity the base class can load and save. Every property reads and writes the current-record
''' structure mRecord. Every setter recomputes IsDirty against the snapshot mOldRecord. Backup takes
''' that snapshot and Restore returns to it. InitSave passes each column's current and snapshot
''' values to the base Save. QueryData loads the row whose two key values are held in the
''' properties.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnEmrInfirstpageDiag")> _
Public Class EnEmrInfirstpageDiag : Inherits DB.Base.Data.Svc.DBOperBase
    '数据表: Emr_Infirstpage_Diag

    ' 此类封装了表Emr_Infirstpage_Diag的各字段. 实现数据库的操作.
    '调用者可以对相应的字段直接赋值, 然后调用Save方法保存入数据库.
    ' Backup/Restore 只是对当前一条记录的备份/恢复. 不是对表的所有记录.

    Public Property SerialNo() As String
        Get
            SerialNo = mRecord.SerialNo
        End Get
        Set(ByVal Value As String)
            mRecord.SerialNo = Value
            ' Equals on the structure compares every field, so IsDirty tracks the whole record. If
            ' the snapshot's DiagName is "A", setting "B" makes it True, and setting "A" back
            ' makes it False again when no other field differs.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' This is the second key column. Its default in a cleared record is 0.
    ''' </summary>
    Public Property RowNo() As Integer
        Get
            RowNo = mRecord.RowNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.RowNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DiagName() As String
        Get
            DiagName = mRecord.DiagName
        End Get
        Set(ByVal Value As String)
            mRecord.DiagName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DiagResultID() As String
        Get
            DiagResultID = mRecord.DiagResultID
        End Get
        Set(ByVal Value As String)
            mRecord.DiagResultID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DiagID() As String
        Get
            DiagID = mRecord.DiagID
        End Get
        Set(ByVal Value As String)
            mRecord.DiagID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DiagID_S() As String
        Get
            DiagID_S = mRecord.DiagID_S
        End Get
        Set(ByVal Value As String)
            mRecord.DiagID_S = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CodeCateID() As String
        Get
            CodeCateID = mRecord.CodeCateID
        End Get
        Set(ByVal Value As String)
            mRecord.CodeCateID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DiagTypeID() As String
        Get
            DiagTypeID = mRecord.DiagTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.DiagTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DiagRoleID() As String
        Get
            DiagRoleID = mRecord.DiagRoleID
        End Get
        Set(ByVal Value As String)
            mRecord.DiagRoleID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

''' <summary>
''' Each column is registered with its current value, a default marker, the snapshot value and an
''' equality select style, so the base class has both old and new values for every field. Current
''' string values that are Nothing become "", but snapshot values are passed as they are.
''' </summary>
Protected Overrides Sub InitSave()
FieldsObj = New DB.Base.Data.Svc.TBFieldCollection
With FieldsObj
      .AddField ("SERIALNO",IIf(IsNothing(mRecord.SerialNo),"",mRecord.SerialNo),"",mOldRecord.SerialNo, DB.Base.Data.Svc.FieldDefaultConversion.None, DB.Base.Data.Svc.SelectStyle.Equal, Nothing)
      ' This numeric column uses Integer.MinValue as its default marker where the string columns
      ' use "".
      .AddField ("ROWNO",mRecord.RowNo,integer.MinValue,mOldRecord.RowNo, DB.Base.Data.Svc.FieldDefaultConversion.None, DB.Base.Data.Svc.SelectStyle.Equal, Nothing)
      .AddField ("DIAGNAME",IIf(IsNothing(mRecord.DiagName),"",mRecord.DiagName),"",mOldRecord.DiagName, DB.Base.Data.Svc.FieldDefaultConversion.None, DB.Base.Data.Svc.SelectStyle.Equal, Nothing)
      .AddField ("DIAGRESULTID",IIf(IsNothing(mRecord.DiagResultID),"",mRecord.DiagResultID),"",mOldRecord.DiagResultID, DB.Base.Data.Svc.FieldDefaultConversion.None, DB.Base.Data.Svc.SelectStyle.Equal, Nothing)
      .AddField ("DIAGID",IIf(IsNothing(mRecord.DiagID),"",mRecord.DiagID),"",mOldRecord.DiagID, DB.Base.Data.Svc.FieldDefaultConversion.None, DB.Base.Data.Svc.SelectStyle.Equal, Nothing)
      .AddField ("DIAGID_S",IIf(IsNothing(mRecord.DiagID_S),"",mRecord.DiagID_S),"",mOldRecord.DiagID_S, DB.Base.Data.Svc.FieldDefaultConversion.None, DB.Base.Data.Svc.SelectStyle.Equal, Nothing)
      .AddField ("CODECATEID",IIf(IsNothing(mRecord.CodeCateID),"",mRecord.CodeCateID),"",mOldRecord.CodeCateID, DB.Base.Data.Svc.FieldDefaultConversion.None, DB.Base.Data.Svc.SelectStyle.Equal, Nothing)
      .AddField ("DIAGTYPEID",IIf(IsNothing(mRecord.DiagTypeID),"",mRecord.DiagTypeID),"",mOldRecord.DiagTypeID, DB.Base.Data.Svc.FieldDefaultConversion.None, DB.Base.Data.Svc.SelectStyle.Equal, Nothing)
      .AddField ("DIAGROLEID",IIf(IsNothing(mRecord.DiagRoleID),"",mRecord.DiagRoleID),"",mOldRecord.DiagRoleID, DB.Base.Data.Svc.FieldDefaultConversion.None, DB.Base.Data.Svc.SelectStyle.Equal, Nothing)
      ' Copying the key columns and table name lets the base class build its statement from this
      ' collection alone.
      .PKAry = PKAry
      .TableName = TableName
End With
End Sub

    ''' <summary>
    ''' SyncDataBeforeSave and Validate run only when IsSvcEntry is set; otherwise the base Save
    ''' runs directly. Validate here always returns True, so the check never blocks a save.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Validate() = False Then Return False
        End If

        Return MyBase.Save()
    End Function

    ''' <summary>
    ''' This is an empty hook, so a service-entry save adds no work before validation.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
    End Sub

    ''' <summary>
    ''' Marking both the record and its snapshot as data members keeps both through serialization,
    ''' so dirty tracking still compares against the original after a transfer.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Private mRecord As typEmrInfirstpageDiag = Nothing
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Private mOldRecord As typEmrInfirstpageDiag = Nothing


    Public Sub New()
        TableName = "Emr_Infirstpage_Diag"
        ' ReDim PKAry(1) gives two slots, index 0 and 1, matching the composite key.
        ReDim PKAry(1)
        PKAry(0) = "SERIALNO"
        PKAry(1) = "ROWNO"
        ReDim SelFieldAry(1)
        SelFieldAry(0) = "SERIALNO"
        SelFieldAry(1) = "ROWNO"
    End Sub

    ''' <summary>
    ''' Structure assignment copies the field values, so later property sets change mRecord but
    ''' leave the snapshot as it was.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        mRecord = mOldRecord
        ' After the copy the record equals the snapshot, so the flag is cleared directly rather
        ' than recomputed.
        IsDirty = False
    End Sub

    Public Overrides Sub Clear()
        ' Both records return to the default structure: Nothing strings and RowNo 0.
        mRecord = CType(Nothing, typEmrInfirstpageDiag)
        mOldRecord = CType(Nothing, typEmrInfirstpageDiag)
        ResetStatus()
    End Sub

    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    Public Overrides Function QueryData() As Boolean
        If IsSvcEntry Then SyncDataBeforeQuery()
        Dim rs As Base.Data.Svc.DataResultSet = New Base.Data.Svc.DataResultSet
        Dim rvResult As Boolean
        Dim SqlCmd As String
        ' Single quotes in SerialNo are doubled and RowNo is appended as a number. For SerialNo
        ' A'1 and RowNo 3 the command is Select * From Emr_Infirstpage_Diag Where SERIALNO='A''1'
        ' and ROWNO=3.
        SqlCmd = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(SerialNo, "'", "''") & "' and " & PKAry(1) & "=" & RowNo
        rvResult = DataObj.GetRs(SqlCmd, rs)
        If rvResult = False Then Return False
        ' Only exactly one matching row fills this object. No row, or more than one, returns False
        ' without setting ErrDes.
        Select Case rs.RowCount
            Case 1
                If rs.FillObject(Me) = False Then
                    ' The result set's error text is copied so the caller can read why filling
                    ' failed.
                    ErrDes = rs.ErrDes
                    Return False
                End If
            Case Else
                Return False
        End Select
        Return True
    End Function

    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typEmrInfirstpageDiag")> _
    Public Structure typEmrInfirstpageDiag
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public SerialNo As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public RowNo As Integer
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public DiagName As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public DiagResultID As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public DiagID As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public DiagID_S As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public CodeCateID As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public DiagTypeID As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public DiagRoleID As String
    End Structure

End Class
