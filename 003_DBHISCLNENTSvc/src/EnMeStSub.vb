' Represents one row of the Me_St_Sub table, keyed by InOutID and RowNo, as a serializable
' data-contract entity built on DBOperBase. Two copies of the row structure are kept: mRecord
' holds the current values and mOldRecord the values from the last load or Backup, and every
' property setter compares the two to set IsDirty. QueryData loads one row and snapshots it with
' Backup, the GetOld, IsDiff and Diff helpers let callers compare old and new values, and InitSave
' hands both snapshots to the base Save as a field collection. SelectDataFrom returns all rows of
' one InOutID joined to item details, and CalOneOfPQA fills in the missing one of price, quantity
' and amount.
Imports System.Runtime.Serialization
Imports DB.Base.Pub.Svc
Imports DB.Base.Data.Svc

<DataContractAttribute([Namespace]:="http://contracts.example/DB.HIS.CLN.ENT", Name:="EnMeStSub")> _
Public Class EnMeStSub
	Inherits DBOperBase									'Class Based On Class DBOperBase , Must Have

	''' <summary>
	''' The structure is its own data contract, so the private snapshot fields below can be
	''' serialized as members of EnMeStSub.
	''' </summary>
	<DataContractAttribute([Namespace]:="http://contracts.example/DB.HIS.CLN.ENT", Name:="typMeStSub")> _
	Structure typMeStSub
		<DataMemberAttribute()> Public InOutID As String
		<DataMemberAttribute()> Public RowNo As Integer
		<DataMemberAttribute()> Public ItemID As String
		<DataMemberAttribute()> Public BatchCode As String
		<DataMemberAttribute()> Public Quantity As Decimal
		<DataMemberAttribute()> Public UnitName As String
		<DataMemberAttribute()> Public UnitQuantity As Decimal
		<DataMemberAttribute()> Public Factor As Decimal
		<DataMemberAttribute()> Public RetailFactor As Decimal
		<DataMemberAttribute()> Public CalMethod As String
		<DataMemberAttribute()> Public CalFlag As Boolean
		<DataMemberAttribute()> Public OutQuantity As Decimal
		<DataMemberAttribute()> Public CostPrice As Decimal
		<DataMemberAttribute()> Public CostAmount As Decimal
		<DataMemberAttribute()> Public WholesalesPrice As Decimal
		<DataMemberAttribute()> Public WholesalesAmount As Decimal
		<DataMemberAttribute()> Public SalesPrice As Decimal
		<DataMemberAttribute()> Public SalesAmount As Decimal
		<DataMemberAttribute()> Public PaidAmount As Decimal
		<DataMemberAttribute()> Public AdjustNo As String
		<DataMemberAttribute()> Public MfgDate As String
		<DataMemberAttribute()> Public InValidDate As String
		<DataMemberAttribute()> Public Note As String
		<DataMemberAttribute()> Public RelSheetID As String
		<DataMemberAttribute()> Public RelSheetRowNo As Integer
		<DataMemberAttribute()> Public SummNote As String
		<DataMemberAttribute()> Public InvoiceNo As String
		<DataMemberAttribute()> Public RelInOutID As String
		<DataMemberAttribute()> Public RelRowNo As Integer
		<DataMemberAttribute()> Public DisCount As Decimal
		<DataMemberAttribute()> Public StoreQuantity As Decimal
		<DataMemberAttribute()> Public BatchNote As String
		<DataMemberAttribute()> Public BatchIsCalcFlag As Boolean
		<DataMemberAttribute()> Public IsChecked As Boolean
		''' <summary>
		''' These last four members are not in InitSave's field list. ItemName and ItemSpec match
		''' the DT_ITEM columns that SelectDataFrom adds through its join.
		''' </summary>
		<DataMemberAttribute()> Public ItemName As String
		<DataMemberAttribute()> Public ItemSpec As String
		<DataMemberAttribute()> Public EntName As String
		<DataMemberAttribute()> Public QualificationCode As String
	End Structure


	'Begin Private Member
	<DataMember()> Private mRecord As New typMeStSub				'Define Record Structure
	''' <summary>
	''' Both snapshots carry DataMember, so the old values travel with the current ones when the
	''' object is serialized, and the comparisons that set IsDirty and the IsDiff and Diff helpers
	''' still have old values to use on the other side.
	''' </summary>
	<DataMember()> Private mOldRecord As New typMeStSub				'Define Record Structure
	'End Private Member

	Public Sub New()
		' TableName and PKAry are inherited; QueryData builds its WHERE clause from PKAry(0) and
		' PKAry(1), and InitSave copies both onto the field collection.
		Me.TableName = "Me_St_Sub"
		' ReDim with upper bound 1 makes a two-element array, one slot for each part of the
		' composite key.
		ReDim PKAry(1)
		PKAry(0) = "InOutID"
		PKAry(1) = "RowNo"
		' SelFieldAry is filled with the same two key columns as PKAry.
		ReDim SelFieldAry(1)
		SelFieldAry(0) = "InOutID"
		SelFieldAry(1) = "RowNo"
	End Sub

	'Begin Property Define
	Public Property ItemName() As String
		Get
			Return mRecord.ItemName
		End Get
		Set(ByVal Value As String)
			mRecord.ItemName = Value
			' ValueType.Equals compares every field of the two structures, so IsDirty stays true
			' while any field differs from the snapshot, and it turns false again if all changed
			' values are set back to their old ones. The same line appears in every setter below.
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property ItemSpec() As String
		Get
			Return mRecord.ItemSpec
		End Get
		Set(ByVal Value As String)
			mRecord.ItemSpec = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property EntName() As String
		Get
			Return mRecord.EntName
		End Get
		Set(ByVal Value As String)
			mRecord.EntName = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property QualificationCode() As String
		Get
			Return mRecord.QualificationCode
		End Get
		Set(ByVal Value As String)
			mRecord.QualificationCode = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property
	'End Property Define

	'Begin User Function
	'数量
	Public Function GetOldNewDiffQuant() As Decimal
		' Old minus new: with an old Quantity of 10 and a new one of 7 this returns 3.
		GetOldNewDiffQuant = mOldRecord.Quantity - mRecord.Quantity
	End Function
	'数量相减
	Public Function GetNewOLdDiffQuant() As Decimal
		' New minus old, the negative of GetOldNewDiffQuant: old 10 and new 7 give -3.
		GetNewOLdDiffQuant = mRecord.Quantity - mOldRecord.Quantity
	End Function
	Public Function DiffCAmount() As Decimal
		' The three Diff functions return new minus old for cost, wholesale and sales amount;
		' after Backup or Clear both snapshots match and each returns 0.
		DiffCAmount = mRecord.CostAmount - mOldRecord.CostAmount
	End Function
	Public Function DiffWAmount() As Decimal
		DiffWAmount = mRecord.WholesalesAmount - mOldRecord.WholesalesAmount
	End Function
	Public Function DiffSAmount() As Decimal
		DiffSAmount = mRecord.SalesAmount - mOldRecord.SalesAmount
	End Function

	''' <summary>
	''' The function result is only assigned when the values differ; otherwise it falls through to
	''' the Boolean default, False. The four IsDiff functions below work the same way.
	''' </summary>
	Public Function IsDiffItemID() As Boolean
		' A string comparison with <> in Visual Basic treats Nothing and an empty string as equal,
		' so changing ItemID from Nothing to "" does not count as a difference.
		If mOldRecord.ItemID <> mRecord.ItemID Then
			Return True
		End If
	End Function
	Public Function IsDiffBatch() As Boolean
		If mOldRecord.BatchCode <> mRecord.BatchCode Then
			Return True
		End If
	End Function
	Public Function IsDiffRelSheetID() As Boolean
		If mOldRecord.RelSheetID <> mRecord.RelSheetID Then
			Return True
		End If
	End Function
	Public Function IsDiffRelSheetRowNo() As Boolean
		If mOldRecord.RelSheetRowNo <> mRecord.RelSheetRowNo Then
			Return True
		End If
	End Function
	Public Function IsDiffUnitName() As Boolean
		If mOldRecord.UnitName <> mRecord.UnitName Then
			Return True
		End If
	End Function
	''' <summary>
	''' The GetOld functions return the snapshot values, which are the values from the last
	''' QueryData, Backup or Clear, not the current ones.
	''' </summary>
	Public Function GetOldItemID() As String
		Return mOldRecord.ItemID
	End Function
	Public Function GetOldBatch() As String
		Return mOldRecord.BatchCode
	End Function
	Public Function GetOldQuant() As Decimal
		Return mOldRecord.Quantity
	End Function
	''' <summary>
	''' Despite the name, returns the old cost amount; GetOldWQuant and GetOldSQuant likewise return
	''' the old wholesale and sales amounts.
	''' </summary>
	Public Function GetOldCQuant() As Decimal
		Return mOldRecord.CostAmount
	End Function
	Public Function GetOldWQuant() As Decimal
		Return mOldRecord.WholesalesAmount
	End Function
	Public Function GetOldSQuant() As Decimal
		Return mOldRecord.SalesAmount
	End Function
	Public Function GetOldRelSheetID() As String
		Return mOldRecord.RelSheetID
	End Function
	Public Function GetOldRelSheetRowNo() As Integer
		Return mOldRecord.RelSheetRowNo
	End Function

	'根据传入的参数,返回需要的值:单价,数量,金额
	Public Function CalOneOfPQA(Optional ByVal sPrice As Decimal = 0, Optional ByVal sQuantity As Decimal = 0, Optional ByVal sAmount As Decimal = 0) As Decimal()
		' New Decimal(2) makes three elements. Index 0 is price, 1 is quantity and 2 is amount,
		' and aryreturn refers to the same array as the function result.
		CalOneOfPQA = New Decimal(2) {}
		Dim aryreturn() As Decimal
		aryreturn = CalOneOfPQA
		' A zero argument means that value is unknown, so the number of nonzero arguments picks
		' the branch.
		If sPrice = 0 And sQuantity = 0 And sAmount = 0 Then
			aryreturn(0) = 0
			aryreturn(1) = 0
			aryreturn(2) = 0
		ElseIf (sPrice <> 0 And sQuantity = 0 And sAmount = 0) Or (sPrice = 0 And sQuantity <> 0 And sAmount = 0) Or (sPrice = 0 And sQuantity = 0 And sAmount <> 0) Then
			aryreturn(0) = sPrice
			aryreturn(1) = sQuantity
			aryreturn(2) = sAmount
		ElseIf sPrice <> 0 And sQuantity <> 0 And sAmount = 0 Then '单价*数量=金额
			aryreturn(0) = sPrice
			aryreturn(1) = sQuantity
			aryreturn(2) = sPrice * sQuantity
		ElseIf sPrice <> 0 And sQuantity = 0 And sAmount <> 0 Then '单价,金额-->数量
			aryreturn(0) = sPrice
			aryreturn(1) = sAmount / sPrice
			aryreturn(2) = sAmount
		ElseIf sPrice = 0 And sQuantity <> 0 And sAmount <> 0 Then '数量,金额-->单价
			aryreturn(0) = sAmount / sQuantity
			aryreturn(1) = sQuantity
			aryreturn(2) = sAmount
		ElseIf sPrice <> 0 And sQuantity <> 0 And sAmount <> 0 Then '已经有计算完成的了
			' When all three are given and do not agree, for example 2, 3 and 7, the inputs are
			' still returned unchanged. The only sign of the mismatch is the message left in
			' ErrDes, which the caller must check.
			If sPrice * sQuantity <> sAmount Then
				ErrDes = "价格*数量=金额表达式不成立,请检查原因!"
				aryreturn(0) = sPrice
				aryreturn(1) = sQuantity
				aryreturn(2) = sAmount
			Else
				aryreturn(0) = sPrice
				aryreturn(1) = sQuantity
				aryreturn(2) = sAmount
			End If
		End If
		Return aryreturn
	End Function
	Public Function SetNoDiffNOInOutID() As Boolean
		' Copies the current InOutID into the snapshot, so a changed document ID no longer counts
		' as a difference for the comparisons that set IsDirty on later sets, and InitSave passes
		' the same value as both the new and the old InOutID.
		mOldRecord.InOutID = mRecord.InOutID
	End Function
	Public Function GetOldValue(ByVal strPropertyName As String) As Object
		' Stays Nothing for any name not in the Select list below.
		GetOldValue = Nothing
		' ToUpper makes the lookup case-insensitive, so "quantity" and "Quantity" both reach the
		' QUANTITY case.
		Select Case strPropertyName.ToUpper()
			Case "INOUTID"
				GetOldValue = mOldRecord.InOutID
			Case "ROWNO"
				GetOldValue = mOldRecord.RowNo
			Case "ITEMID"
				GetOldValue = mOldRecord.ItemID
			Case "BATCHCODE"
				GetOldValue = mOldRecord.BatchCode
			Case "QUANTITY"
				GetOldValue = mOldRecord.Quantity
			Case "UNITNAME"
				GetOldValue = mOldRecord.UnitName
			Case "UNITQUANTITY"
				GetOldValue = mOldRecord.UnitQuantity
			Case "FACTOR"
				GetOldValue = mOldRecord.Factor
			Case "RETAILFACTOR"
				GetOldValue = mOldRecord.RetailFactor
			Case "CALMETHOD"
				GetOldValue = mOldRecord.CalMethod
			Case "CALFLAG"
				GetOldValue = mOldRecord.CalFlag
			Case "OUTQUANTITY"
				GetOldValue = mOldRecord.OutQuantity
			Case "COSTPRICE"
				GetOldValue = mOldRecord.CostPrice
			Case "COSTAMOUNT"
				GetOldValue = mOldRecord.CostAmount
			Case "WHOLESALESPRICE"
				GetOldValue = mOldRecord.WholesalesPrice
			Case "WHOLESALESAMOUNT"
				GetOldValue = mOldRecord.WholesalesAmount
			Case "SALESPRICE"
				GetOldValue = mOldRecord.SalesPrice
			Case "SALESAMOUNT"
				GetOldValue = mOldRecord.SalesAmount
			Case "PAIDAMOUNT"
				GetOldValue = mOldRecord.PaidAmount
			Case "ADJUSTNO"
				GetOldValue = mOldRecord.AdjustNo
			Case "MFGDATE"
				GetOldValue = mOldRecord.MfgDate
			Case "INVALIDDATE"
				GetOldValue = mOldRecord.InValidDate
			Case "NOTE"
				GetOldValue = mOldRecord.Note
			Case "RELSHEETID"
				GetOldValue = mOldRecord.RelSheetID
			Case "RELSHEETROWNO"
				GetOldValue = mOldRecord.RelSheetRowNo
			Case "SUMMNOTE"
				GetOldValue = mOldRecord.SummNote
			Case "INVOICENO"
				GetOldValue = mOldRecord.InvoiceNo
			Case "RELINOUTID"
				GetOldValue = mOldRecord.RelInOutID
			Case "RELROWNO"
				GetOldValue = mOldRecord.RelRowNo
			Case "DISCOUNT"
				GetOldValue = mOldRecord.DisCount
			Case "STOREQUANTITY"
				GetOldValue = mOldRecord.StoreQuantity
		End Select
	End Function

	''' <summary>
	''' Marks the row for deletion, and clears IsNew and IsDirty so the row is not also treated as
	''' new or changed.
	''' </summary>
	Public Overridable Sub SetDeletedSign()
		Me.IsNew = False
		Me.IsDirty = False
		Me.IsDeleted = True
	End Sub
	'End User Function

	Public Function SelectDataFrom(ByVal strInOutID As String) As DataResultSet
		Dim sSQL As String = ""
		Dim rsSub As New DataResultSet
		' ErrDes is cleared first, so any text it holds after the call comes from this query.
		Me.ErrDes = ""
		Try
			If Me.DataObj.DBType = Base.Data.Svc.DataBaseType.SqlClient Then
				' The three branches differ only in how a NULL ITEMSPEC becomes an empty string:
				' ISNULL on SQL Server, DECODE on Oracle, and CASE on OLE DB.
				sSQL = "SELECT ME_ST_SUB.*,DT_ITEM.ITEMNAME,ISNULL(DT_ITEM.ITEMSPEC,'') AS ITEMSPEC " & _
				" From ME_ST_SUB  " & _
				" LEFT JOIN DT_ITEM " & _
				" ON ME_ST_SUB.ItemID=DT_ITEM.ItemID  " & _
				" WHERE InOutID='" & Replace(strInOutID, "'", "''") & "' Order By RowNo"
			ElseIf Me.DataObj.DBType = Base.Data.Svc.DataBaseType.Oracle Then
				sSQL = "SELECT ME_ST_SUB.*,DT_ITEM.ITEMNAME,DECODE(DT_ITEM.ITEMSPEC,NULL,'',DT_ITEM.ITEMSPEC) AS ITEMSPEC " & _
				" From ME_ST_SUB  " & _
				" LEFT JOIN DT_ITEM " & _
				" ON ME_ST_SUB.ItemID=DT_ITEM.ItemID  " & _
				" WHERE InOutID='" & Replace(strInOutID, "'", "''") & "' Order By RowNo"
			ElseIf Me.DataObj.DBType = Base.Data.Svc.DataBaseType.OLEDB Then
				sSQL = "SELECT ME_ST_SUB.*,DT_ITEM.ITEMNAME,(Case When DT_ITEM.ITEMSPEC is NULL Then '' Else DT_ITEM.ITEMSPEC End ) AS ITEMSPEC " & _
				" From ME_ST_SUB  " & _
				" LEFT JOIN DT_ITEM " & _
				" ON ME_ST_SUB.ItemID=DT_ITEM.ItemID  " & _
				" WHERE InOutID='" & Replace(strInOutID, "'", "''") & "' Order By RowNo"
			End If
			' On failure, the data layer's error text is copied into ErrDes and the method returns
			' the result set as it stands.
			If Not Me.DataObj.GetRs(sSQL, rsSub) Then
				Me.ErrDes = Me.DataObj.ErrDes
				Exit Try
			End If
		Catch ex As Exception
			Me.ErrDes = ex.Message
		End Try
		' A failed query still returns an empty result, but with ErrDes set, so the caller can
		' tell it from a document with no lines.
		Return rsSub
	End Function
	'////////////////////Data Method/////////////////////
	Public Overrides Sub Backup()								'Backup Current Record
		' A structure assignment copies every field, so later property sets change only mRecord
		' and the snapshot keeps the values from this point.
		mOldRecord = mRecord									'Copy Structure
	End Sub

	Public Overrides Sub Restore()							'Restore Original Value
		' Discards all changes since the last Backup or load by copying the snapshot back, and
		' clears IsDirty, since the two copies are now equal.
		mRecord = mOldRecord									'Copy Structure
		Me.IsDirty = False
	End Sub

	Public Overrides Function Validate() As Boolean
		' Visual Basic's Trim returns an empty string for Nothing, so an unset ItemID fails here
		' just like a blank one.
		If Trim(Me.ItemID) = "" Then
			ErrDes = "物品编码不能为空!"
			' The message is both stored in ErrDes and passed to SetErr, and validation stops at
			' the first failure.
			SetErr(ErrDes)
			Return False
		End If
		' A unit name is required as well; a row passes only when both ItemID and UnitName have
		' text other than spaces.
		If Trim(Me.UnitName) = "" Then '包装单位
			ErrDes = "物品包装单位不能为空!"
			SetErr(ErrDes)
			Return False
		End If
		Return True
	End Function

	Public Overrides Sub Clear()
		' Both snapshots are reset to defaults together, so they match again and the Diff
		' functions return 0 until a value changes.
		mRecord = New typMeStSub									'Clear Structure
		mOldRecord = New typMeStSub								'Clear Structure
		Me.ResetStatus()
	End Sub

	Public Overrides Function QueryData() As Boolean
		' In a service entry call the base class first syncs data through SyncDataBeforeQuery,
		' before the key values are read.
		If Me.IsSvcEntry Then
			SyncDataBeforeQuery()
		End If

		Dim rs As New DataResultSet
		Dim strSQL As String
		' The key values come from the current record. InOutID is quoted with its single quotes
		' doubled, and RowNo, an Integer, is appended as a number.
		strSQL = "Select * From " & _
					Me.TableName & " Where " & Me.PKAry(0) & "='" & Replace(Me.InOutID, "'", "''") & "' and " & Me.PKAry(1) & "=" & Me.RowNo
		If Me.DataObj.GetRs(strSQL, rs) Then
			' Succeeds only when exactly one row matches. Zero rows return False and leave ErrDes
			' as it was.
			If rs.RowCount = 1 Then 							'Find One Record
				If rs.FillObject(Me) Then
					' Snapshot taken right after filling, so the loaded row becomes the old values
					' that the IsDiff and Diff helpers and InitSave compare against.
					Me.Backup()
					Return True
				Else
					Me.ErrDes = rs.ErrDes
					Return False
				End If
			Else
				Return False									'Can Not Find Record
			End If
		Else
			Return False										'Can Not Find Record
		End If
	End Function

	Protected Overrides Sub InitSave()

		' A new field collection is built on each call, so it always reflects the snapshots at the
		' time of saving.
		Me.FieldsObj = New TBFieldCollection
		With Me.FieldsObj
			' Each field gets its name, the current value, a third argument that is "" for strings
			' and MinValue for numbers and flags, and the old snapshot value. IIf turns a Nothing
			' string into "", so an unset text field is passed as empty.
			.AddField("InOutID", IIf(IsNothing(mRecord.InOutID), "", mRecord.InOutID), "", mOldRecord.InOutID)
			.AddField("RowNo", mRecord.RowNo, Int32.MinValue, mOldRecord.RowNo)
			.AddField("ItemID", IIf(IsNothing(mRecord.ItemID), "", mRecord.ItemID), "", mOldRecord.ItemID)
			.AddField("BatchCode", IIf(IsNothing(mRecord.BatchCode), "", mRecord.BatchCode), "", mOldRecord.BatchCode)
			.AddField("Quantity", mRecord.Quantity, Decimal.MinValue, mOldRecord.Quantity)
			.AddField("UnitName", IIf(IsNothing(mRecord.UnitName), "", mRecord.UnitName), "", mOldRecord.UnitName)
			.AddField("UnitQuantity", mRecord.UnitQuantity, Decimal.MinValue, mOldRecord.UnitQuantity)
			.AddField("Factor", mRecord.Factor, Decimal.MinValue, mOldRecord.Factor)
			.AddField("RetailFactor", mRecord.RetailFactor, Decimal.MinValue, mOldRecord.RetailFactor)
			.AddField("CalMethod", IIf(IsNothing(mRecord.CalMethod), "", mRecord.CalMethod), "", mOldRecord.CalMethod)
			' The Boolean flags CalFlag, BatchIsCalcFlag and IsChecked are passed with
			' Int32.MinValue as their third argument, like the integer fields.
			.AddField("CalFlag", mRecord.CalFlag, Int32.MinValue, mOldRecord.CalFlag)
			.AddField("OutQuantity", mRecord.OutQuantity, Decimal.MinValue, mOldRecord.OutQuantity)
			.AddField("CostPrice", mRecord.CostPrice, Decimal.MinValue, mOldRecord.CostPrice)
			.AddField("CostAmount", mRecord.CostAmount, Decimal.MinValue, mOldRecord.CostAmount)
			.AddField("WholesalesPrice", mRecord.WholesalesPrice, Decimal.MinValue, mOldRecord.WholesalesPrice)
			.AddField("WholesalesAmount", mRecord.WholesalesAmount, Decimal.MinValue, mOldRecord.WholesalesAmount)
			.AddField("SalesPrice", mRecord.SalesPrice, Decimal.MinValue, mOldRecord.SalesPrice)
			.AddField("SalesAmount", mRecord.SalesAmount, Decimal.MinValue, mOldRecord.SalesAmount)
			.AddField("PaidAmount", mRecord.PaidAmount, Decimal.MinValue, mOldRecord.PaidAmount)
			.AddField("AdjustNo", IIf(IsNothing(mRecord.AdjustNo), "", mRecord.AdjustNo), "", mOldRecord.AdjustNo)
			.AddField("MfgDate", IIf(IsNothing(mRecord.MfgDate), "", mRecord.MfgDate), "", mOldRecord.MfgDate)
			.AddField("InValidDate", IIf(IsNothing(mRecord.InValidDate), "", mRecord.InValidDate), "", mOldRecord.InValidDate)
			.AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note)
			.AddField("RelSheetID", IIf(IsNothing(mRecord.RelSheetID), "", mRecord.RelSheetID), "", mOldRecord.RelSheetID)
			.AddField("RelSheetRowNo", mRecord.RelSheetRowNo, Int32.MinValue, mOldRecord.RelSheetRowNo)
			.AddField("SummNote", IIf(IsNothing(mRecord.SummNote), "", mRecord.SummNote), "", mOldRecord.SummNote)
			.AddField("InvoiceNo", IIf(IsNothing(mRecord.InvoiceNo), "", mRecord.InvoiceNo), "", mOldRecord.InvoiceNo)
			.AddField("RelInOutID", IIf(IsNothing(mRecord.RelInOutID), "", mRecord.RelInOutID), "", mOldRecord.RelInOutID)
			.AddField("RelRowNo", mRecord.RelRowNo, Int32.MinValue, mOldRecord.RelRowNo)
			.AddField("DisCount", mRecord.DisCount, Decimal.MinValue, mOldRecord.DisCount)
			.AddField("StoreQuantity", mRecord.StoreQuantity, Decimal.MinValue, mOldRecord.StoreQuantity)
			.AddField("BatchNote", IIf(IsNothing(mRecord.BatchNote), "", mRecord.BatchNote), "", mOldRecord.BatchNote)
			.AddField("BatchIsCalcFlag", mRecord.BatchIsCalcFlag, Int32.MinValue, mOldRecord.BatchIsCalcFlag)
			.AddField("IsChecked", mRecord.IsChecked, Int32.MinValue, mOldRecord.IsChecked)
			' The key array and table name set in the constructor go along with the fields.
			.PKAry = Me.PKAry
			.TableName = Me.TableName
		End With
	End Sub

	Public Overrides Function Save() As Boolean
		' Sync and validation run only for service entry calls. Otherwise the call goes straight
		' to the base Save, and Validate is not run here.
		If Me.IsSvcEntry Then
			SyncDataBeforeSave()
			' A failed Validate returns False before the base Save runs, with the reason in
			' ErrDes.
			If Not Validate() Then Return False
		End If
		Return MyBase.Save

	End Function
	Public Overrides Sub SyncDataBeforeSave()

	End Sub
	'Begin Property Define
	Public Property InOutID() As String
		Get
			Return mRecord.InOutID
		End Get
		Set(ByVal Value As String)
			mRecord.InOutID = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	''' <summary>
	''' RowNo is the second key column, and QueryData appends it to its SQL as a number.
	''' </summary>
	Public Property RowNo() As Integer
		Get
			Return mRecord.RowNo
		End Get
		Set(ByVal Value As Integer)
			mRecord.RowNo = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property ItemID() As String
		Get
			Return mRecord.ItemID
		End Get
		Set(ByVal Value As String)
			mRecord.ItemID = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property BatchCode() As String
		Get
			Return mRecord.BatchCode
		End Get
		Set(ByVal Value As String)
			mRecord.BatchCode = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	''' <summary>
	''' Quantity is the value that GetOldNewDiffQuant and GetNewOLdDiffQuant compare with the
	''' snapshot.
	''' </summary>
	Public Property Quantity() As Decimal
		Get
			Return mRecord.Quantity
		End Get
		Set(ByVal Value As Decimal)
			mRecord.Quantity = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property UnitName() As String
		Get
			Return mRecord.UnitName
		End Get
		Set(ByVal Value As String)
			mRecord.UnitName = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property UnitQuantity() As Decimal
		Get
			Return mRecord.UnitQuantity
		End Get
		Set(ByVal Value As Decimal)
			mRecord.UnitQuantity = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property Factor() As Decimal
		Get
			Return mRecord.Factor
		End Get
		Set(ByVal Value As Decimal)
			mRecord.Factor = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property RetailFactor() As Decimal
		Get
			Return mRecord.RetailFactor
		End Get
		Set(ByVal Value As Decimal)
			mRecord.RetailFactor = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property CalMethod() As String
		Get
			Return mRecord.CalMethod
		End Get
		Set(ByVal Value As String)
			mRecord.CalMethod = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property CalFlag() As Boolean
		Get
			Return mRecord.CalFlag
		End Get
		Set(ByVal Value As Boolean)
			mRecord.CalFlag = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property OutQuantity() As Decimal
		Get
			Return mRecord.OutQuantity
		End Get
		Set(ByVal Value As Decimal)
			mRecord.OutQuantity = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property CostPrice() As Decimal
		Get
			Return mRecord.CostPrice
		End Get
		Set(ByVal Value As Decimal)
			mRecord.CostPrice = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	''' <summary>
	''' CostAmount, WholesalesAmount and SalesAmount are the values that DiffCAmount, DiffWAmount
	''' and DiffSAmount compare with their old values.
	''' </summary>
	Public Property CostAmount() As Decimal
		Get
			Return mRecord.CostAmount
		End Get
		Set(ByVal Value As Decimal)
			mRecord.CostAmount = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property WholesalesPrice() As Decimal
		Get
			Return mRecord.WholesalesPrice
		End Get
		Set(ByVal Value As Decimal)
			mRecord.WholesalesPrice = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property WholesalesAmount() As Decimal
		Get
			Return mRecord.WholesalesAmount
		End Get
		Set(ByVal Value As Decimal)
			mRecord.WholesalesAmount = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property SalesPrice() As Decimal
		Get
			Return mRecord.SalesPrice
		End Get
		Set(ByVal Value As Decimal)
			mRecord.SalesPrice = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property SalesAmount() As Decimal
		Get
			Return mRecord.SalesAmount
		End Get
		Set(ByVal Value As Decimal)
			mRecord.SalesAmount = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property PaidAmount() As Decimal
		Get
			Return mRecord.PaidAmount
		End Get
		Set(ByVal Value As Decimal)
			mRecord.PaidAmount = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property AdjustNo() As String
		Get
			Return mRecord.AdjustNo
		End Get
		Set(ByVal Value As String)
			mRecord.AdjustNo = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property MfgDate() As String
		Get
			Return mRecord.MfgDate
		End Get
		Set(ByVal Value As String)
			mRecord.MfgDate = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property InValidDate() As String
		Get
			Return mRecord.InValidDate
		End Get
		Set(ByVal Value As String)
			mRecord.InValidDate = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property Note() As String
		Get
			Return mRecord.Note
		End Get
		Set(ByVal Value As String)
			mRecord.Note = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property RelSheetID() As String
		Get
			Return mRecord.RelSheetID
		End Get
		Set(ByVal Value As String)
			mRecord.RelSheetID = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property RelSheetRowNo() As Integer
		Get
			Return mRecord.RelSheetRowNo
		End Get
		Set(ByVal Value As Integer)
			mRecord.RelSheetRowNo = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property SummNote() As String
		Get
			Return mRecord.SummNote
		End Get
		Set(ByVal Value As String)
			mRecord.SummNote = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property InvoiceNo() As String
		Get
			Return mRecord.InvoiceNo
		End Get
		Set(ByVal Value As String)
			mRecord.InvoiceNo = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property RelInOutID() As String
		Get
			Return mRecord.RelInOutID
		End Get
		Set(ByVal Value As String)
			mRecord.RelInOutID = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property RelRowNo() As Integer
		Get
			Return mRecord.RelRowNo
		End Get
		Set(ByVal Value As Integer)
			mRecord.RelRowNo = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property DisCount() As Decimal
		Get
			Return mRecord.DisCount
		End Get
		Set(ByVal Value As Decimal)
			mRecord.DisCount = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property StoreQuantity() As Decimal
		Get
			Return mRecord.StoreQuantity
		End Get
		Set(ByVal Value As Decimal)
			mRecord.StoreQuantity = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property BatchNote() As String
		Get
			Return mRecord.BatchNote
		End Get
		Set(ByVal Value As String)
			mRecord.BatchNote = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	''' <summary>
	''' BatchIsCalcFlag and IsChecked are saved by InitSave, but GetOldValue has no case for them
	''' and returns Nothing for their names.
	''' </summary>
	Public Property BatchIsCalcFlag() As Boolean
		Get
			Return mRecord.BatchIsCalcFlag
		End Get
		Set(ByVal Value As Boolean)
			mRecord.BatchIsCalcFlag = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	Public Property IsChecked() As Boolean
		Get
			Return mRecord.IsChecked
		End Get
		Set(ByVal Value As Boolean)
			mRecord.IsChecked = Value
			Me.IsDirty = Not (mOldRecord.Equals(mRecord))
		End Set
	End Property

	'End Property Define
End Class
