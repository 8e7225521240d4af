' Maps one row of the Pao_Ord_Exec table, identified by the pair ORDID and RowNo, onto a
' serializable DBOperBase entity. Edits go into mRecord while mOldRecord keeps a snapshot; each
' setter recomputes IsDirty by comparing them, and Backup, Restore and Clear copy between them.
' QueryData loads the row for the current ORDID and RowNo. Save defers to the base class, with
' InitSave supplying the current and snapshot values of every column. NewRowNo proposes the next
' row number for an order from the highest one already stored.
Imports DB.Base.Data.Svc
Imports System.Runtime.Serialization

<DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnPaoOrdExec")> _
Public Class EnPaoOrdExec
	Inherits DBOperBase
	<DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typPaoOrdExec")> _
	Public Structure typPaoOrdExec
		 ''' <summary>
		 ''' ORDID and RowNo form the key; RowNo_Ord is an ordinary column and plays no part in the
		 ''' lookup.
		 ''' </summary>
		 <DataMember()> Public ORDID As String
		 <DataMember()> Public RowNo_Ord As Integer
		 <DataMember()> Public RowNo As Integer
		 <DataMember()> Public ExecTypeID As String
		 <DataMember()> Public CancFlag As Integer
		 <DataMember()> Public Date_Exec As String
		 <DataMember()> Public OrgID_Exec As String
		 <DataMember()> Public OrgName_Exec As String
		 <DataMember()> Public OrgFullPathID_Exec As String
		 <DataMember()> Public EmpID_Exec As String
		 <DataMember()> Public EmpName_Exec As String
		 ''' <summary>
		 ''' Quantity_Exec is the only Decimal field, and InitSave gives it Decimal.MinValue as its
		 ''' third argument.
		 ''' </summary>
		 <DataMember()> Public Quantity_Exec As Decimal
		 <DataMember()> Public ExecFlag_Reserve As Integer
		 <DataMember()> Public SerialNo As String
		 <DataMember()> Public Note As String
	End Structure

	 ''' <summary>
	 ''' Both records are data members, so a serialized entity carries its edits together with the
	 ''' snapshot used for IsDirty.
	 ''' </summary>
	 <DataMember()> Private mRecord As typPaoOrdExec
	 <DataMember()> Private mOldRecord As typPaoOrdExec
	 ''' <summary>
	 ''' The key has two parts, and QueryData reads PKAry(0) and PKAry(1) in that order, so the
	 ''' order here fixes which column each condition tests.
	 ''' </summary>
	 Sub New()
		  TableName = "Pao_Ord_Exec"
		  PKAry = New String(1) {}
		  PKAry(0) = "ORDID"
		  PKAry(1) = "RowNo"
		  SelFieldAry = New String(1) {}
		  SelFieldAry(0) = "ORDID"
		  SelFieldAry(1) = "RowNo"
	 End Sub
	''' <summary>
	''' Structure assignment copies every field, so IsDirty measures changes from this snapshot
	''' onward.
	''' </summary>
	Public Overrides Sub Backup()
		mOldRecord = mRecord
	End Sub
	''' <summary>
	''' Copies the snapshot back over the edits and clears IsDirty, since the records now match.
	''' </summary>
	Public Overrides Sub Restore()
		mRecord = mOldRecord
		Me.IsDirty = False
	End Sub

	''' <summary>
	''' Always accepts, so Save never stops at validation for this entity.
	''' </summary>
	Public Overrides Function Validate() As Boolean
		Return True
	End Function
	Public Overrides Sub Clear()
		' Both records get the same default structure, so nothing compares as dirty until a setter
		' runs.
		Dim o As Object = New typPaoOrdExec()
		mRecord = CType(o, typPaoOrdExec)
		mOldRecord = CType(o, typPaoOrdExec)
		Me.ResetStatus()
	End Sub
	Public Overrides Function QueryData() As Boolean
		If Me.IsSvcEntry = True Then
			SyncDataBeforeQuery()
		End If

		Dim t As DataResultSet
		Dim SqlStr As String

		t = New DataResultSet
		SqlStr = "Select * From "&Me.TableName & " Where "&Me.PKAry(0)& _
			"='" & Replace(Me.ORDID, "'", "''") & "' and "& Me.PKAry(1) & "=" & Me.RowNo
			If Me.DataObj.GetRs(SqlStr, t) = True Then
				' No match or more than one match returns False with ErrDes left as it was.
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
		' Sync and validation run only on the service-entry path, and then the base Save runs.
		If Me.IsSvcEntry = True Then
			SyncDataBeforeSave()
			If Me.Validate() = False Then
				Return False
			End If
		End If
		Return MyBase.Save()
	End Function
	''' <summary>
	''' Integer and Decimal columns pass their stored value, with Integer.MinValue or
	''' Decimal.MinValue as the third argument; string columns other than Date_Exec have Nothing
	''' replaced by an empty string.
	''' </summary>
	Protected Overrides Sub InitSave()
		Me.FieldsObj = New TBFieldCollection

		With Me.FieldsObj
			 .AddField("ORDID", IIf(IsNothing(mRecord.ORDID) = True, "", mRecord.ORDID), "", mOldRecord.ORDID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("RowNo_Ord", mRecord.RowNo_Ord, Integer.MinValue, mOldRecord.RowNo_Ord, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("RowNo", mRecord.RowNo, Integer.MinValue, mOldRecord.RowNo, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("ExecTypeID", IIf(IsNothing(mRecord.ExecTypeID) = True, "", mRecord.ExecTypeID), "", mOldRecord.ExecTypeID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("CancFlag", mRecord.CancFlag, Integer.MinValue, mOldRecord.CancFlag, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("Date_Exec", mRecord.Date_Exec, "", mOldRecord.Date_Exec, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("OrgID_Exec", IIf(IsNothing(mRecord.OrgID_Exec) = True, "", mRecord.OrgID_Exec), "", mOldRecord.OrgID_Exec, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("OrgName_Exec", IIf(IsNothing(mRecord.OrgName_Exec) = True, "", mRecord.OrgName_Exec), "", mOldRecord.OrgName_Exec, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("OrgFullPathID_Exec", IIf(IsNothing(mRecord.OrgFullPathID_Exec) = True, "", mRecord.OrgFullPathID_Exec), "", mOldRecord.OrgFullPathID_Exec, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("EmpID_Exec", IIf(IsNothing(mRecord.EmpID_Exec) = True, "", mRecord.EmpID_Exec), "", mOldRecord.EmpID_Exec, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("EmpName_Exec", IIf(IsNothing(mRecord.EmpName_Exec) = True, "", mRecord.EmpName_Exec), "", mOldRecord.EmpName_Exec, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 ' New Decimal(-1, -1, -1, True, 0) sets all 96 magnitude bits, a negative sign and
			 ' scale zero, which equals Decimal.MinValue, in the same argument position where
			 ' integer columns use Integer.MinValue.
			 .AddField("Quantity_Exec", mRecord.Quantity_Exec, New Decimal(-1, -1, -1, True, 0), mOldRecord.Quantity_Exec, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("ExecFlag_Reserve", mRecord.ExecFlag_Reserve, Integer.MinValue, mOldRecord.ExecFlag_Reserve, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo) = True, "", mRecord.SerialNo), "", mOldRecord.SerialNo, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .AddField("Note", IIf(IsNothing(mRecord.Note) = True, "", mRecord.Note), "", mOldRecord.Note, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
			 .PKAry = Me.PKAry
			.TableName=Me.TableName
		End With
	End Sub

	'此函数在新增，或更新前用于同步数据，将界面控件中的数据同步到对象数据
	Public Overrides Sub SyncDataBeforeSave()

	End Sub
	 ''' <summary>
	 ''' Each setter writes mRecord and then compares the whole structure with mOldRecord, so
	 ''' restoring the original value clears IsDirty.
	 ''' </summary>
	 Public Property ORDID() As String
		Get
			Return mRecord.ORDID
		End Get
		Set(ByVal Value As String)
			mRecord.ORDID = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property RowNo_Ord() As Integer
		Get
			Return mRecord.RowNo_Ord
		End Get
		Set(ByVal Value As Integer)
			mRecord.RowNo_Ord = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 ''' <summary>
	 ''' RowNo is half of the key, so changing it and then calling QueryData loads a different row.
	 ''' </summary>
	 Public Property RowNo() As Integer
		Get
			Return mRecord.RowNo
		End Get
		Set(ByVal Value As Integer)
			mRecord.RowNo = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property ExecTypeID() As String
		Get
			Return mRecord.ExecTypeID
		End Get
		Set(ByVal Value As String)
			mRecord.ExecTypeID = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property CancFlag() As Integer
		Get
			Return mRecord.CancFlag
		End Get
		Set(ByVal Value As Integer)
			mRecord.CancFlag = Value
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
	 Public Property OrgFullPathID_Exec() As String
		Get
			Return mRecord.OrgFullPathID_Exec
		End Get
		Set(ByVal Value As String)
			mRecord.OrgFullPathID_Exec = Value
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
	 Public Property EmpName_Exec() As String
		Get
			Return mRecord.EmpName_Exec
		End Get
		Set(ByVal Value As String)
			mRecord.EmpName_Exec = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 ''' <summary>
	 ''' The Decimal value is compared field by field like the others, so a change in Quantity_Exec
	 ''' alone marks the entity dirty.
	 ''' </summary>
	 Public Property Quantity_Exec() As Decimal
		Get
			Return mRecord.Quantity_Exec
		End Get
		Set(ByVal Value As Decimal)
			mRecord.Quantity_Exec = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	 Public Property ExecFlag_Reserve() As Integer
		Get
			Return mRecord.ExecFlag_Reserve
		End Get
		Set(ByVal Value As Integer)
			mRecord.ExecFlag_Reserve = Value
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
	 Public Property Note() As String
		Get
			Return mRecord.Note
		End Get
		Set(ByVal Value As String)
			mRecord.Note = Value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	 End Property
	''' <summary>
	''' Clears ErrDes, then returns the next RowNo for aOrdID as a string. The result is the stored
	''' maximum plus one, "1" when the order has no rows because MAX yields NULL, or "0" when
	''' GetScalar returns Nothing. For stored rows 1, 2 and 5 it returns "6".
	''' </summary>
	Public Function NewRowNo(ByVal aOrdID As String, ByVal aRowNo As Integer) As String
		Dim SqlStr As String = ""
		Dim o As Object
		Dim strMaxRowNo As String = ""

		ErrDes = ""
		' Only the order ID filters the query, with its single quotes doubled as in QueryData.
		SqlStr = "Select Max(Rowno) From " & TableName & " Where OrdID='" & Replace(aOrdID, "'", "''") & "'"
		o = DataObj.GetScalar(SqlStr)

		If IsNothing(o) = False Then
			If Convert.IsDBNull(o) = True Then
				' Assigning the Integer 1 to a String variable stores "1" through implicit
				' conversion.
				strMaxRowNo = 1
			Else
				' Convert.ToInt32 matches the 32-bit RowNo column.
				strMaxRowNo = Convert.ToInt32(o) + 1
			End If
			' strMaxRowNo is already a String, so ToString returns it unchanged.
			Return strMaxRowNo.ToString
		Else
			' "0" distinguishes a missing scalar from an order that has no rows, which yields "1".
			Return "0"
		End If
	End Function
End Class
