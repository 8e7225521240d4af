' Represents one row of the Pai_Pay_Paymode table as a serializable entity whose key is the pair
' PayID and PayModeID. Property setters write into mRecord and recompute IsDirty by comparing it
' with the mOldRecord snapshot. Backup takes that snapshot and Restore rolls back to it. QueryData
' loads the row by its key through DataObj and FillObject, while Save passes to the base class a
' field collection that InitSave builds from both records. When IsSvcEntry is set, client data is
' synchronised before the query and before the save, so those sync calls must stay ahead of any
' key or field reads.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
Imports DB.Base.Pub.Svc

<DataContract([Namespace]:="http://contracts.example/DB.HIS.CLN.ENT", Name:="EnPaiPayPaymode")> _
Public Class EnPaiPayPaymode
	Inherits DBOperBase
#Region " 定义属性和字段 "
	<DataContract([Namespace]:="http://contracts.example/DB.HIS.CLN.ENT", Name:="typPaiPayPaymode")> _
	Public Structure typPaiPayPaymode
		<DataMember()> Dim PayID As String
		<DataMember()> Dim PayModeID As String
		<DataMember()> Dim Amount As Decimal
		<DataMember()> Dim PayModeNo As String
		<DataMember()> Dim BankName As String
		<DataMember()> Dim AccountNo As String
		<DataMember()> Dim EntName As String
		<DataMember()> Dim Note As String
		<DataMember()> Dim CardNo As String
		<DataMember()> Dim SysTraceNo As String
		<DataMember()> Dim BankNo As String
		<DataMember()> Dim CashRegNo As String
		<DataMember()> Dim TerminalID As String
		<DataMember()> Dim TransDate As String
		<DataMember()> Dim TransTime As String
	End Structure

	''' <summary>
	''' Current values; both this and the snapshot below are data members, so the pair is serialized
	''' together with the entity.
	''' </summary>
	<DataMember()> Private mRecord As typPaiPayPaymode
	''' <summary>
	''' Snapshot of the values at the last Backup; every setter compares against it, and InitSave
	''' passes its fields as the old values.
	''' </summary>
	<DataMember()> Private mOldRecord As typPaiPayPaymode
#End Region

#Region " 属性定义 "
	Public Property PayID As String
		Get
			Return mRecord.PayID
		End Get
		Set(ByVal Value As String)
			mRecord.PayID = Value
			' Compares the whole structure, not just this field, so setting PayID back to its
			' snapshot value clears IsDirty only if every other field also matches; each setter
			' below repeats this rule.
			IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property PayModeID As String
		Get
			Return mRecord.PayModeID
		End Get
		Set(ByVal Value As String)
			mRecord.PayModeID = Value
			IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property Amount As Decimal
		Get
			Return mRecord.Amount
		End Get
		Set(ByVal Value As Decimal)
			mRecord.Amount = Value
			IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property PayModeNo As String
		Get
			Return mRecord.PayModeNo
		End Get
		Set(ByVal Value As String)
			mRecord.PayModeNo = Value
			IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property BankName As String
		Get
			Return mRecord.BankName
		End Get
		Set(ByVal Value As String)
			mRecord.BankName = Value
			IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property AccountNo As String
		Get
			Return mRecord.AccountNo
		End Get
		Set(ByVal Value As String)
			mRecord.AccountNo = Value
			IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property EntName As String
		Get
			Return mRecord.EntName
		End Get
		Set(ByVal Value As String)
			mRecord.EntName = Value
			IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property Note As String
		Get
			Return mRecord.Note
		End Get
		Set(ByVal Value As String)
			mRecord.Note = Value
			IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property CardNo As String
		Get
			Return mRecord.CardNo
		End Get
		Set(ByVal Value As String)
			mRecord.CardNo = Value
			IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property SysTraceNo As String
		Get
			Return mRecord.SysTraceNo
		End Get
		Set(ByVal Value As String)
			mRecord.SysTraceNo = Value
			IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property BankNo As String
		Get
			Return mRecord.BankNo
		End Get
		Set(ByVal Value As String)
			mRecord.BankNo = Value
			IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property CashRegNo As String
		Get
			Return mRecord.CashRegNo
		End Get
		Set(ByVal Value As String)
			mRecord.CashRegNo = Value
			IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property TerminalID As String
		Get
			Return mRecord.TerminalID
		End Get
		Set(ByVal Value As String)
			mRecord.TerminalID = Value
			IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property TransDate As String
		Get
			Return mRecord.TransDate
		End Get
		Set(ByVal Value As String)
			mRecord.TransDate = Value
			IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property TransTime As String
		Get
			Return mRecord.TransTime
		End Get
		Set(ByVal Value As String)
			mRecord.TransTime = Value
			IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property
#End Region

