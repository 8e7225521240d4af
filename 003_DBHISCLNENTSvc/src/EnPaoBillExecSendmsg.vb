' Maps one row of the Pao_Bill_Exec_Sendmsg table, keyed by MsgID, onto a serializable entity
' built on DBOperBase. Current values live in mRecord and a snapshot lives in mOldRecord. Every
' property setter writes mRecord and then recomputes IsDirty by comparing the two, while Backup,
' Restore and Clear copy data between them. QueryData loads the row for the current MsgID through
' DataObj and FillObject. Save defers to the base class, and InitSave supplies a field list that
' pairs each current value with its snapshot value, so MsgID must be set before QueryData is
' called.
Imports DB.Base.Data.Svc
Imports System.Runtime.Serialization

<DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnPaoBillExecSendmsg")> _
Public Class EnPaoBillExecSendmsg
	Inherits DBOperBase
	<DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typPaoBillExecSendmsg")> _
	Public Structure typPaoBillExecSendmsg
		 ''' <summary>
		 ''' Dates are held as strings, and only PrtTimes and FinishFlag are integers; InitSave
		 ''' passes the date strings without the Nothing-to-empty substitution it applies to the
		 ''' other string fields.
		 ''' </summary>
		 <DataMember()> Public MsgID As String
		 <DataMember()> Public MsgName As String
		 <DataMember()> Public Date_Msg As String
		 <DataMember()> Public MsgTypeID As String
		 <DataMember()> Public SerialNo As String
		 <DataMember()> Public OrdID As String
		 <DataMember()> Public OrgID_Exec As String
		 <DataMember()> Public OrgName_Exec As String
		 <DataMember()> Public OrgID_Msg As String
		 <DataMember()> Public OrgName_Msg As String
		 <DataMember()> Public PrtTimes As Integer
		 <DataMember()> Public EmpID_Prt As String
		 <DataMember()> Public PrtDate As String
		 <DataMember()> Public EmpID_Exec As String
		 <DataMember()> Public Date_Exec As String
		 <DataMember()> Public FinishFlag As Integer
		 <DataMember()> Public Note As String
	End Structure

	 ''' <summary>
	 ''' Both records are data members, so a serialized copy of the entity keeps the edited values
	 ''' together with the snapshot they are compared against.
	 ''' </summary>
	 <DataMember()> Private mRecord As typPaoBillExecSendmsg
	 <DataMember()> Private mOldRecord As typPaoBillExecSendmsg
	 ''' <summary>
	 ''' The key array and the select-field array each hold only MsgID, and QueryData builds its
	 ''' WHERE clause from PKAry(0), so changing the key column here also changes the lookup.
	 ''' </summary>
	 Sub New()
		  TableName = "Pao_Bill_Exec_Sendmsg"
		  PKAry = New String(0) {}
		  PKAry(0) = "MsgID"
		  SelFieldAry = New String(0) {}
		  SelFieldAry(0) = "MsgID"
	 End Sub
	''' <summary>
	''' Structure assignment copies every field, so later edits to mRecord leave the snapshot
	''' unchanged and IsDirty then measures changes from this point.
	''' </summary>
	Public Overrides Sub Backup()
		mOldRecord = mRecord
	End Sub
	''' <summary>
	''' Discards edits by copying the snapshot back; IsDirty is cleared directly because the two
	''' records are now equal.
	''' </summary>
	Public Overrides Sub Restore()
		mRecord = mOldRecord
		Me.IsDirty = False
	End Sub

	''' <summary>
	''' Always accepts, so the validation step in Save never blocks a save for this entity.
	''' </summary>
	Public Overrides Function Validate() As Boolean
		Return True
	End Function
	Public Overrides Sub Clear()
		' Both records receive the same default structure, with Nothing strings and zero integers,
		' so they compare equal afterwards; the base-class ResetStatus follows.
		Dim o As Object = New typPaoBillExecSendmsg()
		mRecord = CType(o, typPaoBillExecSendmsg)
		mOldRecord = CType(o, typPaoBillExecSendmsg)
		Me.ResetStatus()
	End Sub
	Public Overrides Function QueryData() As Boolean
		' SyncDataBeforeQuery runs only on the service-entry path.
		If Me.IsSvcEntry = True Then
			SyncDataBeforeQuery()
		End If

		Dim t As DataResultSet
		Dim SqlStr As String

		t = New DataResultSet
		' Single quotes in MsgID are doubled for the SQL literal, so a key of O'K is written as
		' 'O''K'.
		SqlStr = "Select * From "&Me.TableName & " Where "&Me.PKAry(0)& _
			"='" & Replace(Me.MsgID, "'", "''") & "'"
			If Me.DataObj.GetRs(SqlStr, t) = True Then
				' Zero matching rows and several matching rows both return False without setting
				' ErrDes; only a FillObject failure copies the result set's error text.
				If t.RowCount = 1 Then
				If t.FillObject(Me) = True Then
					 Return True
				Else
					 Me.ErrDes = t.ErrDes
					 Return False
				End If
			Else
				Return False
			End If
		Else
			Return False
		End If
	End Function
	Public Overrides Function Save() As Boolean
		' Syncing and validation run only when IsSvcEntry is set; otherwise control goes straight
		' to the base Save.
		If Me.IsSvcEntry = True Then
			SyncDataBeforeSave()
			If Me.Validate() = False Then
				Return False
			End If
		End If
		Return MyBase.Save()
	End Function
	''' <summary>
	''' Each AddField call passes the column name, the current value, a type-specific third argument
	''' (an empty string for strings, Integer.MinValue for integers) and the snapshot value; string
	''' columns have Nothing replaced by an empty string through IIf, except Date_Msg and PrtDate.
	''' </summary>
	Protected Overrides Sub InitSave()
		Me.FieldsObj = New TBFieldCollection

		With Me.FieldsObj
			 .AddField("MsgID", IIf(IsNothing(mRecord.MsgID) = True, "", mRecord.MsgID), "", mOldRecord.MsgID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("MsgName", IIf(IsNothing(mRecord.MsgName) = True, "", mRecord.MsgName), "", mOldRecord.MsgName, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("Date_Msg", mRecord.Date_Msg, "", mOldRecord.Date_Msg, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("MsgTypeID", IIf(IsNothing(mRecord.MsgTypeID) = True, "", mRecord.MsgTypeID), "", mOldRecord.MsgTypeID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo) = True, "", mRecord.SerialNo), "", mOldRecord.SerialNo, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("OrdID", IIf(IsNothing(mRecord.OrdID) = True, "", mRecord.OrdID), "", mOldRecord.OrdID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("OrgID_Exec", IIf(IsNothing(mRecord.OrgID_Exec) = True, "", mRecord.OrgID_Exec), "", mOldRecord.OrgID_Exec, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("OrgName_Exec", IIf(IsNothing(mRecord.OrgName_Exec) = True, "", mRecord.OrgName_Exec), "", mOldRecord.OrgName_Exec, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("OrgID_Msg", IIf(IsNothing(mRecord.OrgID_Msg) = True, "", mRecord.OrgID_Msg), "", mOldRecord.OrgID_Msg, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("OrgName_Msg", IIf(IsNothing(mRecord.OrgName_Msg) = True, "", mRecord.OrgName_Msg), "", mOldRecord.OrgName_Msg, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("PrtTimes", mRecord.PrtTimes, Integer.MinValue, mOldRecord.PrtTimes, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("EmpID_Prt", IIf(IsNothing(mRecord.EmpID_Prt) = True, "", mRecord.EmpID_Prt), "", mOldRecord.EmpID_Prt, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("PrtDate", mRecord.PrtDate, "", mOldRecord.PrtDate, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("EmpID_Exec", IIf(IsNothing(mRecord.EmpID_Exec) = True, "", mRecord.EmpID_Exec), "", mOldRecord.EmpID_Exec, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("Date_Exec", mRecord.Date_Exec, "", mOldRecord.Date_Exec, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("FinishFlag", mRecord.FinishFlag, Integer.MinValue, mOldRecord.FinishFlag, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("Note", IIf(IsNothing(mRecord.Note) = True, "", mRecord.Note), "", mOldRecord.Note, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 ' The collection receives the same key list and table name that the entity itself
			 ' uses.
			 .PKAry = Me.PKAry
			.TableName=Me.TableName
		End With
	End Sub

	'此函数在新增，或更新前用于同步数据，将界面控件中的数据同步到对象数据
	Public Overrides Sub SyncDataBeforeSave()

	End Sub
	 ''' <summary>
	 ''' Every setter follows this pattern: it writes mRecord, then sets IsDirty from a
	 ''' field-by-field structure comparison with mOldRecord, so setting a value back to its
	 ''' snapshot value clears IsDirty again. Changing MsgID also changes which row QueryData loads.
	 ''' </summary>
	 Public Property MsgID() As String
		Get
			Return mRecord.MsgID
		End Get
		Set(ByVal Value As String)
			mRecord.MsgID = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property MsgName() As String
		Get
			Return mRecord.MsgName
		End Get
		Set(ByVal Value As String)
			mRecord.MsgName = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property Date_Msg() As String
		Get
			Return mRecord.Date_Msg
		End Get
		Set(ByVal Value As String)
			mRecord.Date_Msg = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property MsgTypeID() As String
		Get
			Return mRecord.MsgTypeID
		End Get
		Set(ByVal Value As String)
			mRecord.MsgTypeID = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property SerialNo() As String
		Get
			Return mRecord.SerialNo
		End Get
		Set(ByVal Value As String)
			mRecord.SerialNo = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property OrdID() As String
		Get
			Return mRecord.OrdID
		End Get
		Set(ByVal Value As String)
			mRecord.OrdID = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property OrgID_Exec() As String
		Get
			Return mRecord.OrgID_Exec
		End Get
		Set(ByVal Value As String)
			mRecord.OrgID_Exec = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property OrgName_Exec() As String
		Get
			Return mRecord.OrgName_Exec
		End Get
		Set(ByVal Value As String)
			mRecord.OrgName_Exec = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property OrgID_Msg() As String
		Get
			Return mRecord.OrgID_Msg
		End Get
		Set(ByVal Value As String)
			mRecord.OrgID_Msg = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property OrgName_Msg() As String
		Get
			Return mRecord.OrgName_Msg
		End Get
		Set(ByVal Value As String)
			mRecord.OrgName_Msg = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 ''' <summary>
	 ''' Being an Integer, an unset PrtTimes reads as 0 rather than Nothing, and Clear leaves it at
	 ''' 0.
	 ''' </summary>
	 Public Property PrtTimes() As Integer
		Get
			Return mRecord.PrtTimes
		End Get
		Set(ByVal Value As Integer)
			mRecord.PrtTimes = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property EmpID_Prt() As String
		Get
			Return mRecord.EmpID_Prt
		End Get
		Set(ByVal Value As String)
			mRecord.EmpID_Prt = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property PrtDate() As String
		Get
			Return mRecord.PrtDate
		End Get
		Set(ByVal Value As String)
			mRecord.PrtDate = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property EmpID_Exec() As String
		Get
			Return mRecord.EmpID_Exec
		End Get
		Set(ByVal Value As String)
			mRecord.EmpID_Exec = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property Date_Exec() As String
		Get
			Return mRecord.Date_Exec
		End Get
		Set(ByVal Value As String)
			mRecord.Date_Exec = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 ''' <summary>
	 ''' As with PrtTimes, a cleared record holds 0 here, and InitSave passes the value through
	 ''' unchanged.
	 ''' </summary>
	 Public Property FinishFlag() As Integer
		Get
			Return mRecord.FinishFlag
		End Get
		Set(ByVal Value As Integer)
			mRecord.FinishFlag = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 ''' <summary>
	 ''' InitSave converts a Nothing Note to an empty string before it is saved.
	 ''' </summary>
	 Public Property Note() As String
		Get
			Return mRecord.Note
		End Get
		Set(ByVal Value As String)
			mRecord.Note = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
End Class
