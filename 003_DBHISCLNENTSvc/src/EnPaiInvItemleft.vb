' Maps one Pai_Inv_Itemleft row, keyed by RekID plus ItemID, to a data-contract entity on
' DBOperBase, with text item columns and decimal quantity, price and amount columns. Values sit in
' a typPaiInvItemleft structure kept as an edited copy and a baseline copy, and each setter flags
' IsDirty whenever the two differ. QueryData fetches the row by its two keys and fills the
' properties from the result set. Save syncs and validates only for service-entry calls before the
' base Save, and InitSave lists each column's current and baseline value.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc

''' <summary>
''' EnPaiInvItemleft Entity
''' </summary>
<DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnPaiInvItemleft")> _
Public Class EnPaiInvItemleft
	Inherits DBOperBase


	''' <summary>
	''' Value-type row. The whole-record copies in Backup, Restore and Clear and the field-by-field
	''' Equals in the setters all rely on it being a structure.
	''' </summary>
	<DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typPaiInvItemleft")> _
	Public Structure typPaiInvItemleft
		<DataMember()> _
		Public RekID As String
		<DataMember()> _
		Public ItemID As String
		<DataMember()> _
		Public ItemName As String
		<DataMember()> _
		Public UserDef_ItemNo As System.Int32
		<DataMember()> _
		Public UserDef_ItemName As String
		<DataMember()> _
		Public LeftQuantity As System.Decimal
		<DataMember()> _
		Public ItemPrice As System.Decimal
		<DataMember()> _
		Public ItemSpec As String
		''' <summary>
		''' LeftAmount is stored as given. Nothing in this class derives it from LeftQuantity and
		''' ItemPrice, so any agreement between the three is up to the caller.
		''' </summary>
		<DataMember()> _
		Public LeftAmount As System.Decimal
	End Structure

	<DataMember()> _
	Private mRecord As typPaiInvItemleft
	<DataMember()> _
	Private mOldRecord As typPaiInvItemleft

	''' <summary>
	''' Constructor
	''' </summary>
	Public Sub New()
		MyBase.New()

		Me.TableName = "Pai_Inv_Itemleft"

		' QueryData reads slot 0 as the RekID column and slot 1 as the ItemID column, so the order
		' here must match the order of values there.
		ReDim PKAry(1)
		PKAry(0) = "RekID"
		PKAry(1) = "ItemID"

		ReDim SelFieldAry(1)
		SelFieldAry(0) = "RekID"
		SelFieldAry(1) = "ItemID"

	End Sub

	Public Overrides Sub Backup()
		' Takes a by-value snapshot that later edits through the properties do not reach.
		Me.mOldRecord = Me.mRecord
	End Sub

	Public Overrides Sub Restore()
		' Returns every column to the snapshot and marks the entity clean.
		Me.mRecord = Me.mOldRecord
		Me.IsDirty = False
	End Sub

	Public Overrides Function Validate() As System.Boolean
		Return True
	End Function

	Public Overrides Sub Clear()
		' Resets strings to Nothing and both the integer and the decimals to zero in both copies,
		' so the records compare equal and IsDirty starts from a clean state.
		Dim obj As New typPaiInvItemleft
		Me.mRecord = obj
		Me.mOldRecord = obj

		Me.ResetStatus()
	End Sub

	Public Overrides Function QueryData() As Boolean
		Dim SQL As String
		Dim rs As New DataResultSet

		If Me.IsSvcEntry Then Me.SyncDataBeforeQuery()

		' RekID R1 and ItemID I'2 produce Select * From Pai_Inv_Itemleft Where RekID='R1' and
		' ItemID='I''2', with the quote doubled.
		SQL = "Select * From " & Me.TableName & " Where " & _
			  Me.PKAry(0) & "='" & Replace(Me.RekID, "'", "''") & "' and " & _
			  Me.PKAry(1) & "='" & Replace(Me.ItemID, "'", "''") & "'" & ""


		If DataObj.GetRs(SQL, rs) = False Then Return False

		' Returns True only when exactly one row matches and the fill succeeds. No match,
		' duplicate rows or a failed fill all give False.
		If rs.RowCount = 1 Then
			If rs.FillObject(Me) Then
				Return True
			Else
				Me.ErrDes = rs.ErrDes
				Return False
			End If
		Else
			'No Data
			Return False
		End If

	End Function

	''' <summary>
	''' Creates a new field collection each time, so no values from an earlier save carry over.
	''' </summary>
	Protected Overrides Sub InitSave()
		'--------------------
		'Generate TBFields
		'--------------------

		Me.FieldsObj = New TBFieldCollection
		With Me.FieldsObj
			.AddField("RekID", IIf(IsNothing(Me.mRecord.RekID), "", Me.mRecord.RekID), "", Me.mOldRecord.RekID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("ItemID", IIf(IsNothing(Me.mRecord.ItemID), "", Me.mRecord.ItemID), "", Me.mOldRecord.ItemID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("ItemName", IIf(IsNothing(Me.mRecord.ItemName), "", Me.mRecord.ItemName), "", Me.mOldRecord.ItemName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			' Numeric columns take their type's MinValue as the third argument: Int32.MinValue for
			' UserDef_ItemNo, and Decimal.MinValue for LeftQuantity, ItemPrice and LeftAmount.
			.AddField("UserDef_ItemNo", Me.mRecord.UserDef_ItemNo, System.Int32.MinValue, Me.mOldRecord.UserDef_ItemNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("UserDef_ItemName", IIf(IsNothing(Me.mRecord.UserDef_ItemName), "", Me.mRecord.UserDef_ItemName), "", Me.mOldRecord.UserDef_ItemName, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("LeftQuantity", Me.mRecord.LeftQuantity, System.Decimal.MinValue, Me.mOldRecord.LeftQuantity, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("ItemPrice", Me.mRecord.ItemPrice, System.Decimal.MinValue, Me.mOldRecord.ItemPrice, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("ItemSpec", IIf(IsNothing(Me.mRecord.ItemSpec), "", Me.mRecord.ItemSpec), "", Me.mOldRecord.ItemSpec, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("LeftAmount", Me.mRecord.LeftAmount, System.Decimal.MinValue, Me.mOldRecord.LeftAmount, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)

			'--------------------
			'Generate Primary Keys
			'--------------------
			.PKAry = Me.PKAry
			.TableName = Me.TableName
		End With
	End Sub

	Public Overrides Function Save() As System.Boolean
		' Outside service-entry calls, neither syncing nor Validate runs before the base Save.
		If Me.IsSvcEntry Then
			Me.SyncDataBeforeSave()
			'--------------------
			'Validate Data 
			'--------------------

			If Me.Validate = False Then Return False

		End If

		Return MyBase.Save()
	End Function


	#Region " Class Property "

	Public Property RekID() As String
		Get
			Return Me.mRecord.RekID
		End Get
		Set(ByVal Value As String)
			Me.mRecord.RekID = Value
			' If RekID was R1 at Backup, setting R2 makes IsDirty True, and setting R1 back makes
			' it False again, because the whole structure is compared each time.
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property ItemID() As String
		Get
			Return Me.mRecord.ItemID
		End Get
		Set(ByVal Value As String)
			Me.mRecord.ItemID = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property ItemName() As String
		Get
			Return Me.mRecord.ItemName
		End Get
		Set(ByVal Value As String)
			Me.mRecord.ItemName = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property UserDef_ItemNo() As System.Int32
		Get
			Return Me.mRecord.UserDef_ItemNo
		End Get
		Set(ByVal Value As System.Int32)
			Me.mRecord.UserDef_ItemNo = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property UserDef_ItemName() As String
		Get
			Return Me.mRecord.UserDef_ItemName
		End Get
		Set(ByVal Value As String)
			Me.mRecord.UserDef_ItemName = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property LeftQuantity() As System.Decimal
		Get
			Return Me.mRecord.LeftQuantity
		End Get
		Set(ByVal Value As System.Decimal)
			Me.mRecord.LeftQuantity = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property ItemPrice() As System.Decimal
		Get
			Return Me.mRecord.ItemPrice
		End Get
		Set(ByVal Value As System.Decimal)
			Me.mRecord.ItemPrice = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property ItemSpec() As String
		Get
			Return Me.mRecord.ItemSpec
		End Get
		Set(ByVal Value As String)
			Me.mRecord.ItemSpec = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property LeftAmount() As System.Decimal
		Get
			Return Me.mRecord.LeftAmount
		End Get
		Set(ByVal Value As System.Decimal)
			Me.mRecord.LeftAmount = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property


	#End Region

End Class 
