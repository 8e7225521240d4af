' Holds one row of Fi_Fo_Emp, identified by FootID and FootTypeID, using the same pattern as the
' other entities here: a current record and snapshot pair, dirty tracking in every setter, and a
' field collection built in InitSave. On top of that it checks required fields in Validate and
' loads itself by its two key values in QueryData. It stamps Date_Foot with server time on new
' rows before saving, and produces a FootID from an employee code and the server date. QueryData
' reads FootID and FootTypeID from the current record, so set both through their properties before
' calling it.
Imports DB.Base.Data.Svc
Imports DB.Base.Pub

<System.Runtime.Serialization.DataContract(Name:="EnFiFoEmp", [Namespace]:="http://ns.example/DB.HIS.CLN.ENT")> _
    Public Class EnFiFoEmp
        Inherits DBOperBase

<System.Runtime.Serialization.DataContract(Name:="typFiFoEmp", [Namespace]:="http://ns.example/DB.HIS.CLN.ENT")> _
        Public Structure typFiFoEmp
            <System.Runtime.Serialization.DataMember()> _
            Public FootID As String                     '结帐编码
            <System.Runtime.Serialization.DataMember()> _
            Public FootTypeID As String                 '结帐类型编码
            <System.Runtime.Serialization.DataMember()> _
            Public EmpID_Foot As String                 '结帐负责人员编码
            <System.Runtime.Serialization.DataMember()> _
            Public Date_Foot As String                  '本次结帐时间
            <System.Runtime.Serialization.DataMember()> _
            Public Date_Begin As String                 '结帐开始时间(上一次的截止时间)
            <System.Runtime.Serialization.DataMember()> _
            Public Date_End As String                   '截止时间
            <System.Runtime.Serialization.DataMember()> _
            Public FootContent As String                '结帐内容
            <System.Runtime.Serialization.DataMember()> _
            Public FinCheckID As String                 '结帐凭证编码
            <System.Runtime.Serialization.DataMember()> _
            Public FinCheckDate As String               '结帐凭证日期
            <System.Runtime.Serialization.DataMember()> _
            Public FinCheckEmpID As String              '结帐凭证责任人员
            <System.Runtime.Serialization.DataMember()> _
            Public FinBillID As String                  '结帐账单编码
            <System.Runtime.Serialization.DataMember()> _
            Public FinBillDate As String                '结帐账单日期
            <System.Runtime.Serialization.DataMember()> _
            Public FinBillEmpID As String               '结帐账单责任人
            <System.Runtime.Serialization.DataMember()> _
            Public CancEmpID As String                  '作废责任人
            <System.Runtime.Serialization.DataMember()> _
            Public CancDate As String                   '作废时间
            <System.Runtime.Serialization.DataMember()> _
            Public CancReason As String                 '作废原因
        End Structure

        <System.Runtime.Serialization.DataMember()> _
        Private mRecord As typFiFoEmp
        <System.Runtime.Serialization.DataMember()> _
        Private mOldRecord As typFiFoEmp
        Public Sub New()
            TableName = "Fi_Fo_Emp" 'Set Table's Name
            ' Two key slots, indices 0 and 1. QueryData builds its WHERE clause from PKAry(0) and
            ' PKAry(1) in the same order as FootID then FootTypeID, so reordering here would pair
            ' each value with the wrong column.
            ReDim PKAry(1)
            PKAry(0) = "FootID"
            PKAry(1) = "FootTypeID"
            ' Filled with the same two key columns, in the same order as PKAry.
            ReDim SelFieldAry(1)
            SelFieldAry(0) = "FootID"                                '主关健字
            SelFieldAry(1) = "FootTypeID"                            '主关健字
        End Sub

        Public Overrides Sub Backup()
            ' A value copy of the whole record. Call it after a load so later edits are measured
            ' against the loaded values, not against empty defaults.
            mOldRecord = mRecord

        End Sub

        Public Overrides Sub Restore()
            ' Discards every edit since the last Backup. The structure copy makes the record equal
            ' to the snapshot, which is why IsDirty can simply be set false.
            mRecord = mOldRecord
            IsDirty = False
        End Sub

        ''' <summary>
        ''' Checks required fields in a fixed order and stops at the first failure, leaving that
        ''' field's message in ErrDes. A value counts as missing only when it is Nothing or has
        ''' length 0, so a single space passes. Date_Foot is not among the checks; for new rows
        ''' SyncDataBeforeSave supplies it.
        ''' </summary>
        Public Overrides Function Validate() As Boolean
            If FootID Is Nothing OrElse FootID.Length = 0 Then
                ErrDes = "结帐编码不能为空"
                Return False
            End If
            If FootTypeID Is Nothing OrElse FootTypeID.Length = 0 Then
                ErrDes = "结帐类型不能为空"
                Return False
            End If
            If FootTypeID Is Nothing OrElse FootTypeID.Length = 0 Then
                ErrDes = "结帐类型不能为空"
                Return False
            End If

            ' Date_Begin and Date_End are only checked for presence. Their format and their order
            ' relative to each other are not checked here.
            If Date_Begin Is Nothing OrElse Date_Begin.Length = 0 Then
                ErrDes = "结帐开始时间不能为空"
                Return False
            End If

            If Date_End Is Nothing OrElse Date_End.Length = 0 Then
                ErrDes = "结帐截止时间不能为空"
                Return False
            End If
            Return True
        End Function

        Public Overrides Sub Clear()
            ' Assigning Nothing to the structure resets all sixteen strings to Nothing in both
            ' copies, so the object is clean and equal to its snapshot before ResetStatus runs.
            Dim temEmp As typFiFoEmp = Nothing
            mRecord = temEmp
            mOldRecord = temEmp

            ResetStatus() 'Call this Func After Clear() to Reset Status Flag
        End Sub

        ''' <summary>
        ''' Succeeds only when the query runs, returns exactly one row and FillObject accepts it.
        ''' Zero rows or more than one row return False with ErrDes left unchanged. Only a fill
        ''' failure copies the result set's message into ErrDes.
        ''' </summary>
        Public Overrides Function QueryData() As Boolean
            Dim ds As New DataResultSet, strCmd As String
            ' Single quotes in each key are doubled before being placed inside quoted literals.
            ' For example, FootID A'1 with FootTypeID 02 gives Where FootID='A''1' and
            ' FootTypeID='02'.
            strCmd = "Select * From " & TableName & " Where " & _
                    PKAry(0) & "='" & Replace(FootID, "'", "''") & "' and " & PKAry(1) & "='" & Replace(FootTypeID, "'", "''") & "'"
            If DataObj.GetRs(strCmd, ds) Then
                ' More than one matching row is treated the same as none, so the object is only
                ' filled from an unambiguous row.
                If ds.RowCount = 1 Then
                    ' The instance itself is handed to FillObject. The values it ends up holding
                    ' are whatever DataResultSet sets on it.
                    If ds.FillObject(Me) Then
                        Return True
                    Else
                        ErrDes = ds.ErrDes
                        Return False
                    End If
                Else
                    Return False
                End If
            Else
                Return False
            End If
        End Function

        Protected Overrides Sub InitSave()
            FieldsObj = New TBFieldCollection
            With FieldsObj
                ' Key and text columns send an empty string in place of Nothing as their current
                ' value, and pass the snapshot value unchanged.
                .AddField("FootID", IIf(IsNothing(mRecord.FootID), (""), mRecord.FootID), "", mOldRecord.FootID)
                .AddField("FootTypeID", IIf(IsNothing(mRecord.FootTypeID), (""), mRecord.FootTypeID), "", mOldRecord.FootTypeID)
                .AddField("EmpID_Foot", IIf(IsNothing(mRecord.EmpID_Foot), (""), mRecord.EmpID_Foot), "", mOldRecord.EmpID_Foot)
                ' The six date columns (Date_Foot, Date_Begin, Date_End, FinCheckDate,
                ' FinBillDate, CancDate) skip that substitution, so a Nothing date is passed to
                ' AddField as Nothing.
                .AddField("Date_Foot", mRecord.Date_Foot, "", mOldRecord.Date_Foot)
                .AddField("Date_Begin", mRecord.Date_Begin, "", mOldRecord.Date_Begin)
                .AddField("Date_End", mRecord.Date_End, "", mOldRecord.Date_End)
                .AddField("FootContent", IIf(IsNothing(mRecord.FootContent), (""), mRecord.FootContent), "", mOldRecord.FootContent)
                .AddField("FinCheckID", IIf(IsNothing(mRecord.FinCheckID), (""), mRecord.FinCheckID), "", mOldRecord.FinCheckID)
                .AddField("FinCheckDate", mRecord.FinCheckDate, "", mOldRecord.FinCheckDate)
                .AddField("FinCheckEmpID", IIf(IsNothing(mRecord.FinCheckEmpID), (""), mRecord.FinCheckEmpID), "", mOldRecord.FinCheckEmpID)
                .AddField("FinBillID", IIf(IsNothing(mRecord.FinBillID), (""), mRecord.FinBillID), "", mOldRecord.FinBillID)
                .AddField("FinBillDate", mRecord.FinBillDate, "", mOldRecord.FinBillDate)
                .AddField("FinBillEmpID", IIf(IsNothing(mRecord.FinBillEmpID), (""), mRecord.FinBillEmpID), "", mOldRecord.FinBillEmpID)
                .AddField("CancEmpID", IIf(IsNothing(mRecord.CancEmpID), (""), mRecord.CancEmpID), "", mOldRecord.CancEmpID)
                .AddField("CancDate", mRecord.CancDate, "", mOldRecord.CancDate)
                .AddField("CancReason", IIf(IsNothing(mRecord.CancReason), (""), mRecord.CancReason), "", mOldRecord.CancReason)
                .PKAry = PKAry
                .TableName = TableName
            End With
        End Sub

        ''' <summary>
        ''' Runs before a save. Only a new row gets Date_Foot, taken from the database server's
        ''' clock rather than the local machine; existing rows keep the value they already hold.
        ''' Because the value goes through the property setter, IsDirty is recomputed as well.
        ''' </summary>
        Public Overrides Sub SyncDataBeforeSave()
            If IsNew Then
                Date_Foot = DataObj.GetServerTime("")
            End If

        End Sub

