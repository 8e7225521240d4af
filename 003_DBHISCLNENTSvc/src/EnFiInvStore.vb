' Maps one row of Fi_Inv_Store, identified by the pair InvTypeID and EmpID_Inv, which also holds a
' LeftCount and the text fields InvStr and InvNow. It uses the same snapshot pattern: Backup
' copies mRecord into mOldRecord, each setter recomputes IsDirty against that copy, and Restore
' copies it back. QueryData fetches the row for the current key pair. InitSave passes current and
' snapshot values to a TBFieldCollection. SyncDataBeforeSave generates nothing, so callers must
' supply both key columns themselves.
Option Strict Off
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc

<Runtime.Serialization.DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnFiInvStore")> _
Public Class EnFiInvStore
Inherits DBOperBase
	<Runtime.Serialization.DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typFiInvStore")> _
	Public Structure typFiInvStore
			<Runtime.Serialization.DataMember()> Public InvTypeID As String
			<Runtime.Serialization.DataMember()> Public EmpID_Inv As String
			<Runtime.Serialization.DataMember()> Public LeftCount As Integer
			<Runtime.Serialization.DataMember()> Public InvStr As String
			<Runtime.Serialization.DataMember()> Public InvNow As String
	End Structure
			''' <summary>
			''' Using As New on a Structure gives the same default as a plain declaration: every
			''' String is Nothing and LeftCount is 0.
			''' </summary>
			<Runtime.Serialization.DataMember()> Private mRecord As New typFiInvStore
			<Runtime.Serialization.DataMember()> Private mOldRecord As New typFiInvStore
	Sub New()
	MyBase.New

		TableName = "Fi_Inv_Store"

		' InvTypeID and EmpID_Inv form the two-column key. Both values must be set before
		' QueryData.
		ReDim PKAry(1)
		PKAry(0) = "InvTypeID"
		PKAry(1) = "EmpID_Inv"

		' The select list has three entries, LeftCount alongside the two keys, while PKAry keeps
		' only the keys.
		ReDim SelFieldAry(2)
		SelFieldAry(0) = "InvTypeID"
		SelFieldAry(1) = "EmpID_Inv"
		SelFieldAry(2) = "LeftCount"
	End Sub
	Public Overrides Sub Backup()
		mOldRecord = mRecord
	End Sub
	Public Overrides Sub Restore()
		' The snapshot becomes current, so IsDirty is cleared without a comparison.
		mRecord = mOldRecord
		IsDirty = False
	End Sub
	Public Overrides Function Validate() As Boolean
		' Accepts every record, including ones with an empty key.
		Return True
	End Function
	Public Overrides Sub Clear()
		' After Clear, LeftCount is 0.
		mRecord = CType(Nothing, typFiInvStore)
		mOldRecord = CType(Nothing, typFiInvStore)
		ResetStatus()
	End Sub
	Public Overrides Function QueryData() As Boolean
		Dim sql As String
		Dim rs As New DataResultSet
		' Both string keys have their quotes doubled.
		sql = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(InvTypeID, "'", "''") & "' and " & PKAry(1) & "='" & Replace(EmpID_Inv, "'", "''") & "'"
		If DataObj.GetRs(sql, rs) = False Then
			Return False
		End If
		' The key pair must match exactly one row; zero rows or several rows give False without
		' setting ErrDes.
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
			.AddField("InvTypeID", IIf(IsNothing(mRecord.InvTypeID), "", mRecord.InvTypeID), "", mOldRecord.InvTypeID)
			.AddField("EmpID_Inv", IIf(IsNothing(mRecord.EmpID_Inv), "", mRecord.EmpID_Inv), "", mOldRecord.EmpID_Inv)
			' LeftCount is numeric and needs no Nothing check; its third argument is
			' Integer.MinValue, where the string fields use an empty string.
			.AddField("LeftCount", mRecord.LeftCount, Integer.MinValue, mOldRecord.LeftCount)
			.AddField("InvStr", IIf(IsNothing(mRecord.InvStr), "", mRecord.InvStr), "", mOldRecord.InvStr)
			.AddField("InvNow", IIf(IsNothing(mRecord.InvNow), "", mRecord.InvNow), "", mOldRecord.InvNow)
			.PKAry = PKAry
			.TableName = TableName
		End With
	End Sub
	''' <summary>
	''' Left empty, so both keys and all values are saved exactly as the caller set them.
	''' </summary>
	Public Overrides Sub SyncDataBeforeSave()
	End Sub
	Public Property InvTypeID() As String
		Get
			Return mRecord.InvTypeID
		End Get
		Set(ByVal Value As String)
            mRecord.InvTypeID = Value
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
	Public Property LeftCount() As Integer
		Get
			Return mRecord.LeftCount
		End Get
		Set(ByVal Value As Integer)
            mRecord.LeftCount = Value
            ' Setting LeftCount back to the value it had at Backup makes IsDirty False again.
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
	Public Property InvNow() As String
		Get
			Return mRecord.InvNow
		End Get
		Set(ByVal Value As String)
            mRecord.InvNow = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
End Class
