' Maps one row of the Pai_Pay table, keyed by PayID, onto a data-contract entity built on
' DBOperBase. Current values live in mRecord and a snapshot lives in mOldRecord. Each property
' setter writes into mRecord and recomputes IsDirty by comparing the whole structure with the
' snapshot. QueryData loads the row whose PayID matches and fills this object from the result set.
' InitSave pairs each current value with its snapshot value and an empty marker for the base
' class's save logic, which Save reaches after an optional sync-and-validate step on the service
' entry path.
Imports DB.Base.Pub.Svc
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc
Imports System.Runtime.Serialization

''' <summary>
''' Both mRecord and mOldRecord are data members, so the snapshot is serialized along with the
''' current values and dirty comparison still works after the object crosses the service boundary.
''' </summary>
<DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnPaiPay")> _
Public Class EnPaiPay
	Inherits DBOperBase

	''' <summary>
	''' Being a structure, assigning it copies every field, and Equals compares field by field, so
	''' string fields compare by value and Nothing differs from an empty string.
	''' </summary>
	<DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typPaiPay")>
	Public Structure typPaiPay
		<DataMember()> Public PayID As String
		<DataMember()> Public PatiID As String			'病人ID
		<DataMember()> Public SerialNo As String			'本次留观序号
		<DataMember()> Public PayTypeID As String			'付款方式ID
		<DataMember()> Public Date_Pay As String			'付款时间
		<DataMember()> Public Direct As Integer			'收/退
		<DataMember()> Public Amount_Pay As Decimal			'付款金额
		<DataMember()> Public EmpID As String			'付款人员工号
		<DataMember()> Public OrgID_Diag As String			'就诊科室ID
		<DataMember()> Public OrgID_Loc As String			'留观科室ID
		<DataMember()> Public RekID As String			'结算ID
		<DataMember()> Public PrtTimes As Integer			'发票打印次数
		<DataMember()> Public CancID As String
		<DataMember()> Public CancEmpID As String
		<DataMember()> Public CancDate As String
		<DataMember()> Public CancReason As String
		<DataMember()> Public BackFlag As Integer
		<DataMember()> Public BookID As String			'挂号号ID
		<DataMember()> Public LinkRekID As String			'关联结算ID
		<DataMember()> Public LinkPayID As String
		<DataMember()> Public FootID As String
		<DataMember()> Public Note As String			'Note
	End Structure

	''' <summary>
	''' Holds the working values that every property reads and writes.
	''' </summary>
	<DataMember()> Dim mRecord As typPaiPay
	''' <summary>
	''' Holds the baseline that setters compare against and InitSave passes as the old value of each
	''' field.
	''' </summary>
	<DataMember()> Dim mOldRecord As typPaiPay

	''' <summary>
	''' QueryData only reads PKAry(0), so the key column has to stay at index 0 of a one-element
	''' array.
	''' </summary>
	Sub New()
		TableName = "Pai_Pay"
		ReDim PKAry(0)
		PKAry(0) = "PayID"
		ReDim SelFieldAry(0)
		SelFieldAry(0) = "PayID"
	End Sub

	Public Overrides Sub Backup()
		' Copies the structure, so later setter calls change mRecord without touching the
		' snapshot.
		mOldRecord = mRecord
	End Sub

	Public Overrides Sub Restore()
		' Copies the snapshot back and clears the dirty flag, discarding every change since the
		' last Backup or Clear.
		mRecord = mOldRecord
		IsDirty = False
	End Sub

	Public Overrides Function Validate() As Boolean
		' Returns True unconditionally, so the validation check in Save lets every record through.
		Return True
	End Function

	Public Overrides Sub Clear()
		' Both records get the same empty value, so Equals is true right after Clear and the first
		' differing assignment marks the object dirty.
		Dim typVal As New typPaiPay()
		mRecord = typVal
		mOldRecord = typVal
		ResetStatus()
	End Sub

	Public Overrides Function QueryData() As Boolean

		Dim rs As New DataResultSet()
		Dim strSQL As String
		If IsSvcEntry Then
			SyncDataBeforeQuery()
		End If
		' Doubling single quotes keeps the key inside the quoted SQL literal; for example, a key
		' of A'1 becomes 'A''1'.
		strSQL = "Select * From " + TableName + " Where " + PKAry(0) + "='" + Replace(PayID, "'", "''") + "'"
		If Me.DataObj.GetRs(strSQL, rs) Then
			' Anything other than exactly one row, whether zero or several, returns False without
			' setting ErrDes.
			If rs.RowCount = 1 Then
				If rs.FillObject(Me) Then
					Return True
				Else
					' A fill failure passes the result set's error text to the caller through
					' ErrDes.
					Me.ErrDes = rs.ErrDes
					Return False
				End If
			Else
				Return False
			End If
		Else
			Return False
		End If
	End Function

	Protected Overrides Sub InitSave()

		' A new collection is built on each call, so it always reflects the current mRecord and
		' mOldRecord.
		FieldsObj = New TBFieldCollection
		With FieldsObj
			' IIf replaces a Nothing string with "", so an unset PayID is sent as an empty string
			' and matches the "" empty marker in the third argument.
			.AddField("PayID", IIf(IsNothing(mRecord.PayID), "", mRecord.PayID), "", mOldRecord.PayID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("PatiID", IIf(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)			'病人ID
			.AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)			'本次留观序号
			.AddField("PayTypeID", IIf(IsNothing(mRecord.PayTypeID), "", mRecord.PayTypeID), "", mOldRecord.PayTypeID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)			'付款方式ID
			' Unlike the other string fields, Date_Pay and CancDate are passed without the
			' Nothing-to-empty replacement, so an unset date reaches the collection as Nothing.
			.AddField("Date_Pay", mRecord.Date_Pay, "", mOldRecord.Date_Pay, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)			'付款时间
			' Integer fields use Int32.MinValue as the empty marker, so the default 0 left by
			' Clear is a real value and not the marker.
			.AddField("Direct", mRecord.Direct, Int32.MinValue, mOldRecord.Direct, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)			'收/退
			' Decimal.MinValue is the empty marker here, so an amount of 0 is still an ordinary
			' value.
			.AddField("Amount_Pay", mRecord.Amount_Pay, Decimal.MinValue, mOldRecord.Amount_Pay, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)			'付款金额
			.AddField("EmpID", IIf(IsNothing(mRecord.EmpID), "", mRecord.EmpID), "", mOldRecord.EmpID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)			'付款人员工号
			.AddField("OrgID_Diag", IIf(IsNothing(mRecord.OrgID_Diag), "", mRecord.OrgID_Diag), "", mOldRecord.OrgID_Diag, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)			'就诊科室ID
			.AddField("OrgID_Loc", IIf(IsNothing(mRecord.OrgID_Loc), "", mRecord.OrgID_Loc), "", mOldRecord.OrgID_Loc, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)			'留观科室ID
			.AddField("RekID", IIf(IsNothing(mRecord.RekID), "", mRecord.RekID), "", mOldRecord.RekID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)			'结算ID
			.AddField("PrtTimes", mRecord.PrtTimes, Int32.MinValue, mOldRecord.PrtTimes, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)			'发票打印次数
			.AddField("CancID", IIf(IsNothing(mRecord.CancID), "", mRecord.CancID), "", mOldRecord.CancID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("CancEmpID", IIf(IsNothing(mRecord.CancEmpID), "", mRecord.CancEmpID), "", mOldRecord.CancEmpID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("CancDate", mRecord.CancDate, "", mOldRecord.CancDate, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("CancReason", IIf(IsNothing(mRecord.CancReason), "", mRecord.CancReason), "", mOldRecord.CancReason, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("BackFlag", mRecord.BackFlag, Int32.MinValue, mOldRecord.BackFlag, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("BookID", IIf(IsNothing(mRecord.BookID), "", mRecord.BookID), "", mOldRecord.BookID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)			'挂号号ID
			.AddField("LinkRekID", IIf(IsNothing(mRecord.LinkRekID), "", mRecord.LinkRekID), "", mOldRecord.LinkRekID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)			'关联结算ID
			.AddField("LinkPayID", IIf(IsNothing(mRecord.LinkPayID), "", mRecord.LinkPayID), "", mOldRecord.LinkPayID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("FootID", IIf(IsNothing(mRecord.FootID), "", mRecord.FootID), "", mOldRecord.FootID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
			.AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)			'Note
			' The key array and table name are copied into the collection so it carries everything
			' the base save logic needs.
			.PKAry = PKAry
			.TableName = Me.TableName
		End With
	End Sub

	Public Overloads Overrides Function Save() As Boolean
		' Outside the service entry path, neither the sync step nor Validate runs, and the call
		' goes straight to the base Save.
		If IsSvcEntry Then
			SyncDataBeforeSave()
			If Not Validate() Then
				Return False
			End If
		End If
		Return MyBase.Save()
	End Function

	Public Property PayID() As String
		Get
			Return mRecord.PayID
		End Get
		Set(ByVal value As String)
			mRecord.PayID = value
			' Comparing the whole structure means the flag clears only when every field again
			' matches the snapshot; for example, if PatiID is changed from "P1" to "P2" and then
			' back to "P1" with nothing else changed, the object ends up not dirty.
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property PatiID() As String			'病人ID
		Get
			Return mRecord.PatiID
		End Get
		Set(ByVal value As String)
			mRecord.PatiID = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property SerialNo() As String			'本次留观序号
		Get
			Return mRecord.SerialNo
		End Get
		Set(ByVal value As String)
			mRecord.SerialNo = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property PayTypeID() As String			'付款方式ID
		Get
			Return mRecord.PayTypeID
		End Get
		Set(ByVal value As String)
			mRecord.PayTypeID = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property Date_Pay() As String			'付款时间
		Get
			Return mRecord.Date_Pay
		End Get
		Set(ByVal value As String)
			mRecord.Date_Pay = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property Direct() As Integer			'收/退
		Get
			Return mRecord.Direct
		End Get
		Set(ByVal value As Integer)
			mRecord.Direct = value
			' Direct is stored as-is; nothing in this class limits it to particular values.
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property Amount_Pay() As Decimal			'付款金额
		Get
			Return mRecord.Amount_Pay
		End Get
		Set(ByVal value As Decimal)
			mRecord.Amount_Pay = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property EmpID() As String			'付款人员工号
		Get
			Return mRecord.EmpID
		End Get
		Set(ByVal value As String)
			mRecord.EmpID = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property OrgID_Diag() As String			'就诊科室ID
		Get
			Return mRecord.OrgID_Diag
		End Get
		Set(ByVal value As String)
			mRecord.OrgID_Diag = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property OrgID_Loc() As String			'留观科室ID
		Get
			Return mRecord.OrgID_Loc
		End Get
		Set(ByVal value As String)
			mRecord.OrgID_Loc = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property RekID() As String			'结算ID
		Get
			Return mRecord.RekID
		End Get
		Set(ByVal value As String)
			mRecord.RekID = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property PrtTimes() As Integer			'发票打印次数
		Get
			Return mRecord.PrtTimes
		End Get
		Set(ByVal value As Integer)
			mRecord.PrtTimes = value
			' PrtTimes is a plain integer here, and nothing in this class increments it.
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property CancID() As String
		Get
			Return mRecord.CancID
		End Get
		Set(ByVal value As String)
			mRecord.CancID = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property CancEmpID() As String
		Get
			Return mRecord.CancEmpID
		End Get
		Set(ByVal value As String)
			mRecord.CancEmpID = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property CancDate() As String
		Get
			Return mRecord.CancDate
		End Get
		Set(ByVal value As String)
			mRecord.CancDate = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property CancReason() As String
		Get
			Return mRecord.CancReason
		End Get
		Set(ByVal value As String)
			mRecord.CancReason = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property BackFlag() As Integer
		Get
			Return mRecord.BackFlag
		End Get
		Set(ByVal value As Integer)
			mRecord.BackFlag = value
			' After Clear, BackFlag holds 0, so assigning 0 leaves the object clean while any
			' other value marks it dirty.
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property BookID() As String			'挂号号ID
		Get
			Return mRecord.BookID
		End Get
		Set(ByVal value As String)
			mRecord.BookID = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property LinkRekID() As String			'关联结算ID
		Get
			Return mRecord.LinkRekID
		End Get
		Set(ByVal value As String)
			mRecord.LinkRekID = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property LinkPayID() As String
		Get
			Return mRecord.LinkPayID
		End Get
		Set(ByVal value As String)
			mRecord.LinkPayID = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property FootID() As String
		Get
			Return mRecord.FootID
		End Get
		Set(ByVal value As String)
			mRecord.FootID = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property Note() As String			'Note
		Get
			Return mRecord.Note
		End Get
		Set(ByVal value As String)
			' After Clear, the snapshot Note is Nothing, so assigning "" marks the object dirty
			' even though InitSave would send "" in both cases.
			mRecord.Note = value
			Me.IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

End Class