#Region "定义在抽象基类中的虚属性译码"
	Public Sub New()
		TableName = "Pai_Pay_Paymode"
		'construct object primary key string array
		ReDim PKAry(1)
		PKAry(0) = "PayID"
		PKAry(1) = "PayModeID"
		'construct object select all support field string array
		ReDim SelFieldAry(1)
		SelFieldAry(0) = "PayID"
		SelFieldAry(1) = "PayModeID"
	End Sub

	Public Overrides Sub Backup()
		' Structure assignment copies the values, so later setter changes to mRecord leave the
		' snapshot as it was.
		mOldRecord = mRecord
	End Sub

	Public Overrides Sub Restore()
		mRecord = mOldRecord
		' Restoring makes mRecord equal to the snapshot again, so the flag is cleared directly
		' rather than recomputed.
		IsDirty = False
	End Sub

	Public Overrides Function Validate() As Boolean
		Return True
	End Function

	Public Overrides Sub Clear()
		' Nothing converted to the structure yields default fields: Nothing strings and an Amount
		' of zero.
		mRecord = CType(Nothing, typPaiPayPaymode)
		mOldRecord = CType(Nothing, typPaiPayPaymode)
		ResetStatus()
	End Sub

	Public Overrides Function QueryData() As Boolean
		Dim strSql As String
		Dim RsObj As New DataResultSet

		'if svcEntry=true then sync the client side data with the entity memeber data.
		If IsSvcEntry = True Then
			SyncDataBeforeQuery()
		End If

		' Single quotes in key values are doubled before they go into the statement, so a PayID of
		' A'1 is sent as 'A''1'.
		strSql = "Select * From " + TableName + " Where " + PKAry(0) + "='" + Replace(PayID, "'", "''") + "' and " + PKAry(1) + "='" + Replace(PayModeID, "'", "''") + "'"
		If DataObj.GetRs(strSql, RsObj) = False Then
			Return False
		Else
			' Zero or several matching rows both return False without setting ErrDes; only a
			' FillObject failure copies an error description.
			If RsObj.RowCount = 1 Then
				If RsObj.FillObject(Me) = True Then
					Return True
				Else
					ErrDes = RsObj.ErrDes
					Return False
				End If
			Else
				Return False
			End If
		End If
	End Function

	Protected Overrides Sub InitSave()
		Dim w_tb As TBFieldCollection

		' A new collection is built on every call, so fields added by an earlier save are not
		' carried over.
		FieldsObj = New TBFieldCollection
		w_tb = FieldsObj
		' Nothing strings are sent as empty strings; the third argument is the field default,
		' empty here and Decimal.MinValue for Amount, and the fourth is the snapshot value.
		w_tb.AddField("PayID", IIf(IsNothing(mRecord.PayID) = True, "", mRecord.PayID), "", mOldRecord.PayID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
		w_tb.AddField("PayModeID", IIf(IsNothing(mRecord.PayModeID) = True, "", mRecord.PayModeID), "", mOldRecord.PayModeID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
		w_tb.AddField("Amount", mRecord.Amount, Decimal.MinValue, mOldRecord.Amount, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
		w_tb.AddField("PayModeNo", IIf(IsNothing(mRecord.PayModeNo) = True, "", mRecord.PayModeNo), "", mOldRecord.PayModeNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
		w_tb.AddField("BankName", IIf(IsNothing(mRecord.BankName) = True, "", mRecord.BankName), "", mOldRecord.BankName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
		w_tb.AddField("AccountNo", IIf(IsNothing(mRecord.AccountNo) = True, "", mRecord.AccountNo), "", mOldRecord.AccountNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
		w_tb.AddField("EntName", IIf(IsNothing(mRecord.EntName) = True, "", mRecord.EntName), "", mOldRecord.EntName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
		w_tb.AddField("Note", IIf(IsNothing(mRecord.Note) = True, "", mRecord.Note), "", mOldRecord.Note, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
		w_tb.AddField("CardNo", IIf(IsNothing(mRecord.CardNo) = True, "", mRecord.CardNo), "", mOldRecord.CardNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
		w_tb.AddField("SysTraceNo", IIf(IsNothing(mRecord.SysTraceNo) = True, "", mRecord.SysTraceNo), "", mOldRecord.SysTraceNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
		w_tb.AddField("BankNo", IIf(IsNothing(mRecord.BankNo) = True, "", mRecord.BankNo), "", mOldRecord.BankNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
		w_tb.AddField("CashRegNo", IIf(IsNothing(mRecord.CashRegNo) = True, "", mRecord.CashRegNo), "", mOldRecord.CashRegNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
		w_tb.AddField("TerminalID", IIf(IsNothing(mRecord.TerminalID) = True, "", mRecord.TerminalID), "", mOldRecord.TerminalID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
		w_tb.AddField("TransDate", IIf(IsNothing(mRecord.TransDate) = True, "", mRecord.TransDate), "", mOldRecord.TransDate, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
		w_tb.AddField("TransTime", IIf(IsNothing(mRecord.TransTime) = True, "", mRecord.TransTime), "", mOldRecord.TransTime, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
		' The collection is given the same key array and table name that the constructor set.
		w_tb.PKAry = PKAry
		w_tb.TableName = TableName
		w_tb = Nothing
	End Sub

	Public Overrides Function Save() As Boolean
		'if svcEntry=true then sync the client side data with the entity memeber data.
		If IsSvcEntry = True Then
			SyncDataBeforeSave()
			'Validate the input data before save
			If Validate() = False Then
				Return False
			End If
		End If
		Return MyBase.Save()
	End Function
#End Region
End Class
