' Maps one row of Fi_Pai_Inv_Split, keyed by InvTypeID together with InvID. The row holds
' Date_Inv, EmpID, FootID, the begin and end dates, and a group of cancellation fields: CancFlag,
' CancType, EmpID_Canc, Date_Canc and Reason_Canc. It uses the same current-and-snapshot pair as
' the other entities: Backup and Restore copy between mRecord and mOldRecord, and each setter
' recomputes IsDirty from that pair. The constructor sets the table name and the two key columns,
' and InitSave sends all twelve columns, each with its snapshot value, to a TBFieldCollection.
Option Strict Off
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc

<Runtime.Serialization.DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnFiPaiInvSplit")> _
Public Class EnFiPaiInvSplit
Inherits DBOperBase
	<Runtime.Serialization.DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typFiPaiInvSplit")> _
	Public Structure typFiPaiInvSplit
			<Runtime.Serialization.DataMember()> Public InvTypeID As String
			<Runtime.Serialization.DataMember()> Public InvID As String
			<Runtime.Serialization.DataMember()> Public Date_Inv As String
			<Runtime.Serialization.DataMember()> Public EmpID As String
			<Runtime.Serialization.DataMember()> Public FootID As String
			<Runtime.Serialization.DataMember()> Public CancFlag As Integer
			<Runtime.Serialization.DataMember()> Public CancType As Integer
			<Runtime.Serialization.DataMember()> Public EmpID_Canc As String
			<Runtime.Serialization.DataMember()> Public Date_Canc As String
			<Runtime.Serialization.DataMember()> Public Reason_Canc As String
			<Runtime.Serialization.DataMember()> Public Date_BegInv As String
			<Runtime.Serialization.DataMember()> Public Date_EndInv As String
	End Structure
			''' <summary>
			''' Declared without initialisers, so both records start at the structure default until
			''' Backup or a setter changes them.
			''' </summary>
			<Runtime.Serialization.DataMember()> Private mRecord As typFiPaiInvSplit
			<Runtime.Serialization.DataMember()> Private mOldRecord As typFiPaiInvSplit
	Sub New()
	MyBase.New
		TableName = "Fi_Pai_Inv_Split"
		' A two-entry key: rows are told apart by InvTypeID and InvID together, not by either
		' column alone.
		ReDim PKAry(1)
		PKAry(0) = "InvTypeID"
		PKAry(1) = "InvID"
	End Sub
	Public Overrides Sub Backup()
		mOldRecord = mRecord
	End Sub
	Public Overrides Sub Restore()
		' Restore reverts every pending edit at once, because the whole structure is copied.
		mRecord = mOldRecord
		IsDirty = False
	End Sub
	Public Overrides Sub Clear()
		' After this, CancFlag and CancType are 0 and every string field is Nothing.
		mRecord = CType(Nothing, typFiPaiInvSplit)
		mOldRecord = CType(Nothing, typFiPaiInvSplit)
		ResetStatus()
	End Sub
	Protected Overrides Sub InitSave()
		FieldsObj = New TBFieldCollection
		With FieldsObj
			' Every string column goes through IIf, so a Nothing value is sent as an empty string
			' while the old value comes from mOldRecord unchanged.
			.AddField("InvTypeID", IIf(IsNothing(mRecord.InvTypeID), "", mRecord.InvTypeID), "", mOldRecord.InvTypeID)
			.AddField("InvID", IIf(IsNothing(mRecord.InvID), "", mRecord.InvID), "", mOldRecord.InvID)
			.AddField("Date_Inv", IIf(IsNothing(mRecord.Date_Inv), "", mRecord.Date_Inv), "", mOldRecord.Date_Inv)
			.AddField("EmpID", IIf(IsNothing(mRecord.EmpID), "", mRecord.EmpID), "", mOldRecord.EmpID)
			.AddField("FootID", IIf(IsNothing(mRecord.FootID), "", mRecord.FootID), "", mOldRecord.FootID)
			' The two cancellation integers are the only numeric columns; both use
			' Integer.MinValue as their third argument.
			.AddField("CancFlag", mRecord.CancFlag, Integer.MinValue, mOldRecord.CancFlag)
			.AddField("CancType", mRecord.CancType, Integer.MinValue, mOldRecord.CancType)
			.AddField("EmpID_Canc", IIf(IsNothing(mRecord.EmpID_Canc), "", mRecord.EmpID_Canc), "", mOldRecord.EmpID_Canc)
			' Date_Canc, like the other date strings, becomes an empty string when it was never
			' set.
			.AddField("Date_Canc", IIf(IsNothing(mRecord.Date_Canc), "", mRecord.Date_Canc), "", mOldRecord.Date_Canc)
			.AddField("Reason_Canc", IIf(IsNothing(mRecord.Reason_Canc), "", mRecord.Reason_Canc), "", mOldRecord.Reason_Canc)
			.AddField("Date_BegInv", IIf(IsNothing(mRecord.Date_BegInv), "", mRecord.Date_BegInv), "", mOldRecord.Date_BegInv)
			.AddField("Date_EndInv", IIf(IsNothing(mRecord.Date_EndInv), "", mRecord.Date_EndInv), "", mOldRecord.Date_EndInv)
			' The key array and table name are copied so the collection carries which columns
			' identify the row.
			.PKAry = PKAry
			.TableName = TableName
		End With
	End Sub
	Public Property InvTypeID() As String
		Get
			Return mRecord.InvTypeID
		End Get
		Set(ByVal Value As String)
            mRecord.InvTypeID = Value
            ' Comparing the whole structure means a change to one key column marks the record
            ' dirty even when every other field is unchanged.
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property InvID() As String
		Get
			Return mRecord.InvID
		End Get
		Set(ByVal Value As String)
            mRecord.InvID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property Date_Inv() As String
		Get
			Return mRecord.Date_Inv
		End Get
		Set(ByVal Value As String)
            mRecord.Date_Inv = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property EmpID() As String
		Get
			Return mRecord.EmpID
		End Get
		Set(ByVal Value As String)
            mRecord.EmpID = Value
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
	Public Property CancFlag() As Integer
		Get
			Return mRecord.CancFlag
		End Get
		Set(ByVal Value As Integer)
            mRecord.CancFlag = Value
            ' If Backup ran with CancFlag 0, setting 1 makes IsDirty True, and setting 0 again
            ' makes it False.
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property CancType() As Integer
		Get
			Return mRecord.CancType
		End Get
		Set(ByVal Value As Integer)
            mRecord.CancType = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property EmpID_Canc() As String
		Get
			Return mRecord.EmpID_Canc
		End Get
		Set(ByVal Value As String)
            mRecord.EmpID_Canc = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property Date_Canc() As String
		Get
			Return mRecord.Date_Canc
		End Get
		Set(ByVal Value As String)
            mRecord.Date_Canc = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property Reason_Canc() As String
		Get
			Return mRecord.Reason_Canc
		End Get
		Set(ByVal Value As String)
            mRecord.Reason_Canc = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property Date_BegInv() As String
		Get
			Return mRecord.Date_BegInv
		End Get
		Set(ByVal Value As String)
            mRecord.Date_BegInv = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property Date_EndInv() As String
		Get
			Return mRecord.Date_EndInv
		End Get
		Set(ByVal Value As String)
            mRecord.Date_EndInv = Value
            ' The last setter follows the same rule: IsDirty is recomputed from the full record on
            ' each assignment.
            IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
End Class