#Region "Public Properties"
        Public Property FootID() As String
            Get
                Return mRecord.FootID
            End Get
            Set(ByVal Value As String)
                mRecord.FootID = Value
                ' Each setter writes one field and then compares the whole structure with the
                ' snapshot. Field-by-field equality means restoring the original value clears
                ' IsDirty, while Nothing and an empty string still count as different.
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'FootID As String

        Public Property FootTypeID() As String
            Get
                Return mRecord.FootTypeID
            End Get
            Set(ByVal Value As String)
                mRecord.FootTypeID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'FootTypeID As String

        Public Property EmpID_Foot() As String
            Get
                Return mRecord.EmpID_Foot
            End Get
            Set(ByVal Value As String)
                mRecord.EmpID_Foot = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'EmpID_Foot As String

        Public Property Date_Foot() As String
            Get
                Return mRecord.Date_Foot
            End Get
            Set(ByVal Value As String)
                mRecord.Date_Foot = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'Date_Foot As String

        Public Property Date_Begin() As String
            Get
                Return mRecord.Date_Begin
            End Get
            Set(ByVal Value As String)
                mRecord.Date_Begin = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'Date_Begin As String

        Public Property Date_End() As String
            Get
                Return mRecord.Date_End
            End Get
            Set(ByVal Value As String)
                mRecord.Date_End = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'Date_End As String

        Public Property FootContent() As String
            Get
                Return mRecord.FootContent
            End Get
            Set(ByVal Value As String)
                mRecord.FootContent = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'FootContent As String

        Public Property FinCheckID() As String
            Get
                Return mRecord.FinCheckID
            End Get
            Set(ByVal Value As String)
                mRecord.FinCheckID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'FinCheckID As String

        Public Property FinCheckDate() As String
            Get
                Return mRecord.FinCheckDate
            End Get
            Set(ByVal Value As String)
                mRecord.FinCheckDate = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'FinCheckDate As String

        Public Property FinCheckEmpID() As String
            Get
                Return mRecord.FinCheckEmpID
            End Get
            Set(ByVal Value As String)
                mRecord.FinCheckEmpID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'FinCheckEmpID As String

        Public Property FinBillID() As String
            Get
                Return mRecord.FinBillID
            End Get
            Set(ByVal Value As String)
                mRecord.FinBillID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'FinBillID As String

        Public Property FinBillDate() As String
            Get
                Return mRecord.FinBillDate
            End Get
            Set(ByVal Value As String)
                mRecord.FinBillDate = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'FinBillDate As String

        Public Property FinBillEmpID() As String
            Get
                Return mRecord.FinBillEmpID
            End Get
            Set(ByVal Value As String)
                mRecord.FinBillEmpID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'FinBillEmpID As String

        Public Property CancEmpID() As String
            Get
                Return mRecord.CancEmpID
            End Get
            Set(ByVal Value As String)
                mRecord.CancEmpID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'CancEmpID As String

        Public Property CancDate() As String
            Get
                Return mRecord.CancDate
            End Get
            Set(ByVal Value As String)
                mRecord.CancDate = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'CancDate As String

        Public Property CancReason() As String
            Get
                Return mRecord.CancReason
            End Get
            Set(ByVal Value As String)
                mRecord.CancReason = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'CancReason As String

#End Region

        ''' <summary>
        ''' Builds a prefix from empId followed by the server date as eight digits in yyyyMMdd
        ''' order. For empId E01 the prefix is E01 and then those eight digits. It passes this
        ''' table's name, the column FootID, the prefix and 3 to PubLib.StrGetSerialNo, and returns
        ''' that result unchanged. The date comes from the server, so callers on different machines
        ''' build the same prefix for the same employee on the same day.
        ''' </summary>
        Public Function GetMaxFootID(ByVal empId As String) As String
            Dim strSerial As String = ""
            Dim strToday As String
            strToday = DataObj.GetServerTime("yyyyMMdd")
            strSerial = PubLib.StrGetSerialNo(TableName, "FootID", empId & strToday, 3)
            Return strSerial
        End Function

    End Class
