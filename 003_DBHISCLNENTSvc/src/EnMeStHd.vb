' Maps one row of the Me_St_Hd table, keyed by InOutID, to a serializable entity that a service
' can load, check, number and save. The row is held in two copies of a value-type structure:
' mRecord holds the current values and mOldRecord the baseline taken by Backup, and every property
' setter recomputes IsDirty by comparing the two. QueryData fills the entity from the row matching
' InOutID. Save, on a service entry, first assigns an InOutID if it is empty and then runs
' Validate before calling the base save, and InitSave lists each column's new and old value. Other
' helpers read or write the BillFlag column directly and build new InOutID values in several
' formats.
Imports DB.Base.Data.Svc
Imports DB.Base.Pub
Imports DB.Base.AppGlobal.Svc
Imports System.Runtime.Serialization

<DataContract(name:="EnMeStHd", Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT")> _
Public Class EnMeStHd
	Inherits DBOperBase

	''' <summary>
	''' Both copies are data members, so the change-tracking baseline crosses the service boundary
	''' together with the current values.
	''' </summary>
	<DataMember()> _
	Private mRecord As New typMeStHd
	<DataMember()> _
	Private mOldRecord As New typMeStHd

	''' <summary>
	''' A structure, so assigning one record to another copies every field. Equals compares the
	''' records field by field, which the dirty check relies on.
	''' </summary>
	<DataContract(name:="typMeStHd", Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT")> _
	structure typMeStHd
		<DataMember()>dim InOutID as string
		<DataMember()>dim OrgID_Pl as string
		<DataMember()>dim Direct as Integer
		<DataMember()>dim InOutDate as string
		<DataMember()>dim InvPropID as string
		<DataMember()>dim EmpID_Make as string
		<DataMember()>dim EmpID_Check as string
		<DataMember()>dim Inver as string
		<DataMember()>dim OrgID_InOut as string
		<DataMember()>dim FromToPerson as string
		<DataMember()>dim EntID_Sup as string
		<DataMember()>dim SheetCode as string
		<DataMember()>dim Note as string
		<DataMember()>dim PaidAmount as Decimal
		<DataMember()>dim PaidFinFlag as boolean
		<DataMember()>dim OrgID_Pl_FullCode as string
		<DataMember()>dim OrgID_InOut_FullCode as string
		<DataMember()>dim TransDate1 as string
		<DataMember()>dim TransDate2 as string
		<DataMember()>dim BillFlag as boolean
		<DataMember()>dim AdjustID as string
		<DataMember()>dim BillType as Integer
		<DataMember()>dim InvoiceNo as string
		<DataMember()>dim InvoiceDate as string
	end structure
	
	''' <summary>
	''' Declares a one-column primary key, InOutID. QueryData reads PKAry(0) when it builds its
	''' WHERE clause, and InitSave passes PKAry on, so both depend on this setup.
	''' </summary>
	Public Sub New()
		TableName = "Me_St_Hd"
		ReDim PKAry(0)
		PKAry(0) = "InOutID"
		ReDim SelFieldAry(0)
		SelFieldAry(0) = "InOutID"
	End Sub
	''' <summary>
	''' VB string comparison treats Nothing and "" as equal, so a field that goes from unset to
	''' empty does not count as a difference.
	''' </summary>
	Public Function IsDiffOrgIDPl() As Boolean
		If mOldRecord.OrgID_Pl <> mRecord.OrgID_Pl Then
			Return True
		Else
			Return False
		End If
	End Function
	Public Function IsDiffInOutDate() As Boolean
		If mOldRecord.InOutDate <> mRecord.InOutDate Then
			Return True
		Else
			Return False
		End If
	End Function
	Public Function IsDiffDirect() As Boolean
		If mOldRecord.Direct <> mRecord.Direct Then
			Return True
		Else
			Return False
		End If
	End Function
	Public Function GetOldOrgIDPl() As String
		Return mOldRecord.OrgID_Pl
	End Function
	Public Function GetOldInOutDate() As String
		Return mOldRecord.InOutDate
	End Function
	Public Function GetOldDirect() As Integer
		Return mOldRecord.Direct
	End Function
	''' <summary>
	''' Copies the current InOutID into the baseline so that the ID no longer shows as a change.
	''' IsDirty keeps its previous value until the next property set.
	''' </summary>
	Public Function SetNoDiffNOInOutID() As Boolean
		mOldRecord.InOutID = mRecord.InOutID
	End Function
	''' <summary>
	''' Structure assignment copies the whole record, so later edits to mRecord leave this baseline
	''' unchanged.
	''' </summary>
	Public Overrides Sub Backup()
		mOldRecord = mRecord
	End Sub
	''' <summary>
	''' Copies the baseline back over the current values and clears IsDirty, which matches what the
	''' setters would compute for two equal records.
	''' </summary>
	Public Overrides Sub Restore()
		mRecord = mOldRecord
		IsDirty = False
	End Sub

	''' <summary>
	''' Checks run in order, and the first failure sets ErrDes and returns False. A Nothing string
	''' counts as "" here.
	''' </summary>
	Public Overrides Function Validate() As Boolean
		If InOutID = "" Then
			ErrDes = "库单号不为空！"
			Return False
		End If
        If OrgID_Pl = "" Then
            ErrDes = "库存地点为空！"
            Return False
        End If
        If InvPropID = "" Then
            ErrDes = "出入库事务为空！"
            Return False
        End If
		' For this InvPropID the entity is accepted once the three required fields are present,
		' and the org/supplier rule below is skipped.
		If InvPropID = "010303" Then
			'盘库--月结
			Return True
		End If
		' Only one of the two is needed. OrgID_InOut "" with EntID_Sup "S1" passes, and only both
		' empty fails.
		If OrgID_InOut = "" And EntID_Sup = "" Then
            ErrDes = "出入库机构为空！"
            Return False
        End If

        Return True
	End Function

	''' <summary>
	''' Runs only the first three checks of Validate(), so neither the special InvPropID exit nor
	''' the org/supplier rule applies.
	''' </summary>
	Public Overloads Function Validate(ByVal isDrugSales As Boolean) As Boolean

		If InOutID = "" Then
			ErrDes = "库单号不为空！"
			Return False
        End If
        If OrgID_Pl = "" Then
            ErrDes = "库存地点为空！"
            Return False
        End If
        If InvPropID = "" Then
            ErrDes = "出入库事务为空！"
            Return False
        End If

		Return True
	End Function
	''' <summary>
	''' Resets both records to all-Nothing/zero fields, so IsDiff* return False afterwards, and then
	''' resets the status flags.
	''' </summary>
	Public Overrides Sub Clear()
		mRecord = New typMeStHd
		mOldRecord = New typMeStHd
		ResetStatus()
	End Sub

	Public Overrides Function QueryData() As Boolean
		Dim Sql As String
		If IsSvcEntry Then
			SyncDataBeforeQuery()
		End If
		Dim ds As New DataResultSet
		' Doubling single quotes keeps the key inside the literal: O'B becomes 'O''B'.
		Sql = "Select * From " + TableName + " Where " + PKAry(0) + "='" + Replace(InOutID, "'", "''") + "'"
		If DataObj.GetRs(Sql, ds) Then
			' Zero or several matching rows return False without setting ErrDes. Only a FillObject
			' failure reports an error text.
			If ds.RowCount = 1 Then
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

	''' <summary>
	''' Each column gets the current value, a third argument that depends on its type ("" for
	''' strings, MinValue for numbers and flags), and the baseline value. Most strings are replaced
	''' by "" when Nothing, but InOutDate, TransDate1, TransDate2 and InvoiceDate are passed as they
	''' are.
	''' </summary>
	Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            .AddField("InOutID", IIf(IsNothing(mRecord.InOutID), "", mRecord.InOutID), "", mOldRecord.InOutID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("OrgID_Pl", IIf(IsNothing(mRecord.OrgID_Pl), "", mRecord.OrgID_Pl), "", mOldRecord.OrgID_Pl, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("Direct", mRecord.Direct, Integer.MinValue, mOldRecord.Direct, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("InOutDate", mRecord.InOutDate, "", mOldRecord.InOutDate, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("InvPropID", IIf(IsNothing(mRecord.InvPropID), "", mRecord.InvPropID), "", mOldRecord.InvPropID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("EmpID_Make", IIf(IsNothing(mRecord.EmpID_Make), "", mRecord.EmpID_Make), "", mOldRecord.EmpID_Make, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("EmpID_Check", IIf(IsNothing(mRecord.EmpID_Check), "", mRecord.EmpID_Check), "", mOldRecord.EmpID_Check, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("Inver", iif(IsNothing(mRecord.Inver),"",mRecord.Inver), "", mOldRecord.Inver, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("OrgID_InOut", iif(IsNothing(mRecord.OrgID_InOut),"",mRecord.OrgID_InOut), "", mOldRecord.OrgID_InOut, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("FromToPerson", iif(IsNothing(mRecord.FromToPerson),"",mRecord.FromToPerson), "", mOldRecord.FromToPerson, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("EntID_Sup", IIf(IsNothing(mRecord.EntID_Sup), "", mRecord.EntID_Sup), "", mOldRecord.EntID_Sup, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("SheetCode", IIf(IsNothing(mRecord.SheetCode), "", mRecord.SheetCode), "", mOldRecord.SheetCode, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("PaidAmount", mRecord.PaidAmount, Decimal.MinValue, mOldRecord.PaidAmount, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("PaidFinFlag", mRecord.PaidFinFlag, Integer.MinValue, mOldRecord.PaidFinFlag, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("OrgID_Pl_FullCode", iif(IsNothing(mRecord.OrgID_Pl_FullCode),"",mRecord.OrgID_Pl_FullCode), "", mOldRecord.OrgID_Pl_FullCode, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("OrgID_InOut_FullCode", iif(IsNothing(mRecord.OrgID_InOut_FullCode),"",mRecord.OrgID_InOut_FullCode), "", mOldRecord.OrgID_InOut_FullCode, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("TransDate1", mRecord.TransDate1, "", mOldRecord.TransDate1, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("TransDate2", mRecord.TransDate2, "", mOldRecord.TransDate2, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("BillFlag", mRecord.BillFlag, Integer.MinValue, mOldRecord.BillFlag, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("AdjustID", iif(IsNothing(mRecord.AdjustID),"",mRecord.AdjustID), "", mOldRecord.AdjustID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("BillType", mRecord.BillType, Integer.MinValue, mOldRecord.BillType, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("InvoiceNo", iif(IsNothing(mRecord.InvoiceNo),"",mRecord.InvoiceNo), "", mOldRecord.InvoiceNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("InvoiceDate", mRecord.InvoiceDate, "", mOldRecord.InvoiceDate, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            ' The key list and table name are attached to the same collection, so the column list,
            ' key and table stay together.
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub
    ''' <summary>
    ''' The order matters: SyncDataBeforeSave can fill an empty InOutID, which Validate would
    ''' otherwise reject. Outside a service entry neither step runs, and MyBase.Save is reached
    ''' directly.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Validate() = False Then Return False
        End If
        Return MyBase.Save
    End Function
	''' <summary>
	''' Reads OrgID_Pl and InvPropID as they are at this moment, so both must be set before Save.
	''' Assigning InOutID goes through its setter and updates IsDirty.
	''' </summary>
	Public Overrides Sub SyncDataBeforeSave()
		If InOutID = "" Then
			InOutID = GetNextInOutID(OrgID_Pl, InvPropID)
		End If
	End Sub

	''' <summary>
	''' Like every setter below, this one compares the whole record with the baseline. Setting a
	''' field back to its backed-up value clears IsDirty if all other fields also match.
	''' </summary>
	Public Property InOutID() As string
		Get
			InOutID = mRecord.InOutID
		End Get
		Set(ByVal Value As string)
			mRecord.InOutID = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property
	Public Property OrgID_Pl() As string
		Get
			OrgID_Pl = mRecord.OrgID_Pl
		End Get
		Set(ByVal Value As string)
			mRecord.OrgID_Pl = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property
	Public Property Direct() As integer
		Get
			Direct = mRecord.Direct
		End Get
		Set(ByVal Value As integer)
			mRecord.Direct = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property
	Public Property InOutDate() As string
		Get
			InOutDate = mRecord.InOutDate
		End Get
		Set(ByVal Value As string)
			mRecord.InOutDate = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property
	Public Property InvPropID() As string
		Get
			InvPropID = mRecord.InvPropID
		End Get
		Set(ByVal Value As string)
			mRecord.InvPropID = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property
	Public Property EmpID_Make() As string
		Get
			EmpID_Make = mRecord.EmpID_Make
		End Get
		Set(ByVal Value As string)
			mRecord.EmpID_Make = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property
	Public Property EmpID_Check() As string
		Get
			EmpID_Check = mRecord.EmpID_Check
		End Get
		Set(ByVal Value As string)
			mRecord.EmpID_Check = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property

    Public Property Inver() As String
        Get
            Inver = mRecord.Inver
        End Get
        Set(ByVal Value As String)
            mRecord.Inver = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    Public Property OrgID_InOut() As String
        Get
            OrgID_InOut = mRecord.OrgID_InOut
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_InOut = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    Public Property FromToPerson() As string
		Get
			FromToPerson = mRecord.FromToPerson
		End Get
		Set(ByVal Value As String)
			mRecord.FromToPerson = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property
	Public Property EntID_Sup() As string
		Get
			EntID_Sup = mRecord.EntID_Sup
		End Get
		Set(ByVal Value As String)
			mRecord.EntID_Sup = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property

    Public Property SheetCode() As String
        Get
            SheetCode = mRecord.SheetCode
        End Get
        Set(ByVal Value As String)
            mRecord.SheetCode = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    Public Property Note() As string
		Get
			Note = mRecord.Note
		End Get
		Set(ByVal Value As String)
			mRecord.Note = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property
	Public Property PaidAmount() As Decimal
		Get
			PaidAmount = mRecord.PaidAmount
		End Get
		Set(ByVal Value As Decimal)
			mRecord.PaidAmount = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property
	Public Property PaidFinFlag() As boolean
		Get
			PaidFinFlag = mRecord.PaidFinFlag
		End Get
		Set(ByVal Value As boolean)
			mRecord.PaidFinFlag = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property
	Public Property OrgID_Pl_FullCode() As String
		Get
			OrgID_Pl_FullCode = mRecord.OrgID_Pl_FullCode
		End Get
		Set(ByVal Value As String)
			mRecord.OrgID_Pl_FullCode = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property
	Public Property OrgID_InOut_FullCode() As String
		Get
			OrgID_InOut_FullCode = mRecord.OrgID_InOut_FullCode
		End Get
		Set(ByVal Value As String)
			mRecord.OrgID_InOut_FullCode = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property

    Public Property TransDate1() As String
        Get
            TransDate1 = mRecord.TransDate1
        End Get
        Set(ByVal Value As String)
            mRecord.TransDate1 = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property TransDate2() As String
        Get
            TransDate2 = mRecord.TransDate2
        End Get
        Set(ByVal Value As String)
            mRecord.TransDate2 = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property BillFlag() As Boolean
        Get
            Return mRecord.BillFlag
        End Get
        Set(ByVal Value As Boolean)
            mRecord.BillFlag = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    Public Property AdjustID() As string
		Get
			AdjustID = mRecord.AdjustID
		End Get
		Set(ByVal Value As String)
			mRecord.AdjustID = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property
	Public Property BillType() As integer
		Get
			BillType = mRecord.BillType
		End Get
		Set(ByVal Value As integer)
			mRecord.BillType = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property
	Public Property InvoiceNo() as string
		Get
			InvoiceNo = mRecord.InvoiceNo
		End Get
		Set(ByVal Value As String)
			mRecord.InvoiceNo = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property
	Public Property InvoiceDate() as string
		Get
			InvoiceDate = mRecord.InvoiceDate
		End Get
		Set(ByVal Value As String)
			mRecord.InvoiceDate = Value
			IsDirty = Not(mOldRecord.Equals(mRecord))
		End Set
	End Property

    ''' <summary>
    ''' Query failure, no row, DBNull and 0 all return False, so a False result does not tell these
    ''' cases apart. Any nonzero stored value gives True.
    ''' </summary>
    Public Function GetBillFlag(ByVal sInOutID As String) As Boolean
        Dim ds As New DataResultSet
        Dim sSql As String = "Select BillFlag From Me_St_Hd  Where INOUTID='" & Replace(sInOutID, "'", "''") & "'"
        If DataObj.GetRs(sSql, ds) = False Then
            Return False
        End If
        If ds.RowCount = 0 Then Return False

        If IsDBNull(ds("BillFlag")) Then
            Return False
        ElseIf ds("BillFlag") <> 0 Then
            Return True
        End If

        Return False
    End Function

    Public Function SetBillFlag(ByVal sInOutID As String, ByVal intFlag As Integer) As Boolean
        Dim intTmp As Integer

        Dim ds As New DataResultSet
        ' Any nonzero flag is stored as 1. For example 5 and -1 both become 1.
        If intFlag = 0 Then
            intTmp = 0
        Else
            intTmp = 1
        End If
        ' The statement goes through GetRs. True means the call succeeded, whether or not a row
        ' matched sInOutID.
        Dim sSql As String = "UpDate Me_St_Hd Set BillFlag='" & intTmp & "' Where INOUTID='" & Replace(sInOutID, "'", "''") & "'"
        If DataObj.GetRs(sSql, ds) = False Then
            Return False
        End If
        Return True
    End Function
	''' <summary>
	''' 不同设置OrgID_Pl与InvPropID的
	''' </summary>
	''' <returns></returns>
	Public Function GetNextInOutID() As String
		' The prefix is the current operator's ID followed by the server date as yyyyMMdd. The
		' serial itself comes from PubLib.StrGetSerialNo, with 6 passed as the serial length.
		Dim sGenKey As String
		sGenKey = gApp.GetClientAppData(Me.ClientID).gOperID & DataObj.GetServerTime("yyyyMMdd")
		Return PubLib.StrGetSerialNo("Me_St_Hd","InOutID",sGenKey,6)
	End Function
    ''' <summary>
    ''' 获取下一库单号，有不同设置OrgID_Pl与InvPropID,由类负责更新序列号
    ''' </summary>
    ''' <param name="strOrgID"></param>
    ''' <param name="strInvPropID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
	Public Function GetNextInOutID(ByVal strOrgID As String, ByVal strInvPropID As String) As String
		Dim GenKey As String
		' The prefix is "org-prop-". For OrgID "A1" and InvPropID "P2" it is "A1-P2-", followed by
		' a serial from StrGetSerialNo with length 6.
		GenKey = strOrgID + "-" + strInvPropID + "-"
        Return PubLib.StrGetSerialNo("Me_St_Hd", "InOutID", GenKey, 6)
	End Function
	Public Function GetNextInOutID(ByVal strOrgID As String, ByVal strInvPropID As String, ByVal strDate As String) As String
		Dim GenKey As String
		Dim GenTime As String
		GenKey = ""
		GenTime = ""
		' The year is cut to its last two digits, while month, day, hour, minute and second are
		' not zero-padded. So hour 1 minute 23 and hour 12 minute 3 both give "123". CDate throws
		' if strDate cannot be converted, and Substring(2, 2) needs a year of at least four
		' digits.
		GenTime = CDate(strDate).Year.ToString.Substring(2, 2) & CDate(strDate).Month.ToString & CDate(strDate).Day.ToString & CDate(strDate).Hour & CDate(strDate).Minute & CDate(strDate).Second
		GenKey = strOrgID + "-" + strInvPropID + "-"
		' Rnd lies in [0, 1), so the suffix is 1 to 100000, also unpadded. A candidate already in
		' the table is drawn again.
		Dim sNewID As String
		Dim ds As DataResultSet
		Do
			sNewID = GenKey + GenTime + CInt(Int(100000 * Rnd() + 1)).ToString
			ds = New DataResultSet
			' The lookup is parameterized with the candidate. If the query itself fails, the loop
			' ends and the last candidate is returned without a uniqueness check.
			If DataObj.GetRs("Select InOutID From Me_St_Hd Where InOutID=" & DataObj.ParamName(0), ds, sNewID) = False Then Exit Do
		Loop While ds.RowCount > 0
		Return sNewID
	End Function
	''' <summary>
	''' Derives the next ID from an existing one through PubLib.StrGetNextID, with length 6. No
	''' table lookup is made here.
	''' </summary>
	Public Function GetNextInOutID(ByVal strInOutID As String) As String
		Return PubLib.StrGetNextID(strInOutID, 6)
	End Function
	''' <summary>
	''' Obj is ByRef, so when the caller passes Nothing its variable receives the new instance. The
	''' private records of another instance of the same class are reachable here.
	''' </summary>
	Public Sub CloneMe(ByRef Obj As EnMeStHd)
		If Obj Is Nothing Then
			Obj = New EnMeStHd
		End If

		' Clear runs first because it resets the status flags. The flags are then copied from this
		' object so that the clone ends with the same IsNew, IsDirty and IsDeleted.
		Obj.Clear()
		Obj.Parent = Parent
		With Obj
			' Structure copies, so edits to the clone's records do not affect this object's
			' records.
			.mRecord = mRecord
			.mOldRecord = mOldRecord
			.IsNew = IsNew
			.IsDirty = IsDirty
			.IsDeleted = IsDeleted
		End With
	End Sub
End Class
