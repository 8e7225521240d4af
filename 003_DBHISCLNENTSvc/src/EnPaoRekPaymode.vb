' Maps one row of the Pao_Rek_Paymode table, identified by the pair RekID and PayModeTypeID, to an
' entity that can be sent across a service boundary. Property setters change a current-values
' structure and set IsDirty by comparing it with a snapshot taken by Backup. QueryData loads the
' single row that matches both key columns. Save runs the sync and validation hooks when
' IsSvcEntry is set and then calls the base Save, which uses the field list InitSave builds from
' current and backed-up values.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc

   ''' <summary>
   ''' EnPaoRekPaymode Class 
   ''' </summary>
<DataContract(Namespace:="http://his.example/DB.HIS.CLN.ENT", Name:="EnPaoRekPaymode")> _
Public Class EnPaoRekPaymode
	Inherits DBOperBase
	''' <summary>
	''' Current column values; as a structure it is edited in place by the setters.
	''' </summary>
	<DataMember()> Private mRecord As New typPaoRekPaymode
	''' <summary>
	''' Snapshot compared against on every set and serialized with the entity.
	''' </summary>
	<DataMember()> Private mOldRecord As New typPaoRekPaymode

	Public Sub New()
		MyBase.New()
		Me.TableName = "Pao_Rek_Paymode"
		' Two-column key; QueryData and InitSave rely on PKAry(0) being RekID and PKAry(1) being
		' PayModeTypeID.
		ReDim PKAry(1)
		PKAry(0) = "RekID"
		PKAry(1) = "PayModeTypeID"

		ReDim SelFieldAry(1)
		SelFieldAry(0) = "RekID"
		SelFieldAry(1) = "PayModeTypeID"
	End Sub


	Public Overrides Sub Backup()
		' Structure assignment copies all fields, so the snapshot is independent of later edits.
		mOldRecord = mRecord
	End Sub

	Public Overrides Sub Restore()
		mRecord = mOldRecord
		IsDirty = False
	End Sub

	Public Overrides Function Validate() As Boolean
		Return True
	End Function

	''' <summary>
	''' Clear this object content.
	''' </summary>
	Public Overrides Sub Clear()
		' Resets both structures to defaults (Nothing strings, zero Amount), leaving them equal.
		mRecord = Nothing
		mOldRecord = Nothing
		ResetStatus()
	End Sub

	''' <summary>
	''' Query a record from DB.
	''' Fill the result to this class.
	''' </summary>
	Public Overrides Function QueryData() As Boolean
		Dim Rs As New DataResultSet
		If (Me.IsSvcEntry) Then Me.SyncDataBeforeQuery()

		' Both key parts must match, each with quotes doubled, e.g. RekID R1 and PayModeTypeID P'2
		' give RekID='R1' and PayModeTypeID='P''2'.
		Dim strSql As String = "Select * From " & Me.TableName _
								& " Where " & Me.PKAry(0) & "='" & Replace(Me.RekID, "'", "''") & "' and " & Me.PKAry(1) & "='" & Replace(Me.PayModeTypeID, "'", "''") & "'"
		If Me.DataObj.GetRs(strSql, Rs) Then
			' Exactly one row is required; no match or duplicates return False without touching
			' ErrDes.
			Select Case Rs.RowCount
				Case 1
					If Not Rs.FillObject(Me) Then
						Me.ErrDes = Rs.ErrDes
						Return False
					End If
					Return True
				Case Else
					Return False
			End Select
		Else
			Return False
		End If
	End Function

	''' <summary>
	''' Recreated on every save, so the collection carries the current values next to the backed-up
	''' ones.
	''' </summary>
	Protected Overrides Sub InitSave()
		Me.FieldsObj = New TBFieldCollection

		With Me.FieldsObj
			.AddField("RekID", IIf(IsNothing(mRecord.RekID), "", mRecord.RekID), "", mOldRecord.RekID, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("PayModeTypeID", IIf(IsNothing(mRecord.PayModeTypeID), "", mRecord.PayModeTypeID), "", mOldRecord.PayModeTypeID, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("PayModeTypeName", IIf(IsNothing(mRecord.PayModeTypeName), "", mRecord.PayModeTypeName), "", mOldRecord.PayModeTypeName, FieldDefaultConversion.None, SelectStyle.None)
			' Amount is the only numeric field here and passes Decimal.MinValue where the string
			' fields pass an empty string.
			.AddField("Amount", mRecord.Amount, System.Decimal.MinValue, mOldRecord.Amount, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("PayModeNo", IIf(IsNothing(mRecord.PayModeNo), "", mRecord.PayModeNo), "", mOldRecord.PayModeNo, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("BankName", IIf(IsNothing(mRecord.BankName), "", mRecord.BankName), "", mOldRecord.BankName, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("AccountNo", IIf(IsNothing(mRecord.AccountNo), "", mRecord.AccountNo), "", mOldRecord.AccountNo, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("EntName", IIf(IsNothing(mRecord.EntName), "", mRecord.EntName), "", mOldRecord.EntName, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note, FieldDefaultConversion.None, SelectStyle.None)

			.PKAry = Me.PKAry
			.TableName = Me.TableName
		End With
	End Sub

	Public Overrides Sub SyncDataBeforeSave()

	End Sub

	Public Overrides Function Save() As Boolean
		' Validate always returns True, so for service entries only the base Save can report
		' failure.
		If (Me.IsSvcEntry) Then
			Me.SyncDataBeforeSave()
			If Not Me.Validate Then Return False
		End If
		Return MyBase.Save
	End Function


	Public Property RekID() As String
		Get
			Return mRecord.RekID
		End Get
		Set(ByVal Value As String)
			mRecord.RekID = Value
			' Recomputes IsDirty against the snapshot, so restoring a field's original value
			' clears it again.
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property PayModeTypeID() As String
		Get
			Return mRecord.PayModeTypeID
		End Get
		Set(ByVal Value As String)
			mRecord.PayModeTypeID = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property PayModeTypeName() As String
		Get
			Return mRecord.PayModeTypeName
		End Get
		Set(ByVal Value As String)
			mRecord.PayModeTypeName = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property Amount() As Decimal
		Get
			Return mRecord.Amount
		End Get
		Set(ByVal Value As Decimal)
			mRecord.Amount = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property PayModeNo() As String
		Get
			Return mRecord.PayModeNo
		End Get
		Set(ByVal Value As String)
			mRecord.PayModeNo = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property BankName() As String
		Get
			Return mRecord.BankName
		End Get
		Set(ByVal Value As String)
			mRecord.BankName = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property AccountNo() As String
		Get
			Return mRecord.AccountNo
		End Get
		Set(ByVal Value As String)
			mRecord.AccountNo = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property EntName() As String
		Get
			Return mRecord.EntName
		End Get
		Set(ByVal Value As String)
			mRecord.EntName = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property Note() As String
		Get
			Return mRecord.Note
		End Get
		Set(ByVal Value As String)
			mRecord.Note = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	<DataContract(Namespace:="http://his.example/DB.HIS.CLN.ENT", Name:="typPaoRekPaymode")> _
	Public Structure typPaoRekPaymode
		<DataMember()> Public RekID As String				'Primary Key.
		<DataMember()> Public PayModeTypeID As String
		<DataMember()> Public PayModeTypeName As String
		<DataMember()> Public Amount As Decimal
		<DataMember()> Public PayModeNo As String
		<DataMember()> Public BankName As String
		<DataMember()> Public AccountNo As String
		<DataMember()> Public EntName As String
		<DataMember()> Public Note As String
	End Structure
End Class
