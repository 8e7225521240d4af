' Maps one row of the Fi_Inv_Inout table, keyed by InoutID, onto a record held in mRecord, with
' mOldRecord as a snapshot taken by Backup. Each property setter writes into mRecord and then
' recomputes IsDirty by comparing it with the snapshot, so IsDirty tracks a real difference rather
' than whether a setter ran. QueryData loads the row for the current InoutID. Before a save,
' SyncDataBeforeSave assigns a new InoutID and a default Date_Inout, and InitSave then passes
' current and snapshot values to a TBFieldCollection for the base class.
Option Strict Off
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc

<Runtime.Serialization.DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnFiInvInOut")> _
Public Class EnFiInvInOut
Inherits DBOperBase
	<Runtime.Serialization.DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typFiInvInout")> _
	Public Structure typFiInvInout
			<Runtime.Serialization.DataMember()> Public InoutID As String
			<Runtime.Serialization.DataMember()> Public InOutTypeID As String
			<Runtime.Serialization.DataMember()> Public Direct As Integer
			<Runtime.Serialization.DataMember()> Public EmpID_Inv As String
			<Runtime.Serialization.DataMember()> Public EmpID_Inout As String
			<Runtime.Serialization.DataMember()> Public Date_Inout As String
			<Runtime.Serialization.DataMember()> Public Note As String
			<Runtime.Serialization.DataMember()> Public InvStr As String
			<Runtime.Serialization.DataMember()> Public InvCount As Long
			<Runtime.Serialization.DataMember()> Public InvTypeID As String
	End Structure
			''' <summary>
			''' Both the current record and the snapshot are data members, so a serialized instance
			''' keeps its baseline for dirty checks.
			''' </summary>
			<Runtime.Serialization.DataMember()> Private mRecord As typFiInvInout
			<Runtime.Serialization.DataMember()> Private mOldRecord As typFiInvInout
	Sub New()
	MyBase.New
		TableName = "Fi_Inv_Inout"
		' A single key column, which QueryData reads back through PKAry(0) to build its WHERE
		' clause.
		ReDim PKAry(0)
		PKAry(0) = "InoutID"
		ReDim SelFieldAry(0)
		SelFieldAry(0) = "InoutID"
	End Sub
	Public Overrides Sub Backup()
		' After this, every setter compares against these values until the next Backup, Restore or
		' Clear.
		mOldRecord = mRecord
	End Sub
	Public Overrides Sub Restore()
		' Because mRecord now equals the snapshot, IsDirty can be set to False directly instead of
		' being recomputed.
		mRecord = mOldRecord
		IsDirty = False
	End Sub
	Public Overrides Function Validate() As Boolean
		Return True
	End Function
	Public Overrides Sub Clear()
		' Resets both records to the structure default: every String becomes Nothing, and Direct
		' and InvCount become 0.
		mRecord = CType(Nothing, typFiInvInout)
		mOldRecord = CType(Nothing, typFiInvInout)
		ResetStatus()
	End Sub
	Public Overrides Function QueryData() As Boolean
		Dim sql As String
		Dim rs As New DataResultSet
		' Single quotes are doubled, so an InoutID of A'B produces the condition InoutID='A''B'.
		sql = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(InoutID, "'", "''") & "'"
		If DataObj.GetRs(sql, rs) = False Then
			Return False
		End If
		' No row and duplicate rows are both rejected here, and ErrDes is left unchanged.
		If rs.RowCount <> 1 Then
			Return False
		End If
		If rs.FillObject(Me) = False Then
			ErrDes = rs.ErrDes
			Return False
		End If
		Return True
	End Function
	Protected Overrides Sub InitSave()
		FieldsObj = New TBFieldCollection
		With FieldsObj
			' Each field pairs the current value with its snapshot value from mOldRecord; IIf
			' turns a Nothing string into an empty string first.
			.AddField("InoutID", IIf(IsNothing(mRecord.InoutID), "", mRecord.InoutID), "", mOldRecord.InoutID)
			.AddField("InOutTypeID", IIf(IsNothing(mRecord.InOutTypeID), "", mRecord.InOutTypeID), "", mOldRecord.InOutTypeID)
			.AddField("Direct", mRecord.Direct, Integer.MinValue, mOldRecord.Direct)
			.AddField("EmpID_Inv", IIf(IsNothing(mRecord.EmpID_Inv), "", mRecord.EmpID_Inv), "", mOldRecord.EmpID_Inv)
			.AddField("EmpID_Inout", IIf(IsNothing(mRecord.EmpID_Inout), "", mRecord.EmpID_Inout), "", mOldRecord.EmpID_Inout)
			' Date_Inout is passed as is; SyncDataBeforeSave fills it whenever it is Nothing or
			' empty.
			.AddField("Date_Inout", mRecord.Date_Inout, "", mOldRecord.Date_Inout)
			.AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note)
			.AddField("InvStr", IIf(IsNothing(mRecord.InvStr), "", mRecord.InvStr), "", mOldRecord.InvStr)
			.AddField("InvCount", mRecord.InvCount, Integer.MinValue, mOldRecord.InvCount)
			.AddField("InvTypeID", IIf(IsNothing(mRecord.InvTypeID), "", mRecord.InvTypeID), "", mOldRecord.InvTypeID)
			.PKAry = PKAry
			.TableName = TableName
		End With
	End Sub
	Public Overrides Sub SyncDataBeforeSave()
		' Runs on every call, so any InoutID set by a caller is replaced by the value built from
		' ClientID.
		InoutID = PaPubType.GetOperDateTimeString(ClientID)

		' OrElse stops before the comparison when the value is Nothing; the default is taken from
		' the server clock in yyyy-MM-dd HH:mm:ss form.
		If IsNothing(Date_Inout) OrElse Date_Inout = "" Then
			Date_Inout = DataObj.GetServerTime("yyyy-MM-dd HH:mm:ss")
		End If

	End Sub
	Public Property InoutID() As String
		Get
			Return mRecord.InoutID
		End Get
		Set(ByVal Value As String)
            mRecord.InoutID = Value
            ' If Backup ran with InoutID "A" and the caller sets "B", IsDirty is True; setting "A"
            ' again makes it False.
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property InOutTypeID() As String
		Get
			Return mRecord.InOutTypeID
		End Get
		Set(ByVal Value As String)
            mRecord.InOutTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property Direct() As Integer
		Get
			Return mRecord.Direct
		End Get
		Set(ByVal Value As Integer)
            mRecord.Direct = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property EmpID_Inv() As String
		Get
			Return mRecord.EmpID_Inv
		End Get
		Set(ByVal Value As String)
            mRecord.EmpID_Inv = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property EmpID_Inout() As String
		Get
			Return mRecord.EmpID_Inout
		End Get
		Set(ByVal Value As String)
            mRecord.EmpID_Inout = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property Date_Inout() As String
		Get
			Return mRecord.Date_Inout
		End Get
		Set(ByVal Value As String)
            mRecord.Date_Inout = Value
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
	Public Property InvStr() As String
		Get
			Return mRecord.InvStr
		End Get
		Set(ByVal Value As String)
            mRecord.InvStr = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property InvCount() As Long
		Get
			Return mRecord.InvCount
		End Get
		Set(ByVal Value As Long)
            mRecord.InvCount = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property InvTypeID() As String
		Get
			Return mRecord.InvTypeID
		End Get
		Set(ByVal Value As String)
            mRecord.InvTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
End Class
