' Maps one row of the Pao_Rek table, keyed by RekID, to an entity that can be sent across a
' service boundary. Each property setter writes into the current-values structure, then recomputes
' IsDirty by comparing it with a backup structure taken by Backup. QueryData fills the entity from
' the single row that matches RekID. Save runs the sync and validation hooks when IsSvcEntry is
' set and then hands over to the base Save, which reads the column list that InitSave builds. That
' list pairs each current value with its backed-up value.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc

   ''' <summary>
   ''' EnPaoRek Class 
   ''' </summary>
<DataContract(Namespace:="http://his.example/DB.HIS.CLN.ENT", Name:="EnPaoRek")> _
Public Class EnPaoRek
	Inherits DBOperBase
	''' <summary>
	''' Holds the current column values; because typPaoRek is a structure, each setter edits this
	''' copy in place, and the backup is not affected.
	''' </summary>
	<DataMember()> Private mRecord As New typPaoRek
	''' <summary>
	''' Snapshot taken by Backup and compared against on every set; as a DataMember it is serialized
	''' along with mRecord, so a received copy still carries its original values for IsDirty and
	''' InitSave.
	''' </summary>
	<DataMember()> Private mOldRecord As New typPaoRek

	Public Sub New()
		MyBase.New()
		Me.TableName = "Pao_Rek"
		' A one-element key array; QueryData reads PKAry(0) to build its WHERE clause, so the key
		' column named here must stay RekID.
		ReDim PKAry(0)
		PKAry(0) = "RekID"

		ReDim SelFieldAry(0)
		SelFieldAry(0) = "RekID"
	End Sub


	''' <summary>
	''' Assigning a structure copies every field, so later setter changes to mRecord leave this
	''' snapshot untouched.
	''' </summary>
	Public Overrides Sub Backup()
		mOldRecord = mRecord
	End Sub

	''' <summary>
	''' After this the two structures are equal, so IsDirty is set to False directly rather than by
	''' comparison.
	''' </summary>
	Public Overrides Sub Restore()
		mRecord = mOldRecord
		IsDirty = False
	End Sub

	''' <summary>
	''' Always succeeds, so in Save only the base Save can turn a service-entry save into a failure.
	''' </summary>
	Public Overrides Function Validate() As Boolean
		Return True
	End Function

	''' <summary>
	''' Clear this object content.
	''' </summary>
	Public Overrides Sub Clear()
		' Assigning Nothing to a structure resets it to its default: string fields become Nothing
		' and Decimal and Integer fields become 0, so both records compare equal until a setter
		' runs.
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
		' The query hook runs only for service entries; other callers use the field values exactly
		' as they were set.
		If (Me.IsSvcEntry) Then Me.SyncDataBeforeQuery()

		' Single quotes in the key are doubled to keep the SQL literal intact, e.g. RekID A'1
		' gives Where RekID='A''1'.
		Dim strSql As String = "Select * From " & Me.TableName _
								& " Where " & Me.PKAry(0) & "='" & Replace(Me.RekID, "'", "''") & "'"
		If Me.DataObj.GetRs(strSql, Rs) Then
			' Only exactly one matching row counts as found; zero or several rows return False and
			' leave ErrDes unchanged, so ErrDes is set only when filling fails.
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
	''' Rebuilds FieldsObj from scratch on each call, so the collection always reflects the values
	''' held at save time.
	''' </summary>
	Protected Overrides Sub InitSave()
		Me.FieldsObj = New TBFieldCollection

		With Me.FieldsObj
			' A string that is Nothing is sent as an empty string, while the old value is passed
			' unchanged; IIf evaluates both branches and returns Object.
			.AddField("RekID", IIf(IsNothing(mRecord.RekID), "", mRecord.RekID), "", mOldRecord.RekID, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("RekTypeID", IIf(IsNothing(mRecord.RekTypeID), "", mRecord.RekTypeID), "", mOldRecord.RekTypeID, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("PatiID", IIf(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("PatiPayTypeID", IIf(IsNothing(mRecord.PatiPayTypeID), "", mRecord.PatiPayTypeID), "", mOldRecord.PatiPayTypeID, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("PriceTypeID", IIf(IsNothing(mRecord.PriceTypeID), "", mRecord.PriceTypeID), "", mOldRecord.PriceTypeID, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("PatiNote", IIf(IsNothing(mRecord.PatiNote), "", mRecord.PatiNote), "", mOldRecord.PatiNote, FieldDefaultConversion.None, SelectStyle.None)
			' Date_Rek is passed without the Nothing check, so it can reach the collection as
			' Nothing.
			.AddField("Date_Rek", mRecord.Date_Rek, "", mOldRecord.Date_Rek, FieldDefaultConversion.None, SelectStyle.None)
			' Numeric fields pass their type's MinValue in the third argument, where the string
			' fields pass an empty string.
			.AddField("Amount", mRecord.Amount, System.Decimal.MinValue, mOldRecord.Amount, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("Amount_Pati", mRecord.Amount_Pati, System.Decimal.MinValue, mOldRecord.Amount_Pati, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("Amount_PayType", mRecord.Amount_PayType, System.Decimal.MinValue, mOldRecord.Amount_PayType, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("EmpID_Rek", IIf(IsNothing(mRecord.EmpID_Rek), "", mRecord.EmpID_Rek), "", mOldRecord.EmpID_Rek, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("PrintTimes", mRecord.PrintTimes, System.Int32.MinValue, mOldRecord.PrintTimes, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("InvoiceFlag", mRecord.InvoiceFlag, System.Int32.MinValue, mOldRecord.InvoiceFlag, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("SplitFlag_User", mRecord.SplitFlag_User, System.Int32.MinValue, mOldRecord.SplitFlag_User, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("SplitFlag_Auto", mRecord.SplitFlag_Auto, System.Int32.MinValue, mOldRecord.SplitFlag_Auto, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("ExpSrcType", IIf(IsNothing(mRecord.ExpSrcType), "", mRecord.ExpSrcType), "", mOldRecord.ExpSrcType, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("Rek_Neg", IIf(IsNothing(mRecord.Rek_Neg), "", mRecord.Rek_Neg), "", mOldRecord.Rek_Neg, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("FootID", IIf(IsNothing(mRecord.FootID), "", mRecord.FootID), "", mOldRecord.FootID, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("ReturnFlag", mRecord.ReturnFlag, System.Int32.MinValue, mOldRecord.ReturnFlag, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("Date_Canc", IIf(IsNothing(mRecord.Date_Canc), "", mRecord.Date_Canc), "", mOldRecord.Date_Canc, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("EmpID_Canc", IIf(IsNothing(mRecord.EmpID_Canc), "", mRecord.EmpID_Canc), "", mOldRecord.EmpID_Canc, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("EmpID_CheckRek", IIf(IsNothing(mRecord.EmpID_CheckRek), "", mRecord.EmpID_CheckRek), "", mOldRecord.EmpID_CheckRek, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("EmpName_CheckRek", IIf(IsNothing(mRecord.EmpName_CheckRek), "", mRecord.EmpName_CheckRek), "", mOldRecord.EmpName_CheckRek, FieldDefaultConversion.None, SelectStyle.None)
			.AddField("CancReason", IIf(IsNothing(mRecord.CancReason), "", mRecord.CancReason), "", mOldRecord.CancReason, FieldDefaultConversion.None, SelectStyle.None)

			' The key columns and table name are copied so the collection works on the same row
			' that QueryData selects.
			.PKAry = Me.PKAry
			.TableName = Me.TableName
		End With
	End Sub

	''' <summary>
	''' Empty hook; Save still calls it for service entries before Validate.
	''' </summary>
	Public Overrides Sub SyncDataBeforeSave()

	End Sub

	Public Overrides Function Save() As Boolean
		' Sync and validation run only for service entries; other callers go straight to the base
		' Save.
		If (Me.IsSvcEntry) Then
			Me.SyncDataBeforeSave()
			If Not Me.Validate Then Return False
		End If
		Return MyBase.Save
	End Function


	''' <summary>
	''' Every setter compares the whole structure with the backup, so changing a field back clears
	''' IsDirty: after Backup with RekID A, setting B gives True and setting A again gives False.
	''' </summary>
	Public Property RekID() As String
		Get
			Return mRecord.RekID
		End Get
		Set(ByVal Value As String)
			mRecord.RekID = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property RekTypeID() As String
		Get
			Return mRecord.RekTypeID
		End Get
		Set(ByVal Value As String)
			mRecord.RekTypeID = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property SerialNo() As String
		Get
			Return mRecord.SerialNo
		End Get
		Set(ByVal Value As String)
			mRecord.SerialNo = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property PatiID() As String
		Get
			Return mRecord.PatiID
		End Get
		Set(ByVal Value As String)
			mRecord.PatiID = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property PatiPayTypeID() As String
		Get
			Return mRecord.PatiPayTypeID
		End Get
		Set(ByVal Value As String)
			mRecord.PatiPayTypeID = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property PriceTypeID() As String
		Get
			Return mRecord.PriceTypeID
		End Get
		Set(ByVal Value As String)
			mRecord.PriceTypeID = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property PatiNote() As String
		Get
			Return mRecord.PatiNote
		End Get
		Set(ByVal Value As String)
			mRecord.PatiNote = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property Date_Rek() As String
		Get
			Return mRecord.Date_Rek
		End Get
		Set(ByVal Value As String)
			mRecord.Date_Rek = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	''' <summary>
	''' Decimal and Integer setters follow the same comparison; after Clear, setting Amount to 0
	''' leaves IsDirty False because 0 is already the default.
	''' </summary>
	Public Property Amount() As Decimal
		Get
			Return mRecord.Amount
		End Get
		Set(ByVal Value As Decimal)
			mRecord.Amount = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property Amount_Pati() As Decimal
		Get
			Return mRecord.Amount_Pati
		End Get
		Set(ByVal Value As Decimal)
			mRecord.Amount_Pati = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property Amount_PayType() As Decimal
		Get
			Return mRecord.Amount_PayType
		End Get
		Set(ByVal Value As Decimal)
			mRecord.Amount_PayType = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property EmpID_Rek() As String
		Get
			Return mRecord.EmpID_Rek
		End Get
		Set(ByVal Value As String)
			mRecord.EmpID_Rek = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property Date_Canc As String
		Get
			Return mRecord.Date_Canc
		End Get
		Set(ByVal Value As String)
			mRecord.Date_Canc = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property EmpID_Canc As String
		Get
			Return mRecord.EmpID_Canc
		End Get
		Set(ByVal Value As String)
			mRecord.EmpID_Canc = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property PrintTimes() As Integer
		Get
			Return mRecord.PrintTimes
		End Get
		Set(ByVal Value As Integer)
			mRecord.PrintTimes = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property InvoiceFlag() As Integer
		Get
			Return mRecord.InvoiceFlag
		End Get
		Set(ByVal Value As Integer)
			mRecord.InvoiceFlag = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property SplitFlag_User() As Integer
		Get
			Return mRecord.SplitFlag_User
		End Get
		Set(ByVal Value As Integer)
			mRecord.SplitFlag_User = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property SplitFlag_Auto() As Integer
		Get
			Return mRecord.SplitFlag_Auto
		End Get
		Set(ByVal Value As Integer)
			mRecord.SplitFlag_Auto = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property ExpSrcType() As String
		Get
			Return mRecord.ExpSrcType
		End Get
		Set(ByVal Value As String)
			mRecord.ExpSrcType = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property Rek_Neg() As String
		Get
			Return mRecord.Rek_Neg
		End Get
		Set(ByVal Value As String)
			mRecord.Rek_Neg = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property


	Public Property FootID() As String
		Get
			Return mRecord.FootID
		End Get
		Set(ByVal Value As String)
			mRecord.FootID = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property ReturnFlag() As Integer
		Get
			Return mRecord.ReturnFlag
		End Get
		Set(ByVal Value As Integer)
			mRecord.ReturnFlag = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property EmpID_CheckRek As String
		Get
			Return mRecord.EmpID_CheckRek
		End Get
		Set(ByVal Value As String)
			mRecord.EmpID_CheckRek = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property EmpName_CheckRek As String
		Get
			Return mRecord.EmpName_CheckRek
		End Get
		Set(ByVal Value As String)
			mRecord.EmpName_CheckRek = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property CancReason As String
		Get
			Return mRecord.CancReason
		End Get
		Set(ByVal Value As String)
			mRecord.CancReason = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	''' <summary>
	''' A value type whose Equals compares field by field, which is what makes the whole-record
	''' IsDirty check work.
	''' </summary>
	<DataContract(Namespace:="http://his.example/DB.HIS.CLN.ENT", Name:="typPaoRek")> _
	Public Structure typPaoRek
		<DataMember()> Public RekID As String				'Primary Key.
		<DataMember()> Public RekTypeID As String				'OPR/IPR/SPR
		<DataMember()> Public SerialNo As String
		<DataMember()> Public PatiID As String
		<DataMember()> Public PatiPayTypeID As String
		<DataMember()> Public PriceTypeID As String
		<DataMember()> Public PatiNote As String				'Patient Admission Note
		<DataMember()> Public Date_Rek As String
		<DataMember()> Public Amount As Decimal
		<DataMember()> Public Amount_Pati As Decimal
		<DataMember()> Public Amount_PayType As Decimal
		<DataMember()> Public EmpID_Rek As String
		<DataMember()> Public PrintTimes As Integer
		<DataMember()> Public InvoiceFlag As Integer
		<DataMember()> Public SplitFlag_User As Integer
		<DataMember()> Public SplitFlag_Auto As Integer
		<DataMember()> Public ExpSrcType As String
		<DataMember()> Public Rek_Neg As String
		<DataMember()> Public FootID As String
		<DataMember()> Public ReturnFlag As Integer
		<DataMember()> Public EmpID_Canc As String
		<DataMember()> Public Date_Canc As String
		<DataMember()> Public EmpID_CheckRek As String
		<DataMember()> Public EmpName_CheckRek As String
		<DataMember()> Public CancReason As String
	End Structure
End Class
