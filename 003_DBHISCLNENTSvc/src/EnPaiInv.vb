' Maps one row of the Pai_Inv table, keyed by InvTypeID plus InvID, onto a data-contract entity
' built on DBOperBase. Each column lives in the typPaiInv structure, which is held twice: mRecord
' carries the edited values and mOldRecord the baseline, and every property setter recomputes
' IsDirty by comparing the two. QueryData looks the row up by its two key values and has the
' result set fill the properties. Save syncs and validates for service-entry calls before handing
' off to the base Save, and InitSave packs current and baseline values into a TBFieldCollection
' for the base class.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc

''' <summary>
''' EnPaiInv Entity
''' </summary>
<DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnPaiInv")> _
Public Class EnPaiInv
	Inherits DBOperBase


	''' <summary>
	''' Holds one Pai_Inv row. Because it is a structure, assignment copies it by value, so Backup,
	''' Restore and Clear swap whole snapshots with one assignment and Equals compares field by
	''' field.
	''' </summary>
	<DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typPaiInv")> _
	Public Structure typPaiInv
		<DataMember()> _
		Public InvTypeID As String
		<DataMember()> _
		Public InvID As String
		<DataMember()> _
		Public Date_Inv As String
		<DataMember()> _
		Public EmpID As String
		<DataMember()> _
		Public FootID As String
		<DataMember()> _
		Public CancFlag As System.Int32
		<DataMember()> _
		Public CancType As System.Int32
		<DataMember()> _
		Public EmpID_Canc As String
		<DataMember()> _
		Public Date_Canc As String
		<DataMember()> _
		Public Reason_Canc As String
		<DataMember()> _
		Public PayTypeID As String
		<DataMember()> _
		Public TranID As String
	End Structure

	''' <summary>
	''' Holds the current values that the properties read and write. This field and mOldRecord are
	''' both data members, so the data contract carries the baseline along with the edits.
	''' </summary>
	<DataMember()> _
	Private mRecord As typPaiInv
	''' <summary>
	''' Holds the baseline set by Backup and Clear. Setters compare against it, and InitSave passes
	''' its values as each field's old value.
	''' </summary>
	<DataMember()> _
	Private mOldRecord As typPaiInv

	''' <summary>
	''' Constructor
	''' </summary>
	Public Sub New()
		MyBase.New()

		Me.TableName = "Pai_Inv"

		' ReDim PKAry(1) gives two slots. QueryData pairs slot 0 with InvTypeID and slot 1 with
		' InvID by position, so reordering these names alone would test each key value against the
		' wrong column.
		ReDim PKAry(1)
		PKAry(0) = "InvTypeID"
		PKAry(1) = "InvID"

		ReDim SelFieldAry(1)
		SelFieldAry(0) = "InvTypeID"
		SelFieldAry(1) = "InvID"

	End Sub

	Public Overrides Sub Backup()
		' Copies the whole structure, so later setter calls change only mRecord and leave this
		' snapshot as it was.
		Me.mOldRecord = Me.mRecord
	End Sub

	Public Overrides Sub Restore()
		' Puts the snapshot back and clears IsDirty directly, since the two records are equal
		' after the copy.
		Me.mRecord = Me.mOldRecord
		Me.IsDirty = False
	End Sub

	Public Overrides Function Validate() As System.Boolean
		' Accepts every record, so the Validate check in Save never stops a save for this entity.
		Return True
	End Function

	Public Overrides Sub Clear()
		' A new structure has Nothing strings and zero integers. Giving both records the same
		' value makes them equal, so nothing counts as changed until a setter stores a different
		' value.
		Dim obj As New typPaiInv
		Me.mRecord = obj
		Me.mOldRecord = obj

		Me.ResetStatus()
	End Sub

	Public Overrides Function QueryData() As Boolean
		Dim SQL As String
		Dim rs As New DataResultSet

		' The sync step runs only for service-entry calls; otherwise the key properties are used
		' as they stand.
		If Me.IsSvcEntry Then Me.SyncDataBeforeQuery()

		' Single quotes in key values are doubled, so InvTypeID A and InvID O'B give Select * From
		' Pai_Inv Where InvTypeID='A' and InvID='O''B'.
		SQL = "Select * From " & Me.TableName & " Where " & _
			  Me.PKAry(0) & "='" & Replace(Me.InvTypeID, "'", "''") & "' and " & _
			  Me.PKAry(1) & "='" & Replace(Me.InvID, "'", "''") & "'" & ""


		If DataObj.GetRs(SQL, rs) = False Then Return False

		' Exactly one row is required. Zero rows and more than one row both fall to the No Data
		' branch and return False.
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
	''' Rebuilds FieldsObj from scratch on each call, pairing every column's current value with its
	''' value from mOldRecord.
	''' </summary>
	Protected Overrides Sub InitSave()
		'--------------------
		'Generate TBFields
		'--------------------

		Me.FieldsObj = New TBFieldCollection
		With Me.FieldsObj
			' Nothing strings in the current record are sent as empty strings, while the baseline
			' value is passed as it stands.
			.AddField("InvTypeID", IIf(IsNothing(Me.mRecord.InvTypeID), "", Me.mRecord.InvTypeID), "", Me.mOldRecord.InvTypeID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("InvID", IIf(IsNothing(Me.mRecord.InvID), "", Me.mRecord.InvID), "", Me.mOldRecord.InvID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("Date_Inv", Me.mRecord.Date_Inv, "", Me.mOldRecord.Date_Inv, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("EmpID", IIf(IsNothing(Me.mRecord.EmpID), "", Me.mRecord.EmpID), "", Me.mOldRecord.EmpID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("FootID", IIf(IsNothing(Me.mRecord.FootID), "", Me.mRecord.FootID), "", Me.mOldRecord.FootID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			' Integer columns pass Int32.MinValue as the third argument, where string columns pass
			' an empty string.
			.AddField("CancFlag", Me.mRecord.CancFlag, System.Int32.MinValue, Me.mOldRecord.CancFlag, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("CancType", Me.mRecord.CancType, System.Int32.MinValue, Me.mOldRecord.CancType, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("EmpID_Canc", IIf(IsNothing(Me.mRecord.EmpID_Canc), "", Me.mRecord.EmpID_Canc), "", Me.mOldRecord.EmpID_Canc, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("Date_Canc", Me.mRecord.Date_Canc, "", Me.mOldRecord.Date_Canc, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("Reason_Canc", IIf(IsNothing(Me.mRecord.Reason_Canc), "", Me.mRecord.Reason_Canc), "", Me.mOldRecord.Reason_Canc, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("PayTypeID", IIf(IsNothing(Me.mRecord.PayTypeID), "", Me.mRecord.PayTypeID), "", Me.mOldRecord.PayTypeID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("TranID", IIf(IsNothing(Me.mRecord.TranID), "", Me.mRecord.TranID), "", Me.mOldRecord.TranID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)

			'--------------------
			'Generate Primary Keys
			'--------------------
			.PKAry = Me.PKAry
			.TableName = Me.TableName
		End With
	End Sub

	Public Overrides Function Save() As System.Boolean
		' Syncing and validation happen only for service-entry calls; other callers go straight to
		' the base Save.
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

	Public Property InvTypeID() As String
		Get
			Return Me.mRecord.InvTypeID
		End Get
		Set(ByVal Value As String)
			Me.mRecord.InvTypeID = Value
			' IsDirty is recomputed from a full structure comparison rather than simply set to
			' True. If InvID was X at Backup, setting Y makes it True, and setting X again returns
			' it to False.
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property InvID() As String
		Get
			Return Me.mRecord.InvID
		End Get
		Set(ByVal Value As String)
			Me.mRecord.InvID = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property Date_Inv() As String
		Get
			Return Me.mRecord.Date_Inv
		End Get
		Set(ByVal Value As String)
			Me.mRecord.Date_Inv = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property EmpID() As String
		Get
			Return Me.mRecord.EmpID
		End Get
		Set(ByVal Value As String)
			Me.mRecord.EmpID = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property FootID() As String
		Get
			Return Me.mRecord.FootID
		End Get
		Set(ByVal Value As String)
			Me.mRecord.FootID = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property CancFlag() As System.Int32
		Get
			Return Me.mRecord.CancFlag
		End Get
		Set(ByVal Value As System.Int32)
			Me.mRecord.CancFlag = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property CancType() As System.Int32
		Get
			Return Me.mRecord.CancType
		End Get
		Set(ByVal Value As System.Int32)
			Me.mRecord.CancType = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property EmpID_Canc() As String
		Get
			Return Me.mRecord.EmpID_Canc
		End Get
		Set(ByVal Value As String)
			Me.mRecord.EmpID_Canc = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property Date_Canc() As String
		Get
			Return Me.mRecord.Date_Canc
		End Get
		Set(ByVal Value As String)
			Me.mRecord.Date_Canc = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property Reason_Canc() As String
		Get
			Return Me.mRecord.Reason_Canc
		End Get
		Set(ByVal Value As String)
			Me.mRecord.Reason_Canc = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property PayTypeID() As String
		Get
			Return Me.mRecord.PayTypeID
		End Get
		Set(ByVal Value As String)
			Me.mRecord.PayTypeID = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property

	Public Property TranID() As String
		Get
			Return Me.mRecord.TranID
		End Get
		Set(ByVal Value As String)
			Me.mRecord.TranID = Value
			Me.IsDirty = Not Me.mOldRecord.Equals(Me.mRecord)
		End Set
	End Property


	#End Region

End Class 
