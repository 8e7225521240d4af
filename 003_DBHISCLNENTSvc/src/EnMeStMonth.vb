Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc
#Region "End Of File"
''' <summary>
''' One row of Me_St_Month holds the yearly ledger for one storage unit and item. M00E_* is the
''' opening balance, MnnI_* the receipts and MnnO_* the issues for month nn. Each comes as _Q
''' quantity, _C cost, _W wholesale and _S retail value, matching MAccSave's Quantity,
''' CostAmount, WholeSaleAmount and SaleAmount.
''' </summary>
<DataContract(Namespace:="http://jalvaria.example/DB.HIS.CLN.ENT", Name:="EnMeStMonth")> _
Public Class EnMeStMonth
	Inherits DBOperBase

	''' <summary>
	''' mRecord holds the current values and mOldRecord the last loaded or backed-up snapshot.
	''' InitSave hands both values of each column to the field collection. Both are serialized,
	''' so the snapshot travels with the entity.
	''' </summary>
	<DataMember()> _
	Private mRecord As typMeStMonth = New typMeStMonth
	''' <summary>
	''' The property setters compare mRecord against this field to set IsDirty, and Restore copies
	''' it back, so whatever this snapshot holds is the baseline for both change detection and undo.
	''' </summary>
	<DataMember()> _
	Private mOldRecord As typMeStMonth = New typMeStMonth

	''' <summary>
	''' The order of PKAry matters. QueryData writes PKAry(0) unquoted as the numeric Year, and
	''' quotes PKAry(1) and PKAry(2) as text.
	''' </summary>
	Sub New()
		' QueryData builds its Select from TableName and InitSave copies it to the field
		' collection, but MAccSave and MYBTransfer write Me_St_Month literally into their SQL, so
		' changing the table name means changing both places.
		TableName = "Me_St_Month"
		' An upper bound of 2 gives three slots, indices 0 to 2, one per key column; InitSave
		' later hands this same array to the field collection.
		ReDim PKAry(2)
		PKAry(0) = "Year"
		PKAry(1) = "OrgID_Pl"
		PKAry(2) = "ItemID"
		' SelFieldAry gets the same three key columns in the same order; nothing in this class
		' reads it after the constructor.
		ReDim SelFieldAry(2)
		SelFieldAry(0) = "Year"
		SelFieldAry(1) = "OrgID_Pl"
		SelFieldAry(2) = "ItemID"
	End Sub

	''' <summary>
	''' Backup does not touch IsDirty, so after calling it the flag keeps its old value until the
	''' next setter recomputes it against the new baseline.
	''' </summary>
	Public Overrides Sub Backup()
		' typMeStMonth is a structure, so this assignment copies every field and later setter
		' calls do not change the snapshot.
		mOldRecord = mRecord
	End Sub

	Public Overrides Sub Restore()
		' Copies the snapshot back, discarding edits made since the last Backup.
		mRecord = mOldRecord
		' After the copy both records are equal, which is exactly the state in which every setter
		' would compute IsDirty as False, so the flag matches the data.
		IsDirty = False
	End Sub

	''' <summary>
	''' Save calls this only on the service entry path; since it returns True whatever the data
	''' holds, that path always goes on to MyBase.Save.
	''' </summary>
	Public Overrides Function Validate() As Boolean
		Return True
	End Function

	''' <summary>
	''' A New typMeStMonth has Year 0, its three string fields set to Nothing and every amount 0, so
	''' Year, OrgID_Pl and ItemID must be set again before QueryData can look up a row.
	''' </summary>
	Public Overrides Sub Clear()
		' Both records are emptied together, so current and snapshot start out equal.
		mRecord = New typMeStMonth
		mOldRecord = New typMeStMonth
		ResetStatus()
	End Sub

	''' <summary>
	''' Loads the row matching the current Year, OrgID_Pl and ItemID. It returns True only when
	''' exactly one row comes back; none or several return False with ErrDes untouched.
	''' </summary>
	Public Overrides Function QueryData() As Boolean
           ' The sync runs before the SQL is built, so any key value it changes is the one that
           ' reaches the Where clause; on other paths the properties are used as they stand.
           If IsSvcEntry Then SyncDataBeforeQuery()
           ' rs is a fresh result set for this query alone, and SQLSelFlds holds the complete
           ' statement rather than a field list.
           Dim rs As New DataResultSet, SQLSelFlds As String
           ' Quotes in the text keys are doubled so they stay inside the SQL literals.
           SQLSelFlds = String.Concat( _
           "Select * From ", Me.TableName, _
           " Where ", Me.PKAry(0), "=", Me.Year, _
           " and " & Me.PKAry(1), "='", Replace(Me.OrgID_Pl, "'", "''"), _
           "' and " & Me.PKAry(2), "='", Replace(Me.ItemID, "'", "''"), "'")

           ' For example, Year 7, OrgID_Pl A'B and ItemID X1 give Select * From Me_St_Month Where
           ' Year=7 and OrgID_Pl='A''B' and ItemID='X1'. When GetRs itself fails, the method
           ' returns False without copying DataObj.ErrDes into ErrDes.
           If Me.DataObj.GetRs(SQLSelFlds, rs) Then
               If rs.RowCount = 1 Then
				' FillObject receives the entity itself as its target; on failure its ErrDes is
				' copied so the caller can read the reason, and this is the only failure branch
				' here that sets ErrDes.
				If rs.FillObject(Me) Then
					Return True
				Else
					ErrDes = rs.ErrDes
					Return False
				End If
			Else
				' Zero rows and two or more rows both end here, and this method changes no field
				' in this branch, so the result alone cannot tell a missing row from a duplicate.
				Return False
			End If
		Else
			' The query could not run at all; the entity is not filled from any row.
			Return False
		End If
	End Function

	Protected Overrides Sub InitSave()
		' A new collection is built on every call, so running InitSave twice never leaves fields
		' from an earlier call behind.
		FieldsObj = New TBFieldCollection

		With FieldsObj
			' The names passed here must match the table's column names, the same ones used in
			' the SQL strings of MAccSave and MYBTransfer.
			.AddField("Year", mRecord.Year, Integer.MinValue, mOldRecord.Year)
			' A Nothing string is written as "". IIf evaluates both arguments, which does no
			' harm here because CObj of Nothing does not throw.
			.AddField("OrgID_Pl", IIf(IsNothing(mRecord.OrgID_Pl), "", CObj(mRecord.OrgID_Pl)), "", mOldRecord.OrgID_Pl)
			' ItemID is handled like OrgID_Pl: Nothing becomes "" for the current value, while the
			' snapshot value is passed as it is, even when it is Nothing.
			.AddField("ItemID", IIf(IsNothing(mRecord.ItemID), "", CObj(mRecord.ItemID)), "", mOldRecord.ItemID)
			' Each amount passes Decimal.MinValue as its third argument, just as Year passes
			' Integer.MinValue and the strings pass ""; the fourth argument is always the matching
			' field of mOldRecord.
			.AddField("M00E_Q", mRecord.M00E_Q, Decimal.MinValue, mOldRecord.M00E_Q)
			.AddField("M00E_C", mRecord.M00E_C, Decimal.MinValue, mOldRecord.M00E_C)
			.AddField("M00E_W", mRecord.M00E_W, Decimal.MinValue, mOldRecord.M00E_W)
			.AddField("M00E_S", mRecord.M00E_S, Decimal.MinValue, mOldRecord.M00E_S)
			' From here the months run from 01 to 12, with receipts (I) before issues (O) within
			' each month and each group in the order Q, C, W, S, which is also the field order of
			' typMeStMonth.
			.AddField("M01I_Q", mRecord.M01I_Q, Decimal.MinValue, mOldRecord.M01I_Q)
			.AddField("M01I_C", mRecord.M01I_C, Decimal.MinValue, mOldRecord.M01I_C)
			.AddField("M01I_W", mRecord.M01I_W, Decimal.MinValue, mOldRecord.M01I_W)
			.AddField("M01I_S", mRecord.M01I_S, Decimal.MinValue, mOldRecord.M01I_S)
			.AddField("M01O_Q", mRecord.M01O_Q, Decimal.MinValue, mOldRecord.M01O_Q)
			.AddField("M01O_C", mRecord.M01O_C, Decimal.MinValue, mOldRecord.M01O_C)
			.AddField("M01O_W", mRecord.M01O_W, Decimal.MinValue, mOldRecord.M01O_W)
			.AddField("M01O_S", mRecord.M01O_S, Decimal.MinValue, mOldRecord.M01O_S)
			.AddField("M02I_Q", mRecord.M02I_Q, Decimal.MinValue, mOldRecord.M02I_Q)
			.AddField("M02I_C", mRecord.M02I_C, Decimal.MinValue, mOldRecord.M02I_C)
			.AddField("M02I_W", mRecord.M02I_W, Decimal.MinValue, mOldRecord.M02I_W)
			.AddField("M02I_S", mRecord.M02I_S, Decimal.MinValue, mOldRecord.M02I_S)
			.AddField("M02O_Q", mRecord.M02O_Q, Decimal.MinValue, mOldRecord.M02O_Q)
			.AddField("M02O_C", mRecord.M02O_C, Decimal.MinValue, mOldRecord.M02O_C)
			.AddField("M02O_W", mRecord.M02O_W, Decimal.MinValue, mOldRecord.M02O_W)
			.AddField("M02O_S", mRecord.M02O_S, Decimal.MinValue, mOldRecord.M02O_S)
			.AddField("M03I_Q", mRecord.M03I_Q, Decimal.MinValue, mOldRecord.M03I_Q)
			.AddField("M03I_C", mRecord.M03I_C, Decimal.MinValue, mOldRecord.M03I_C)
			.AddField("M03I_W", mRecord.M03I_W, Decimal.MinValue, mOldRecord.M03I_W)
			.AddField("M03I_S", mRecord.M03I_S, Decimal.MinValue, mOldRecord.M03I_S)
			.AddField("M03O_Q", mRecord.M03O_Q, Decimal.MinValue, mOldRecord.M03O_Q)
			.AddField("M03O_C", mRecord.M03O_C, Decimal.MinValue, mOldRecord.M03O_C)
			.AddField("M03O_W", mRecord.M03O_W, Decimal.MinValue, mOldRecord.M03O_W)
			.AddField("M03O_S", mRecord.M03O_S, Decimal.MinValue, mOldRecord.M03O_S)
			.AddField("M04I_Q", mRecord.M04I_Q, Decimal.MinValue, mOldRecord.M04I_Q)
			.AddField("M04I_C", mRecord.M04I_C, Decimal.MinValue, mOldRecord.M04I_C)
			.AddField("M04I_W", mRecord.M04I_W, Decimal.MinValue, mOldRecord.M04I_W)
			.AddField("M04I_S", mRecord.M04I_S, Decimal.MinValue, mOldRecord.M04I_S)
			.AddField("M04O_Q", mRecord.M04O_Q, Decimal.MinValue, mOldRecord.M04O_Q)
			.AddField("M04O_C", mRecord.M04O_C, Decimal.MinValue, mOldRecord.M04O_C)
			.AddField("M04O_W", mRecord.M04O_W, Decimal.MinValue, mOldRecord.M04O_W)
			.AddField("M04O_S", mRecord.M04O_S, Decimal.MinValue, mOldRecord.M04O_S)
			.AddField("M05I_Q", mRecord.M05I_Q, Decimal.MinValue, mOldRecord.M05I_Q)
			.AddField("M05I_C", mRecord.M05I_C, Decimal.MinValue, mOldRecord.M05I_C)
			.AddField("M05I_W", mRecord.M05I_W, Decimal.MinValue, mOldRecord.M05I_W)
			.AddField("M05I_S", mRecord.M05I_S, Decimal.MinValue, mOldRecord.M05I_S)
			.AddField("M05O_Q", mRecord.M05O_Q, Decimal.MinValue, mOldRecord.M05O_Q)
			.AddField("M05O_C", mRecord.M05O_C, Decimal.MinValue, mOldRecord.M05O_C)
			.AddField("M05O_W", mRecord.M05O_W, Decimal.MinValue, mOldRecord.M05O_W)
			.AddField("M05O_S", mRecord.M05O_S, Decimal.MinValue, mOldRecord.M05O_S)
			.AddField("M06I_Q", mRecord.M06I_Q, Decimal.MinValue, mOldRecord.M06I_Q)
			.AddField("M06I_C", mRecord.M06I_C, Decimal.MinValue, mOldRecord.M06I_C)
			.AddField("M06I_W", mRecord.M06I_W, Decimal.MinValue, mOldRecord.M06I_W)
			.AddField("M06I_S", mRecord.M06I_S, Decimal.MinValue, mOldRecord.M06I_S)
			.AddField("M06O_Q", mRecord.M06O_Q, Decimal.MinValue, mOldRecord.M06O_Q)
			.AddField("M06O_C", mRecord.M06O_C, Decimal.MinValue, mOldRecord.M06O_C)
			.AddField("M06O_W", mRecord.M06O_W, Decimal.MinValue, mOldRecord.M06O_W)
			.AddField("M06O_S", mRecord.M06O_S, Decimal.MinValue, mOldRecord.M06O_S)
			.AddField("M07I_Q", mRecord.M07I_Q, Decimal.MinValue, mOldRecord.M07I_Q)
			.AddField("M07I_C", mRecord.M07I_C, Decimal.MinValue, mOldRecord.M07I_C)
			.AddField("M07I_W", mRecord.M07I_W, Decimal.MinValue, mOldRecord.M07I_W)
			.AddField("M07I_S", mRecord.M07I_S, Decimal.MinValue, mOldRecord.M07I_S)
			.AddField("M07O_Q", mRecord.M07O_Q, Decimal.MinValue, mOldRecord.M07O_Q)
			.AddField("M07O_C", mRecord.M07O_C, Decimal.MinValue, mOldRecord.M07O_C)
			.AddField("M07O_W", mRecord.M07O_W, Decimal.MinValue, mOldRecord.M07O_W)
			.AddField("M07O_S", mRecord.M07O_S, Decimal.MinValue, mOldRecord.M07O_S)
			.AddField("M08I_Q", mRecord.M08I_Q, Decimal.MinValue, mOldRecord.M08I_Q)
			.AddField("M08I_C", mRecord.M08I_C, Decimal.MinValue, mOldRecord.M08I_C)
			.AddField("M08I_W", mRecord.M08I_W, Decimal.MinValue, mOldRecord.M08I_W)
			.AddField("M08I_S", mRecord.M08I_S, Decimal.MinValue, mOldRecord.M08I_S)
			.AddField("M08O_Q", mRecord.M08O_Q, Decimal.MinValue, mOldRecord.M08O_Q)
			.AddField("M08O_C", mRecord.M08O_C, Decimal.MinValue, mOldRecord.M08O_C)
			.AddField("M08O_W", mRecord.M08O_W, Decimal.MinValue, mOldRecord.M08O_W)
			.AddField("M08O_S", mRecord.M08O_S, Decimal.MinValue, mOldRecord.M08O_S)
			.AddField("M09I_Q", mRecord.M09I_Q, Decimal.MinValue, mOldRecord.M09I_Q)
			.AddField("M09I_C", mRecord.M09I_C, Decimal.MinValue, mOldRecord.M09I_C)
			.AddField("M09I_W", mRecord.M09I_W, Decimal.MinValue, mOldRecord.M09I_W)
			.AddField("M09I_S", mRecord.M09I_S, Decimal.MinValue, mOldRecord.M09I_S)
			.AddField("M09O_Q", mRecord.M09O_Q, Decimal.MinValue, mOldRecord.M09O_Q)
			.AddField("M09O_C", mRecord.M09O_C, Decimal.MinValue, mOldRecord.M09O_C)
			.AddField("M09O_W", mRecord.M09O_W, Decimal.MinValue, mOldRecord.M09O_W)
			.AddField("M09O_S", mRecord.M09O_S, Decimal.MinValue, mOldRecord.M09O_S)
			.AddField("M10I_Q", mRecord.M10I_Q, Decimal.MinValue, mOldRecord.M10I_Q)
			.AddField("M10I_C", mRecord.M10I_C, Decimal.MinValue, mOldRecord.M10I_C)
			.AddField("M10I_W", mRecord.M10I_W, Decimal.MinValue, mOldRecord.M10I_W)
			.AddField("M10I_S", mRecord.M10I_S, Decimal.MinValue, mOldRecord.M10I_S)
			.AddField("M10O_Q", mRecord.M10O_Q, Decimal.MinValue, mOldRecord.M10O_Q)
			.AddField("M10O_C", mRecord.M10O_C, Decimal.MinValue, mOldRecord.M10O_C)
			.AddField("M10O_W", mRecord.M10O_W, Decimal.MinValue, mOldRecord.M10O_W)
			.AddField("M10O_S", mRecord.M10O_S, Decimal.MinValue, mOldRecord.M10O_S)
			.AddField("M11I_Q", mRecord.M11I_Q, Decimal.MinValue, mOldRecord.M11I_Q)
			.AddField("M11I_C", mRecord.M11I_C, Decimal.MinValue, mOldRecord.M11I_C)
			.AddField("M11I_W", mRecord.M11I_W, Decimal.MinValue, mOldRecord.M11I_W)
			.AddField("M11I_S", mRecord.M11I_S, Decimal.MinValue, mOldRecord.M11I_S)
			.AddField("M11O_Q", mRecord.M11O_Q, Decimal.MinValue, mOldRecord.M11O_Q)
			.AddField("M11O_C", mRecord.M11O_C, Decimal.MinValue, mOldRecord.M11O_C)
			.AddField("M11O_W", mRecord.M11O_W, Decimal.MinValue, mOldRecord.M11O_W)
			.AddField("M11O_S", mRecord.M11O_S, Decimal.MinValue, mOldRecord.M11O_S)
			.AddField("M12I_Q", mRecord.M12I_Q, Decimal.MinValue, mOldRecord.M12I_Q)
			.AddField("M12I_C", mRecord.M12I_C, Decimal.MinValue, mOldRecord.M12I_C)
			.AddField("M12I_W", mRecord.M12I_W, Decimal.MinValue, mOldRecord.M12I_W)
			.AddField("M12I_S", mRecord.M12I_S, Decimal.MinValue, mOldRecord.M12I_S)
			.AddField("M12O_Q", mRecord.M12O_Q, Decimal.MinValue, mOldRecord.M12O_Q)
			.AddField("M12O_C", mRecord.M12O_C, Decimal.MinValue, mOldRecord.M12O_C)
			.AddField("M12O_W", mRecord.M12O_W, Decimal.MinValue, mOldRecord.M12O_W)
			.AddField("M12O_S", mRecord.M12O_S, Decimal.MinValue, mOldRecord.M12O_S)
			' Neither MAccSave nor MYBTransfer names this column in its Insert, so rows they
			' create leave it to the table default; only this field list carries a value for it.
			.AddField("OrgID_Pl_FullCode", IIf(IsNothing(mRecord.OrgID_Pl_FullCode), "", CObj(mRecord.OrgID_Pl_FullCode)), "", mOldRecord.OrgID_Pl_FullCode)
			' The collection gets the same key list and table name as the entity.
			.PKAry = Me.PKAry
			.TableName = Me.TableName
		End With
	End Sub

	''定制的Save方法，检验不通过，不允许保存
	Public Overrides Function Save() As Boolean
           ' The sync and Validate only run on the service entry path; other callers go straight
           ' to the base save.
           If IsSvcEntry Then
               ' In this class SyncDataBeforeSave has an empty body, so on the service path
               ' nothing changes before Validate runs.
               SyncDataBeforeSave()
               If Not Validate() Then
                   Return False
               End If
           End If
		' The result of MyBase.Save is returned unchanged, and off the service path it is the only
		' step Save takes.
		Return MyBase.Save
	End Function

	''' <summary>
	''' Empty override: Save calls it on the service entry path, but nothing is synchronized before
	''' this entity is saved.
	''' </summary>
	Public Overrides Sub SyncDataBeforeSave()

	End Sub

	''' <summary>
	''' Year, OrgID_Pl and ItemID are the three values QueryData puts into its Where clause, so all
	''' three must be set before a query.
	''' </summary>
	Public Property Year() As Integer
		Get
			Return mRecord.Year
		End Get
		Set(ByVal Value As Integer)
			mRecord.Year = Value
			' ValueType.Equals compares the two structures field by field, so setting a value
			' back to what was loaded clears IsDirty again. Every setter below follows the
			' same rule.
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property OrgID_Pl() As String
		Get
			Return mRecord.OrgID_Pl
		End Get
		Set(ByVal Value As String)
			mRecord.OrgID_Pl = Value
			' The comparison uses each field's own Equals, so a string set to "" where the
			' snapshot holds Nothing counts as a change and sets IsDirty, even though InitSave
			' writes both as "".
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property ItemID() As String
		Get
			Return mRecord.ItemID
		End Get
		Set(ByVal Value As String)
			mRecord.ItemID = Value
			' A new ItemID changes only mRecord; the values of the previously loaded row stay in
			' the amount fields until the row for the new key is read.
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' The four M00E properties hold the opening balance: MYBTransfer overwrites it in the table
	''' with the previous year's closing values, and MAccSave with Direct 0 adds to it there.
	''' </summary>
	Public Property M00E_Q() As Decimal
		Get
			Return mRecord.M00E_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M00E_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' MYBTransfer sets the opening cost to the previous year's opening cost plus its twelve
	''' receipt costs minus its twelve issue costs, for example 100 + 40 - 30 = 110.
	''' </summary>
	Public Property M00E_C() As Decimal
		Get
			Return mRecord.M00E_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M00E_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' The opening wholesale value is carried over in the same way as cost, from the previous
	''' year's _W columns.
	''' </summary>
	Public Property M00E_W() As Decimal
		Get
			Return mRecord.M00E_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M00E_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' The opening retail value follows the same carry-over, from the previous year's _S columns.
	''' </summary>
	Public Property M00E_S() As Decimal
		Get
			Return mRecord.M00E_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M00E_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 1 receipt quantity; MAccSave with Direct 1 and Month 1 joins "M0", "1" and "I_Q" into
	''' this column name, and MYBTransfer adds the column into the closing Quantity.
	''' </summary>
	Public Property M01I_Q() As Decimal
		Get
			Return mRecord.M01I_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M01I_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Each month's _C, _W and _S columns are posted in the same MAccSave call as its _Q column, so
	''' within one posting all four columns of a month move together.
	''' </summary>
	Public Property M01I_C() As Decimal
		Get
			Return mRecord.M01I_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M01I_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M01I_W() As Decimal
		Get
			Return mRecord.M01I_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M01I_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M01I_S() As Decimal
		Get
			Return mRecord.M01I_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M01I_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 1 issue quantity; MAccSave with Direct -1 and Month 1 adds to this column, and
	''' MYBTransfer subtracts it when it works out the closing Quantity.
	''' </summary>
	Public Property M01O_Q() As Decimal
		Get
			Return mRecord.M01O_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M01O_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M01O_C() As Decimal
		Get
			Return mRecord.M01O_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M01O_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M01O_W() As Decimal
		Get
			Return mRecord.M01O_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M01O_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M01O_S() As Decimal
		Get
			Return mRecord.M01O_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M01O_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 2 receipt quantity, reached by Direct 1 with Month 2; for example, a posting of
	''' Quantity 5 raises a stored M02I_Q of 3 to 8.
	''' </summary>
	Public Property M02I_Q() As Decimal
		Get
			Return mRecord.M02I_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M02I_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M02I_C() As Decimal
		Get
			Return mRecord.M02I_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M02I_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M02I_W() As Decimal
		Get
			Return mRecord.M02I_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M02I_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M02I_S() As Decimal
		Get
			Return mRecord.M02I_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M02I_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Because MYBTransfer subtracts the issue columns, an issue stored here as 4 lowers the
	''' closing Quantity by 4, and a negative value here would raise it.
	''' </summary>
	Public Property M02O_Q() As Decimal
		Get
			Return mRecord.M02O_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M02O_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M02O_C() As Decimal
		Get
			Return mRecord.M02O_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M02O_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M02O_W() As Decimal
		Get
			Return mRecord.M02O_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M02O_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M02O_S() As Decimal
		Get
			Return mRecord.M02O_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M02O_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 3 receipts. Setting these properties changes only mRecord; MAccSave writes to the
	''' table directly, so a loaded entity does not reflect a posting until the row is read again.
	''' </summary>
	Public Property M03I_Q() As Decimal
		Get
			Return mRecord.M03I_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M03I_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M03I_C() As Decimal
		Get
			Return mRecord.M03I_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M03I_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M03I_W() As Decimal
		Get
			Return mRecord.M03I_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M03I_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M03I_S() As Decimal
		Get
			Return mRecord.M03I_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M03I_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 3 issues; Direct -1 with Month 3 updates this column together with M03O_C, M03O_W and
	''' M03O_S in a single Update statement.
	''' </summary>
	Public Property M03O_Q() As Decimal
		Get
			Return mRecord.M03O_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M03O_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M03O_C() As Decimal
		Get
			Return mRecord.M03O_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M03O_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M03O_W() As Decimal
		Get
			Return mRecord.M03O_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M03O_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M03O_S() As Decimal
		Get
			Return mRecord.M03O_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M03O_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 4 receipts. Direct 1 with Month 4 gives "M04I_Q"; the zero comes from the sngMonth
	''' &lt; 10 branch, not from how the number is formatted.
	''' </summary>
	Public Property M04I_Q() As Decimal
		Get
			Return mRecord.M04I_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M04I_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M04I_C() As Decimal
		Get
			Return mRecord.M04I_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M04I_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M04I_W() As Decimal
		Get
			Return mRecord.M04I_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M04I_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M04I_S() As Decimal
		Get
			Return mRecord.M04I_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M04I_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 4 issues. A posting with Quantity 0 but a non-zero CostAmount still runs the Update,
	''' adding 0 to this column and the cost to M04O_C.
	''' </summary>
	Public Property M04O_Q() As Decimal
		Get
			Return mRecord.M04O_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M04O_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M04O_C() As Decimal
		Get
			Return mRecord.M04O_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M04O_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M04O_W() As Decimal
		Get
			Return mRecord.M04O_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M04O_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M04O_S() As Decimal
		Get
			Return mRecord.M04O_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M04O_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 5 receipts. The property name, the typMeStMonth field and the column name that
	''' MAccSave builds must stay identical, since InitSave and the SQL use the same text.
	''' </summary>
	Public Property M05I_Q() As Decimal
		Get
			Return mRecord.M05I_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M05I_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M05I_C() As Decimal
		Get
			Return mRecord.M05I_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M05I_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M05I_W() As Decimal
		Get
			Return mRecord.M05I_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M05I_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M05I_S() As Decimal
		Get
			Return mRecord.M05I_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M05I_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 5 issues. An issue posted with Direct -1 reaches this column; the same amounts posted
	''' with Direct 1 would land on M05I_Q and raise the closing balance instead of lowering it.
	''' </summary>
	Public Property M05O_Q() As Decimal
		Get
			Return mRecord.M05O_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M05O_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M05O_C() As Decimal
		Get
			Return mRecord.M05O_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M05O_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M05O_W() As Decimal
		Get
			Return mRecord.M05O_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M05O_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' M05O_S is one of the twelve issue _S columns that MYBTransfer subtracts when it works out
	''' SaleAmount.
	''' </summary>
	Public Property M05O_S() As Decimal
		Get
			Return mRecord.M05O_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M05O_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 6 receipts. Traced through MYBTransfer, an opening of 10 with receipts of 25 in month
	''' 6 only and no issues closes at 35.
	''' </summary>
	Public Property M06I_Q() As Decimal
		Get
			Return mRecord.M06I_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M06I_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M06I_C() As Decimal
		Get
			Return mRecord.M06I_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M06I_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M06I_W() As Decimal
		Get
			Return mRecord.M06I_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M06I_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M06I_S() As Decimal
		Get
			Return mRecord.M06I_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M06I_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 6 issues. The Update that changes M06O_Q also changes M06O_C, M06O_W and M06O_S, each
	''' by its own amount.
	''' </summary>
	Public Property M06O_Q() As Decimal
		Get
			Return mRecord.M06O_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M06O_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M06O_C() As Decimal
		Get
			Return mRecord.M06O_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M06O_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M06O_W() As Decimal
		Get
			Return mRecord.M06O_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M06O_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M06O_S() As Decimal
		Get
			Return mRecord.M06O_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M06O_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 7 receipts. Direct 1 with Month 7 and WholeSaleAmount 12.5 adds 12.5 to M07I_W in the
	''' same statement that adds the quantity to this column.
	''' </summary>
	Public Property M07I_Q() As Decimal
		Get
			Return mRecord.M07I_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M07I_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M07I_C() As Decimal
		Get
			Return mRecord.M07I_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M07I_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M07I_W() As Decimal
		Get
			Return mRecord.M07I_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M07I_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M07I_S() As Decimal
		Get
			Return mRecord.M07I_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M07I_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 7 issues. Setting this property changes only mRecord and IsDirty; the table is not
	''' touched.
	''' </summary>
	Public Property M07O_Q() As Decimal
		Get
			Return mRecord.M07O_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M07O_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M07O_C() As Decimal
		Get
			Return mRecord.M07O_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M07O_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M07O_W() As Decimal
		Get
			Return mRecord.M07O_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M07O_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M07O_S() As Decimal
		Get
			Return mRecord.M07O_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M07O_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 8 receipts. The padded prefix M0 makes the column M08I_Q rather than M8I_Q.
	''' </summary>
	Public Property M08I_Q() As Decimal
		Get
			Return mRecord.M08I_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M08I_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M08I_C() As Decimal
		Get
			Return mRecord.M08I_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M08I_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M08I_W() As Decimal
		Get
			Return mRecord.M08I_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M08I_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M08I_S() As Decimal
		Get
			Return mRecord.M08I_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M08I_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 8 issues, built from the same zero-padded prefix as M08O_Q.
	''' </summary>
	Public Property M08O_Q() As Decimal
		Get
			Return mRecord.M08O_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M08O_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M08O_C() As Decimal
		Get
			Return mRecord.M08O_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M08O_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M08O_W() As Decimal
		Get
			Return mRecord.M08O_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M08O_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M08O_S() As Decimal
		Get
			Return mRecord.M08O_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M08O_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 9 receipts. Month 9 is the last month below 10, so it is the last one whose column
	''' name is built with the M0 prefix.
	''' </summary>
	Public Property M09I_Q() As Decimal
		Get
			Return mRecord.M09I_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M09I_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M09I_C() As Decimal
		Get
			Return mRecord.M09I_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M09I_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M09I_W() As Decimal
		Get
			Return mRecord.M09I_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M09I_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M09I_S() As Decimal
		Get
			Return mRecord.M09I_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M09I_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 9 issues, M09O_Q, the last issue column that takes the padded prefix.
	''' </summary>
	Public Property M09O_Q() As Decimal
		Get
			Return mRecord.M09O_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M09O_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M09O_C() As Decimal
		Get
			Return mRecord.M09O_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M09O_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M09O_W() As Decimal
		Get
			Return mRecord.M09O_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M09O_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M09O_S() As Decimal
		Get
			Return mRecord.M09O_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M09O_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 10 receipts. Month 10 is the first month built with the plain M prefix, which gives
	''' M10I_Q.
	''' </summary>
	Public Property M10I_Q() As Decimal
		Get
			Return mRecord.M10I_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M10I_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M10I_C() As Decimal
		Get
			Return mRecord.M10I_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M10I_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M10I_W() As Decimal
		Get
			Return mRecord.M10I_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M10I_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M10I_S() As Decimal
		Get
			Return mRecord.M10I_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M10I_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 10 issues. "M", "10" and "O_Q" join into M10O_Q.
	''' </summary>
	Public Property M10O_Q() As Decimal
		Get
			Return mRecord.M10O_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M10O_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M10O_C() As Decimal
		Get
			Return mRecord.M10O_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M10O_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M10O_W() As Decimal
		Get
			Return mRecord.M10O_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M10O_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M10O_S() As Decimal
		Get
			Return mRecord.M10O_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M10O_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 11 receipts. Like months 10 and 12, month 11 uses the unpadded prefix, so Direct 1
	''' with Month 11 gives M11I_Q.
	''' </summary>
	Public Property M11I_Q() As Decimal
		Get
			Return mRecord.M11I_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M11I_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M11I_C() As Decimal
		Get
			Return mRecord.M11I_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M11I_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M11I_W() As Decimal
		Get
			Return mRecord.M11I_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M11I_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M11I_S() As Decimal
		Get
			Return mRecord.M11I_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M11I_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 11 issues, M11O_Q, from Direct -1 with Month 11.
	''' </summary>
	Public Property M11O_Q() As Decimal
		Get
			Return mRecord.M11O_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M11O_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M11O_C() As Decimal
		Get
			Return mRecord.M11O_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M11O_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M11O_W() As Decimal
		Get
			Return mRecord.M11O_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M11O_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M11O_S() As Decimal
		Get
			Return mRecord.M11O_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M11O_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 12 receipts. These are the last receipt columns that MYBTransfer's receipt sums
	''' include.
	''' </summary>
	Public Property M12I_Q() As Decimal
		Get
			Return mRecord.M12I_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M12I_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M12I_C() As Decimal
		Get
			Return mRecord.M12I_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M12I_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M12I_W() As Decimal
		Get
			Return mRecord.M12I_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M12I_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M12I_S() As Decimal
		Get
			Return mRecord.M12I_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M12I_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' Month 12 issues. With M12O the issue sums in MYBTransfer are complete, and no later column
	''' enters the carry-over.
	''' </summary>
	Public Property M12O_Q() As Decimal
		Get
			Return mRecord.M12O_Q
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M12O_Q = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M12O_C() As Decimal
		Get
			Return mRecord.M12O_C
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M12O_C = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M12O_W() As Decimal
		Get
			Return mRecord.M12O_W
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M12O_W = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	Public Property M12O_S() As Decimal
		Get
			Return mRecord.M12O_S
		End Get
		Set(ByVal Value As Decimal)
			mRecord.M12O_S = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property
	''' <summary>
	''' This value is neither in PKAry nor in any Where clause, so it plays no part in finding a
	''' row.
	''' </summary>
	Public Property OrgID_Pl_FullCode() As String
		Get
			Return mRecord.OrgID_Pl_FullCode
		End Get
		Set(ByVal Value As String)
			mRecord.OrgID_Pl_FullCode = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	''' <summary>
	''' 本地地呼叫
	''' </summary>
	''' <remarks>1.20120315 ADD 本地地呼叫，对草稿、临采直接入出库、查询必收项目的目的 </remarks>
	Public Function MAccSave(ByVal OrgID As String, ByVal ItemID As String, ByVal Direct As Integer, ByVal Quantity As Decimal, ByVal CostAmount As Decimal, ByVal WholeSaleAmount As Decimal, ByVal SaleAmount As Decimal) As Boolean
		' Year and month come from the server clock, so the posting lands in the server's
		' current month rather than the client's.
		Dim mYear As Integer = DatePart(DateInterval.Year, Convert.ToDateTime(Me.DataObj.GetServerTime("")))
		' Convert.ToDateTime throws on a value it cannot convert, and nothing in this overload
		' catches it, because the Try block belongs to the overload called below.
		Dim mMonth As Integer = DatePart(DateInterval.Month, Convert.ToDateTime(Me.DataObj.GetServerTime("")))
		' The clock always yields a Month from 1 to 12, so this overload never reaches the Month 0
		' branches of the full overload; Direct 0 still posts to the opening balance.
		Return Me.MAccSave(OrgID, ItemID, Direct, Quantity, CostAmount, WholeSaleAmount, SaleAmount, mYear, mMonth)
	End Function

	''' <summary>
	''' Posts one movement into the ledger row for Year, OrgID and ItemID, and creates the row
	''' on first use. It returns False with the error set on bad arguments or a failed
	''' statement.
	''' </summary>
	Public Function MAccSave(ByVal OrgID As String, ByVal ItemID As String, ByVal Direct As Integer, ByVal Quantity As Decimal, ByVal CostAmount As Decimal, ByVal WholeSaleAmount As Decimal, ByVal SaleAmount As Decimal, ByVal Year As Integer, ByVal Month As Integer) As Boolean
		' gobjErr only carries a message from a failed step to SetErr within this call; it is not
		' returned to the caller.
		Dim gobjErr As String = ""
		Try
			gobjErr = ""
			Dim mMonth As String = ""
			Dim ssql As String = ""
			' sngYear and sngMonth are Integer copies of the arguments, and every statement below
			' reads these copies.
			Dim sngYear As Integer, sngMonth As Integer
			Dim strQuantity As String = ""
			Dim strCostAmount As String = ""
			Dim strWholeSaleAmount As String = ""
			Dim strSaleAmount As String = ""
			' In Visual Basic a Nothing string compares equal to "", so a missing OrgID or
			' ItemID is rejected here as well.
			If OrgID = "" Or ItemID = "" Then
				' Either empty key ends the call here, before any SQL runs.
				gobjErr = "库存机构和项目编码均不能为空!"
				SetErr(gobjErr)
				Return False
			End If
			' Direct picks the side of the ledger: 1 for receipts, -1 for issues, 0 for the
			' opening balance.
			If (Not (Direct = 1 Or Direct = -1 Or Direct = 0)) Then
				' Any other Direct value, such as 2, stops here before any column is chosen.
				gobjErr = "Direct参数值只能为0\1\-1!"
				SetErr(gobjErr)
				Return False
			End If
			' If all four amounts are zero there is nothing to post. The call returns True
			' without creating a row.
			If Quantity = 0 And CostAmount = 0 And WholeSaleAmount = 0 And SaleAmount = 0 Then Return True
			' Year goes into the Where clause and the Insert without quotes, the same way
			' QueryData writes it.
			sngYear = Year
			sngMonth = Month

			' ToString gives the month without padding, for example "3" for 3 and "11" for 11; the
			' branches below add the zero where it is needed.
			mMonth = sngMonth.ToString
			' Exactly one of the three branches below runs, and each one fills all four column
			' names before any SQL is built.
			If Direct = 1 Then
				' Months 1 to 9 are zero padded, so Month 3 gives M03I_Q and Month 11 gives
				' M11I_Q, while Month 0 goes to the opening balance. Month goes into the
				' column name as is, so callers must keep it within 0 to 12.
				If sngMonth <> 0 Then
					If sngMonth < 10 Then
						strQuantity = "M0" & (mMonth & "I_Q")
						strCostAmount = "M0" & (mMonth & "I_C")
						strWholeSaleAmount = "M0" & (mMonth & "I_W")
						strSaleAmount = "M0" & (mMonth & "I_S")
					Else
						' Months 10 to 12 need no padding: Month 12 with Direct 1 gives M12I_Q,
						' M12I_C, M12I_W and M12I_S.
						strQuantity = "M" & (mMonth & "I_Q")
						strCostAmount = "M" & (mMonth & "I_C")
						strWholeSaleAmount = "M" & (mMonth & "I_W")
						strSaleAmount = "M" & (mMonth & "I_S")
					End If
				ElseIf sngMonth = 0 Then
					' With Direct 1, Month 0 adds the amounts onto the opening balance columns,
					' the same columns that Direct 0 uses.
					strQuantity = "M00E_Q"
					strCostAmount = "M00E_C"
					strWholeSaleAmount = "M00E_W"
					strSaleAmount = "M00E_S"
				End If
			ElseIf Direct = -1 Then
				' This is the same mapping onto the issue columns, for example Month 7 gives
				' M07O_C. Month 0 lands on the opening balance and the amount is added as
				' passed, so the caller supplies the sign.
				If sngMonth <> 0 Then
					If sngMonth < 10 Then
						' Month 4 with Direct -1 gives M04O_Q, M04O_C, M04O_W and M04O_S.
						strQuantity = "M0" & (mMonth & "O_Q")
						strCostAmount = "M0" & (mMonth & "O_C")
						strWholeSaleAmount = "M0" & (mMonth & "O_W")
						strSaleAmount = "M0" & (mMonth & "O_S")
					Else
						' Month 10 with Direct -1 gives M10O_Q and its three sibling columns.
						strQuantity = "M" & (mMonth & "O_Q")
						strCostAmount = "M" & (mMonth & "O_C")
						strWholeSaleAmount = "M" & (mMonth & "O_W")
						strSaleAmount = "M" & (mMonth & "O_S")
					End If
				ElseIf sngMonth = 0 Then
					strQuantity = "M00E_Q"
					strCostAmount = "M00E_C"
					strWholeSaleAmount = "M00E_W"
					strSaleAmount = "M00E_S"
				End If
			ElseIf Direct = 0 Then
				' Direct 0 always targets the opening balance whatever the month. It still
				' adds to it rather than replacing it.
				strQuantity = "M00E_Q"
				strCostAmount = "M00E_C"
				strWholeSaleAmount = "M00E_W"
				strSaleAmount = "M00E_S"
			Else
				gobjErr = "Direct参数值只能为0\1\-1!"
				SetErr(gobjErr)
				Return False
			End If

			' Both branches below send the same Update and Insert text, differing only in spacing,
			' so the split marks the opening-balance case without changing the statements.
			If (Not (Direct = 0)) Then
				' Each column is increased by the posted amount, not set to it. The amount
				' sits in parentheses so a negative value still forms valid SQL, for example
				' M03O_Q=M03O_Q+(-2).
				ssql = "Update Me_St_Month  Set " & strQuantity & "=" & strQuantity & "+(" & Quantity & ")," & strCostAmount & "=" & strCostAmount & "+(" & CostAmount & ")," & strWholeSaleAmount & "=" & strWholeSaleAmount & "+(" & WholeSaleAmount & ")," & strSaleAmount & "=" & strSaleAmount & "+(" & SaleAmount & ")" & " Where Year=" & sngYear & " and OrgID_pl='" & Replace(OrgID, "'", "''") & "'and ItemID='" & Replace(ItemID, "'", "''") & "'"
				' For example, Direct 1, Month 3, Quantity 4, CostAmount 10, WholeSaleAmount 12
				' and SaleAmount 15 produce Set
				' M03I_Q=M03I_Q+(4),M03I_C=M03I_C+(10),M03I_W=M03I_W+(12),M03I_S=M03I_S+(15), with
				' the Where on Year, OrgID_pl and ItemID. A failed statement copies DataObj.ErrDes
				' and returns False before any Insert is tried.
				If Not Me.DataObj.ExecSql(ssql) Then
					gobjErr = Me.DataObj.ErrDes
					SetErr(gobjErr)
					Return False
				End If
				' No row exists yet for this year, storage unit and item. One is inserted
				' holding the key and only the four posted columns; every other column is left
				' to the table's defaults.
				If (Not (Me.DataObj.RowAffected > 0)) Then
					' RowAffected is read straight after the Update, so no other statement may run
					' in between. Following the example above, a missing row gets Insert into
					' Me_St_Month(Year,OrgID_pl,ItemID,M03I_Q,M03I_C,M03I_W,M03I_S) with the
					' values 4, 10, 12 and 15, so the first posting becomes the stored value.
					ssql = "Insert into Me_St_Month(Year,OrgID_pl,ItemID," & strQuantity & "," & strCostAmount & "," & strWholeSaleAmount & "," & strSaleAmount & ")" & "Values(" & sngYear & ",'" & Replace(OrgID, "'", "''") & "','" & Replace(ItemID, "'", "''") & "'," & Quantity & "," & CostAmount & "," & WholeSaleAmount & "," & SaleAmount & ")"
					If Not Me.DataObj.ExecSql(ssql) Then
						gobjErr = Me.DataObj.ErrDes
						SetErr(gobjErr)
						Return False
					End If
				End If
			Else
				' This runs the same update-then-insert as the movement branch, aimed at the
				' opening balance columns.
				ssql = "Update Me_St_Month Set " & strQuantity & "=" & strQuantity & "+(" & Quantity & ")," & strCostAmount & "=" & strCostAmount & "+(" & CostAmount & ")," & strWholeSaleAmount & "=" & strWholeSaleAmount & "+(" & WholeSaleAmount & ")," & strSaleAmount & "=" & strSaleAmount & "+(" & SaleAmount & ")" & " Where Year=" & sngYear & " and OrgID_pl='" & Replace(OrgID, "'", "''") & "'and ItemID='" & Replace(ItemID, "'", "''") & "'"
				' Direct 0 with Quantity 10 and the other amounts 0 sends M00E_Q=M00E_Q+(10) and
				' adds 0 to M00E_C, M00E_W and M00E_S.
				If Not Me.DataObj.ExecSql(ssql) Then
					gobjErr = Me.DataObj.ErrDes
					SetErr(gobjErr)
					Return False
				End If
				If (Not (Me.DataObj.RowAffected > 0)) Then
					' A missing row is created holding only the key and the four M00E values, so
					' its monthly columns start from the table defaults.
					ssql = "Insert into Me_St_Month(Year,OrgID_pl,ItemID," & strQuantity & "," & strCostAmount & "," & strWholeSaleAmount & "," & strSaleAmount & ")" & "Values(" & sngYear & ",'" & Replace(OrgID, "'", "''") & "','" & Replace(ItemID, "'", "''") & "'," & Quantity & "," & CostAmount & "," & WholeSaleAmount & "," & SaleAmount & ")"
					If Not Me.DataObj.ExecSql(ssql) Then
						gobjErr = Me.DataObj.ErrDes
						SetErr(gobjErr)
						Return False
					End If
				End If
			End If
			' Reaching this point means that either the Update changed at least one row or the
			' Insert ran without error.
			Return True
		Catch ex As Exception
			' Any exception from the steps above ends the call with False, and its message is
			' stored only in the local gobjErr.
			gobjErr = ex.Message
			Return False
		End Try
	End Function

	'年结转
	Public Function MYBTransfer(ByVal Year As Integer, ByVal OrgID As String, ByVal ItemID As String) As Boolean
		' Carries each previous-year row's closing balance into the given year's opening
		' balance. Rows are matched by storage unit and item.
		Dim rdoTmp As New DataResultSet, sql As String, rdoTmp2 As New DataResultSet, i As Integer
		' Source rows are read from Year - 1, so a year of 1 or below is refused.
		If Year <= 1 Then
			' Year 1 would read source rows from Year 0, so this check refuses it together with 0
			' and negative years.
			ErrDes = "结转年设置不正确!"
			SetErr(ErrDes)
			Return False
		End If
		If OrgID = "" Then
			' Each closing balance is opening plus the twelve receipts minus the twelve
			' issues. For example, M00E_Q 10 with receipts of 25 and issues of 12 gives
			' Quantity 23. An empty OrgID takes every storage unit. ItemID is used as a LIKE
			' prefix, so "" takes every item and a % or _ inside it acts as a wildcard.
			sql = "select OrgID_pl,ItemID," & "M00E_Q+(M01I_Q + M02I_Q + M03I_Q + M04I_Q + M05I_Q + M06I_Q + M07I_Q + M08I_Q + M09I_Q + M10I_Q + M11I_Q + M12I_Q)" & "- (M01O_Q + M02O_Q + M03O_Q + M04O_Q + M05O_Q + M06O_Q + M07O_Q + M08O_Q + M09O_Q + M10O_Q + M11O_Q + M12O_Q) AS Quantity," & "M00E_C+(M01I_C + M02I_C + M03I_C + M04I_C + M05I_C + M06I_C + M07I_C + M08I_C + M09I_C + M10I_C + M11I_C + M12I_C)" & "- (M01O_C + M02O_C + M03O_C + M04O_C + M05O_C + M06O_C + M07O_C + M08O_C + M09O_C + M10O_C + M11O_C + M12O_C) AS CostAmount," & "M00E_W+(M01I_W + M02I_W + M03I_W + M04I_W + M05I_W + M06I_W + M07I_W + M08I_W + M09I_W + M10I_W + M11I_W + M12I_W)" & "- (M01O_W + M02O_W + M03O_W + M04O_W + M05O_W + M06O_W + M07O_W + M08O_W + M09O_W + M10O_W + M11O_W + M12O_W) AS WholeSaleAmount," & "M00E_S+(M01I_S + M02I_S + M03I_S + M04I_S + M05I_S + M06I_S + M07I_S + M08I_S + M09I_S + M10I_S + M11I_S + M12I_S)" & "- (M01O_S + M02O_S + M03O_S + M04O_S + M05O_S + M06O_S + M07O_S + M08O_S + M09O_S + M10O_S + M11O_S + M12O_S) AS SaleAmount" & " from Me_St_Month where Year=" & (Year - 1) & "  and ItemID like '" & Replace(ItemID, "'", "''") & "%'"
		Else
			' This is the same closing-balance query, restricted to one storage unit.
			sql = "select OrgID_pl,ItemID," & "M00E_Q+(M01I_Q + M02I_Q + M03I_Q + M04I_Q + M05I_Q + M06I_Q + M07I_Q + M08I_Q + M09I_Q + M10I_Q + M11I_Q + M12I_Q)" & "- (M01O_Q + M02O_Q + M03O_Q + M04O_Q + M05O_Q + M06O_Q + M07O_Q + M08O_Q + M09O_Q + M10O_Q + M11O_Q + M12O_Q) AS Quantity," & "M00E_C+(M01I_C + M02I_C + M03I_C + M04I_C + M05I_C + M06I_C + M07I_C + M08I_C + M09I_C + M10I_C + M11I_C + M12I_C)" & "- (M01O_C + M02O_C + M03O_C + M04O_C + M05O_C + M06O_C + M07O_C + M08O_C + M09O_C + M10O_C + M11O_C + M12O_C) AS CostAmount," & "M00E_W+(M01I_W + M02I_W + M03I_W + M04I_W + M05I_W + M06I_W + M07I_W + M08I_W + M09I_W + M10I_W + M11I_W + M12I_W)" & "- (M01O_W + M02O_W + M03O_W + M04O_W + M05O_W + M06O_W + M07O_W + M08O_W + M09O_W + M10O_W + M11O_W + M12O_W) AS WholeSaleAmount," & "M00E_S+(M01I_S + M02I_S + M03I_S + M04I_S + M05I_S + M06I_S + M07I_S + M08I_S + M09I_S + M10I_S + M11I_S + M12I_S)" & "- (M01O_S + M02O_S + M03O_S + M04O_S + M05O_S + M06O_S + M07O_S + M08O_S + M09O_S + M10O_S + M11O_S + M12O_S) AS SaleAmount" & " from Me_St_Month where Year=" & (Year - 1) & " and OrgID_pl='" & Replace(OrgID, "'", "''") & "' and ItemID like '" & Replace(ItemID, "'", "''") & "%'"
		End If
		' The select returns one row per storage unit and item from Year - 1, with the four
		' computed closing values named Quantity, CostAmount, WholeSaleAmount and SaleAmount, and
		' the loop reads them by those names.
		If Not Me.DataObj.GetRs(sql, rdoTmp) Then
			ErrDes = Me.DataObj.ErrDes
			SetErr(ErrDes)
			Return False
		Else
			' An empty source year ends the run with False and a message rather than
			' succeeding with nothing carried.
			If rdoTmp.RowCount = 0 Then
				' Nothing has been written when this branch returns, so the target year is left
				' unchanged.
				ErrDes = "上年未结转,请先结转上年结存,再结转本年结存"
				Return False
			End If
			' The loop bounds are fixed when the loop starts, so one pass runs for each source row
			' that the select returned.
			For i = 0 To rdoTmp.RowCount - 1
				' Appending "" turns a null field into an empty string before the quotes are
				' doubled.
				sql = "Select * from Me_St_Month where Year=" & Year & " and OrgID_pl='" & Replace(rdoTmp.Fields("OrgID_pl") & "", "'", "''") & "' and ItemID ='" & Replace(rdoTmp.Fields("ItemID") & "", "'", "''") & "'"
				' The same rdoTmp2 is passed to GetRs on every pass and its RowCount is checked
				' straight after, so the current pass's lookup alone decides between insert and
				' update.
				If Not Me.DataObj.GetRs(sql, rdoTmp2) Then
					ErrDes = Me.DataObj.ErrDes
					SetErr(ErrDes)
					Return False
				Else
					' Unless exactly one target row comes back, a new row is inserted holding
					' only the key and the opening balance.
					If rdoTmp2.RowCount <> 1 Then
						' For a source row with OrgID_pl S1, ItemID X and Quantity 23, the insert
						' writes Year, 'S1', 'X', 23 and the three amounts into the M00E columns;
						' the new row's monthly columns come from the table defaults.
						sql = "Insert into Me_St_Month(Year,OrgID_pl,ItemID,M00E_Q,M00E_C,M00E_W,M00E_S)" & " Values(" & Year & ",'" & Replace(rdoTmp.Fields("OrgID_pl") & "", "'", "''") & "','" & Replace(rdoTmp.Fields("ItemID") & "", "'", "''") & "'," & rdoTmp.Fields("Quantity") & "," & rdoTmp.Fields("CostAmount") & "," & rdoTmp.Fields("WholeSaleAmount") & "," & rdoTmp.Fields("SaleAmount") & ")"
						' A failed statement returns at once, and rows handled earlier in the
						' loop stay written.
						If Not Me.DataObj.ExecSql(sql) Then
							ErrDes = Me.DataObj.ErrDes
							SetErr(ErrDes)
							Return False
						End If
					Else
						' An existing row gets its opening balance replaced, not added to, and
						' keeps its monthly movements. Running the carry-over again therefore
						' refreshes the openings instead of doubling them.
						sql = "Update Me_St_Month set M00E_Q=" & rdoTmp.Fields("Quantity") & ",M00E_C=" & rdoTmp.Fields("CostAmount") & ",M00E_W=" & rdoTmp.Fields("WholeSaleAmount") & ",M00E_S=" & rdoTmp.Fields("SaleAmount") & " where Year=" & Year & " and OrgID_pl='" & Replace(rdoTmp.Fields("OrgID_pl") & "", "'", "''") & "' and ItemID ='" & Replace(rdoTmp.Fields("ItemID") & "", "'", "''") & "'"
						' Continuing the example, an existing row for Year, S1 and X gets
						' M00E_Q=23 and the three other openings set, while M01I_Q through M12O_S
						' keep their values.
						If Not Me.DataObj.ExecSql(sql) Then
							ErrDes = Me.DataObj.ErrDes
							SetErr(ErrDes)
							Return False
						End If
					End If
				End If
				' The loop counter only counts rows; MoveNext is what advances to the next
				' source row, so it must stay at the end of each pass.
				rdoTmp.MoveNext()
			Next
		End If
		' True means that every source row of Year - 1 matching the OrgID and ItemID filters was
		' carried into Year.
		Return True
	End Function

	''' <summary>
	''' The field names match the column names used in InitSave and in the SQL strings, and they
	''' are also the serialized member names. Renaming one affects both.
	''' </summary>
	<DataContract(Namespace:="http://jalvaria.example/DB.HIS.CLN.ENT", Name:="typMeStMonth")> _
	Public Structure typMeStMonth
		''' <summary>
		''' Year is the only Integer field; together with OrgID_Pl and ItemID it forms the key that
		''' QueryData, MAccSave and MYBTransfer all match on.
		''' </summary>
		<DataMember()> Public Year As Integer
		<DataMember()> Public OrgID_Pl As String
		<DataMember()> Public ItemID As String
		''' <summary>
		''' Decimal fields start at 0 in a New structure, so a cleared entity has zero balances in
		''' every column.
		''' </summary>
		<DataMember()> Public M00E_Q As Decimal
		<DataMember()> Public M00E_C As Decimal
		<DataMember()> Public M00E_W As Decimal
		<DataMember()> Public M00E_S As Decimal
		''' <summary>
		''' The month fields follow one pattern, MnnI_ then MnnO_, each with Q, C, W and S, from 01
		''' to 12; MAccSave relies on that pattern when it builds column names from the month
		''' number.
		''' </summary>
		<DataMember()> Public M01I_Q As Decimal
		<DataMember()> Public M01I_C As Decimal
		<DataMember()> Public M01I_W As Decimal
		<DataMember()> Public M01I_S As Decimal
		<DataMember()> Public M01O_Q As Decimal
		<DataMember()> Public M01O_C As Decimal
		<DataMember()> Public M01O_W As Decimal
		<DataMember()> Public M01O_S As Decimal
		<DataMember()> Public M02I_Q As Decimal
		<DataMember()> Public M02I_C As Decimal
		<DataMember()> Public M02I_W As Decimal
		<DataMember()> Public M02I_S As Decimal
		<DataMember()> Public M02O_Q As Decimal
		<DataMember()> Public M02O_C As Decimal
		<DataMember()> Public M02O_W As Decimal
		<DataMember()> Public M02O_S As Decimal
		<DataMember()> Public M03I_Q As Decimal
		<DataMember()> Public M03I_C As Decimal
		<DataMember()> Public M03I_W As Decimal
		<DataMember()> Public M03I_S As Decimal
		<DataMember()> Public M03O_Q As Decimal
		<DataMember()> Public M03O_C As Decimal
		<DataMember()> Public M03O_W As Decimal
		<DataMember()> Public M03O_S As Decimal
		<DataMember()> Public M04I_Q As Decimal
		<DataMember()> Public M04I_C As Decimal
		<DataMember()> Public M04I_W As Decimal
		<DataMember()> Public M04I_S As Decimal
		<DataMember()> Public M04O_Q As Decimal
		<DataMember()> Public M04O_C As Decimal
		<DataMember()> Public M04O_W As Decimal
		<DataMember()> Public M04O_S As Decimal
		<DataMember()> Public M05I_Q As Decimal
		<DataMember()> Public M05I_C As Decimal
		<DataMember()> Public M05I_W As Decimal
		<DataMember()> Public M05I_S As Decimal
		<DataMember()> Public M05O_Q As Decimal
		<DataMember()> Public M05O_C As Decimal
		<DataMember()> Public M05O_W As Decimal
		<DataMember()> Public M05O_S As Decimal
		<DataMember()> Public M06I_Q As Decimal
		<DataMember()> Public M06I_C As Decimal
		<DataMember()> Public M06I_W As Decimal
		<DataMember()> Public M06I_S As Decimal
		<DataMember()> Public M06O_Q As Decimal
		<DataMember()> Public M06O_C As Decimal
		<DataMember()> Public M06O_W As Decimal
		<DataMember()> Public M06O_S As Decimal
		<DataMember()> Public M07I_Q As Decimal
		<DataMember()> Public M07I_C As Decimal
		<DataMember()> Public M07I_W As Decimal
		<DataMember()> Public M07I_S As Decimal
		<DataMember()> Public M07O_Q As Decimal
		<DataMember()> Public M07O_C As Decimal
		<DataMember()> Public M07O_W As Decimal
		<DataMember()> Public M07O_S As Decimal
		<DataMember()> Public M08I_Q As Decimal
		<DataMember()> Public M08I_C As Decimal
		<DataMember()> Public M08I_W As Decimal
		<DataMember()> Public M08I_S As Decimal
		<DataMember()> Public M08O_Q As Decimal
		<DataMember()> Public M08O_C As Decimal
		<DataMember()> Public M08O_W As Decimal
		<DataMember()> Public M08O_S As Decimal
		<DataMember()> Public M09I_Q As Decimal
		<DataMember()> Public M09I_C As Decimal
		<DataMember()> Public M09I_W As Decimal
		<DataMember()> Public M09I_S As Decimal
		<DataMember()> Public M09O_Q As Decimal
		<DataMember()> Public M09O_C As Decimal
		<DataMember()> Public M09O_W As Decimal
		<DataMember()> Public M09O_S As Decimal
		<DataMember()> Public M10I_Q As Decimal
		<DataMember()> Public M10I_C As Decimal
		<DataMember()> Public M10I_W As Decimal
		<DataMember()> Public M10I_S As Decimal
		<DataMember()> Public M10O_Q As Decimal
		<DataMember()> Public M10O_C As Decimal
		<DataMember()> Public M10O_W As Decimal
		<DataMember()> Public M10O_S As Decimal
		<DataMember()> Public M11I_Q As Decimal
		<DataMember()> Public M11I_C As Decimal
		<DataMember()> Public M11I_W As Decimal
		<DataMember()> Public M11I_S As Decimal
		<DataMember()> Public M11O_Q As Decimal
		<DataMember()> Public M11O_C As Decimal
		<DataMember()> Public M11O_W As Decimal
		<DataMember()> Public M11O_S As Decimal
		<DataMember()> Public M12I_Q As Decimal
		<DataMember()> Public M12I_C As Decimal
		<DataMember()> Public M12I_W As Decimal
		<DataMember()> Public M12I_S As Decimal
		<DataMember()> Public M12O_Q As Decimal
		<DataMember()> Public M12O_C As Decimal
		<DataMember()> Public M12O_W As Decimal
		<DataMember()> Public M12O_S As Decimal
		''' <summary>
		''' OrgID_Pl_FullCode is the last field and the only one outside the key and ledger columns;
		''' Equals compares it like the others, so editing it alone still sets IsDirty.
		''' </summary>
		<DataMember()> Public OrgID_Pl_FullCode As String
	End Structure

End Class
#End Region
