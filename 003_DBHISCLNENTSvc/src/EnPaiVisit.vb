' Maps one row of the Pai_Visit table, keyed by SerialNo, onto an in-memory record that a
' data-contract serializer can carry between service and client. Property setters write into the
' current record and recompute IsDirty by comparing the whole record with a snapshot taken by
' Backup, so edits are judged against that snapshot rather than against any history of sets.
' QueryData loads the row for the current SerialNo through the base class's data object and fills
' this object from it. Save runs the service-side sync and validation hooks, then hands over to
' the base class. InitSave, the base-class hook override, builds a field collection that pairs
' each column's current value with its snapshot value.
Imports DB.Base.Data.Svc

''' <summary>
''' Name and Namespace fix the wire identity of the class, so renaming the VB class does not change
''' its contract. Both private records below are data members, so the snapshot travels with the
''' object and dirty comparisons still work after a round trip.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute(Name:="EnPaiVisit", [Namespace]:="http://hospital-entities.example/DB.HIS.CLN.ENT")> _
Public Class EnPaiVisit
Inherits DB.Base.Data.Svc.DBOperBase

   ''' <summary>
   ''' A Structure, so assigning one record variable to another copies every field; Backup and
   ''' Restore rely on that to keep the snapshot independent of later edits. Its Equals compares
   ''' field by field, and strings compare ordinally, so "abc" and "ABC" count as different.
   ''' </summary>
   <System.Runtime.Serialization.DataContractAttribute(Name:="typPaiVisit", [Namespace]:="http://hospital-entities.example/DB.HIS.CLN.ENT")> _
   Public Structure typPaiVisit
      ''' <summary>
      ''' Primary key of the row; QueryData builds its Where clause from this value alone.
      ''' </summary>
      <System.Runtime.Serialization.DataMemberAttribute()> Public SerialNo As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public OrgID_Hosp As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public PatiPayTypeID As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public PriceTypeID As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public PatiID As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public ClinicCardID As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public InPatiID As String
      ''' <summary>
      ''' Integer fields start at 0 after Clear or construction, not at the Integer.MinValue that
      ''' InitSave passes alongside them.
      ''' </summary>
      <System.Runtime.Serialization.DataMemberAttribute()> Public CurrentFlag As Integer
      <System.Runtime.Serialization.DataMemberAttribute()> Public InNo As Integer
      <System.Runtime.Serialization.DataMemberAttribute()> Public OrgID_Diag As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public OrgName_Diag As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public OrgFullPathID_Diag As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public OrgID_Loc As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public OrgName_Loc As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public OrgFullPathID_Loc As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public BedID As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public BedName As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public EmpID_Doctor As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public EmpName_Doctor As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public EmpID_Nurse As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public EmpName_Nurse As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public EmpID_Recomm As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public EmpName_Recomm As String
      ''' <summary>
      ''' Dates are held as plain strings, so no parsing or format check happens in this class;
      ''' whatever text the data layer supplies is stored and compared as it is.
      ''' </summary>
      <System.Runtime.Serialization.DataMemberAttribute()> Public Date_Admit As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public Date_Announce As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public Date_Discharge As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public RekCn As Integer
      ''' <summary>
      ''' Money fields use Decimal, so amounts keep exact decimal digits without binary rounding.
      ''' </summary>
      <System.Runtime.Serialization.DataMemberAttribute()> Public Sum_Deposit As Decimal
      <System.Runtime.Serialization.DataMemberAttribute()> Public Sum_Fee As Decimal
      <System.Runtime.Serialization.DataMemberAttribute()> Public Sum_Self As Decimal
      <System.Runtime.Serialization.DataMemberAttribute()> Public ChildCn As Integer
      <System.Runtime.Serialization.DataMemberAttribute()> Public InFlag As Integer
      <System.Runtime.Serialization.DataMemberAttribute()> Public RekFlag As Integer
      <System.Runtime.Serialization.DataMemberAttribute()> Public ArchiveFlag As Integer
      <System.Runtime.Serialization.DataMemberAttribute()> Public RecResultFlag As Integer
      <System.Runtime.Serialization.DataMemberAttribute()> Public CtrFlag As Integer
      <System.Runtime.Serialization.DataMemberAttribute()> Public CtrAmount As Decimal
      <System.Runtime.Serialization.DataMemberAttribute()> Public AlarmAmount As Decimal
      <System.Runtime.Serialization.DataMemberAttribute()> Public LockFlag As Integer
      <System.Runtime.Serialization.DataMemberAttribute()> Public CloseFlag As Integer
      <System.Runtime.Serialization.DataMemberAttribute()> Public AdmitSrcID As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public InStatusID As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public AdmitStatusID As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public DayLeftFlag As Integer
      <System.Runtime.Serialization.DataMemberAttribute()> Public TendGradeID As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public IllnessStatusID As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public NutritionID As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public OpName As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public OpDate As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public EmpID_Input As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public EmpName_Input As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public Date_Input As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public InNo_Hosp As Integer
      <System.Runtime.Serialization.DataMemberAttribute()> Public Reason_Leave As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public Date_DayLeft As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public EmpID_DayLeft As String
      <System.Runtime.Serialization.DataMemberAttribute()> Public EmpName_DayLeft As String
   End Structure

   ''' <summary>
   ''' Current values; every property getter reads from this record and every setter writes to it.
   ''' </summary>
   <System.Runtime.Serialization.DataMemberAttribute()> Private mRecord As typPaiVisit
   ''' <summary>
   ''' Snapshot taken by Backup; setters compare against it, InitSave passes its fields as the old
   ''' values and Restore copies it back. Until Backup is first called it holds defaults: Nothing
   ''' strings and zero numbers.
   ''' </summary>
   <System.Runtime.Serialization.DataMemberAttribute()> Private mOldRecord As typPaiVisit

   ''' <summary>
   ''' Only metadata is set up here; both records start as default structures.
   ''' </summary>
   Public Sub New()
      MyBase.New()

      Me.TableName  = "Pai_Visit"
      ' New String(0) {} creates an array with one element (upper bound 0), so the key is a single
      ' column; QueryData reads only element 0.
      Me.PKAry = New String(0) {}
      Me.PKAry(0) = "SerialNo"
      ' The select-field list also names only SerialNo, the same column as the key.
      Me.SelFieldAry = New String(0) {}
      Me.SelFieldAry(0) = "SerialNo"
   End Sub

   ''' <summary>
   ''' Because typPaiVisit is a value type, this assignment copies all fields; later setter calls
   ''' change mRecord only. Call it after loading or after a save so IsDirty and the old values in
   ''' InitSave refer to that state.
   ''' </summary>
   Public   Overrides Sub Backup()
      mOldRecord = mRecord
   End Sub

   ''' <summary>
   ''' Copies the snapshot back over the edits. IsDirty is set to False directly instead of being
   ''' recomputed, which matches the result because both records are now equal.
   ''' </summary>
   Public   Overrides Sub Restore()
      mRecord = mOldRecord
      Me.IsDirty = False
   End Sub

   ''' <summary>
   ''' Always returns True, so the validation gate in Save never stops a save of this entity.
   ''' </summary>
   Public   Overrides Function Validate() As Boolean
      Return True
   End Function

   ''' <summary>
   ''' CType(Nothing, typPaiVisit) yields the default structure, so every string becomes Nothing and
   ''' every number 0 in both records. Because the two records then match, a following setter marks
   ''' the object dirty only when it stores a value different from that default.
   ''' </summary>
   Public   Overrides Sub Clear()
      mRecord = CType(Nothing, typPaiVisit)
      mOldRecord = CType(Nothing, typPaiVisit)
      Me.ResetStatus()
   End Sub

   ''' <summary>
   ''' Returns True only when exactly one row matches and the row is copied into this object. A
   ''' result of False carries error text only when FillObject itself failed; a failed query or a
   ''' zero or multi-row result leaves ErrDes untouched here.
   ''' </summary>
   Public Overrides Function QueryData() As Boolean
      Dim SQL as String
      Dim RS As DB.Base.Data.Svc.DataResultSet
      Dim FindRecord  As Boolean

      ' The pre-query sync runs only when the object is used as a service entry; otherwise the
      ' query uses whatever SerialNo the caller has set.
      If Me.IsSvcEntry Then
         Me.SyncDataBeforeQuery()
      End If

      RS = New DB.Base.Data.Svc.DataResultSet
      ' Single quotes in the key are doubled so they stay inside the SQL literal: a SerialNo of
      ' A'1 gives Where SerialNo='A''1'. A Nothing SerialNo concatenates as empty text, giving
      ' Where SerialNo=''.
      SQL = "Select * From " & Me.TableName & " Where " & Me.PKAry(0) & "='" & Replace(Me.SerialNo, "'", "''") & "'"
      ' GetRs reports success as a Boolean and fills RS; on failure the method falls through to
      ' return False.
      If Me.DataObj.GetRs(SQL, RS) Then
   
         ' Zero rows and more than one row are both treated as not found, so a duplicated key
         ' never loads either copy.
         If RS.RowCount = 1 Then
            ' FillObject receives this object itself, so the loaded values land in this instance
            ' rather than in a new one.
            If RS.FillObject(Me) Then
               FindRecord = True
            Else
               ' FindRecord keeps its default False on this path, so the caller sees failure plus
               ' the copied error text.
               Me.ErrDes = RS.ErrDes
            End If
         Else
            ' Nothing here calls Backup, so after a successful query the snapshot keeps whatever
            ' it held before; callers needing dirty tracking against the loaded row must call
            ' Backup themselves.
            FindRecord = False
         End If

      Else
         FindRecord = False
      End If
      Return FindRecord
   End Function

   ''' <summary>
   ''' On a service entry, data is synced and validated before the base save; outside a service
   ''' entry both steps are skipped and the base save runs directly.
   ''' </summary>
   Public   Overrides Function Save() As   Boolean   
      If Me.IsSvcEntry Then
         Me.SyncDataBeforeSave()
         ' Only a False from Validate stops the save here, and the Validate in this class never
         ' returns False.
         If Me.Validate = False Then
            Return False
         End If
      End If
      Return MyBase.Save()
   End Function

   ''' <summary>
   ''' A new TBFieldCollection is created on every call, so fields from a previous save do not pile
   ''' up. Each AddField call passes the column name, the current value, a per-type third value and
   ''' the snapshot value.
   ''' </summary>
   Protected   Overrides Sub InitSave()
      Me.FieldsObj = New DB.Base.Data.Svc.TBFieldCollection()
      With Me.FieldsObj
         ' IIf returns Object, so each value reaches AddField boxed. Nothing strings in the
         ' current record are sent as "", while the matching snapshot value is passed as it is and
         ' may still be Nothing.
         .AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo)
         .AddField("OrgID_Hosp", IIf(IsNothing(mRecord.OrgID_Hosp), "", mRecord.OrgID_Hosp), "", mOldRecord.OrgID_Hosp)
         .AddField("PatiPayTypeID", IIf(IsNothing(mRecord.PatiPayTypeID), "", mRecord.PatiPayTypeID), "", mOldRecord.PatiPayTypeID)
         .AddField("PriceTypeID", IIf(IsNothing(mRecord.PriceTypeID), "", mRecord.PriceTypeID), "", mOldRecord.PriceTypeID)
         .AddField("PatiID", IIf(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID)
         .AddField("ClinicCardID", IIf(IsNothing(mRecord.ClinicCardID), "", mRecord.ClinicCardID), "", mOldRecord.ClinicCardID)
         .AddField("InPatiID", IIf(IsNothing(mRecord.InPatiID), "", mRecord.InPatiID), "", mOldRecord.InPatiID)
         ' Integer columns pass their value unchanged with Integer.MinValue as the third argument;
         ' string columns use "" there and Decimal columns use Decimal.MinValue.
         .AddField("CurrentFlag", mRecord.CurrentFlag, Integer.MinValue, mOldRecord.CurrentFlag)
         .AddField("InNo", mRecord.InNo, Integer.MinValue, mOldRecord.InNo)
         .AddField("OrgID_Diag", IIf(IsNothing(mRecord.OrgID_Diag), "", mRecord.OrgID_Diag), "", mOldRecord.OrgID_Diag)
         .AddField("OrgName_Diag", IIf(IsNothing(mRecord.OrgName_Diag), "", mRecord.OrgName_Diag), "", mOldRecord.OrgName_Diag)
         .AddField("OrgFullPathID_Diag", IIf(IsNothing(mRecord.OrgFullPathID_Diag), "", mRecord.OrgFullPathID_Diag), "", mOldRecord.OrgFullPathID_Diag)
         .AddField("OrgID_Loc", IIf(IsNothing(mRecord.OrgID_Loc), "", mRecord.OrgID_Loc), "", mOldRecord.OrgID_Loc)
         .AddField("OrgName_Loc", IIf(IsNothing(mRecord.OrgName_Loc), "", mRecord.OrgName_Loc), "", mOldRecord.OrgName_Loc)
         .AddField("OrgFullPathID_Loc", IIf(IsNothing(mRecord.OrgFullPathID_Loc), "", mRecord.OrgFullPathID_Loc), "", mOldRecord.OrgFullPathID_Loc)
         .AddField("BedID", IIf(IsNothing(mRecord.BedID), "", mRecord.BedID), "", mOldRecord.BedID)
         .AddField("BedName", IIf(IsNothing(mRecord.BedName), "", mRecord.BedName), "", mOldRecord.BedName)
         .AddField("EmpID_Doctor", IIf(IsNothing(mRecord.EmpID_Doctor), "", mRecord.EmpID_Doctor), "", mOldRecord.EmpID_Doctor)
         .AddField("EmpName_Doctor", IIf(IsNothing(mRecord.EmpName_Doctor), "", mRecord.EmpName_Doctor), "", mOldRecord.EmpName_Doctor)
         .AddField("EmpID_Nurse", IIf(IsNothing(mRecord.EmpID_Nurse), "", mRecord.EmpID_Nurse), "", mOldRecord.EmpID_Nurse)
         .AddField("EmpName_Nurse", IIf(IsNothing(mRecord.EmpName_Nurse), "", mRecord.EmpName_Nurse), "", mOldRecord.EmpName_Nurse)
         .AddField("EmpID_Recomm", IIf(IsNothing(mRecord.EmpID_Recomm), "", mRecord.EmpID_Recomm), "", mOldRecord.EmpID_Recomm)
         .AddField("EmpName_Recomm", IIf(IsNothing(mRecord.EmpName_Recomm), "", mRecord.EmpName_Recomm), "", mOldRecord.EmpName_Recomm)
         ' Unlike most string columns, Date_Admit, Date_Announce, Date_Discharge and Date_Input
         ' are passed without the Nothing-to-"" step, so a Nothing date reaches AddField as
         ' Nothing.
         .AddField("Date_Admit", mRecord.Date_Admit, "", mOldRecord.Date_Admit)
         .AddField("Date_Announce", mRecord.Date_Announce, "", mOldRecord.Date_Announce)
         .AddField("Date_Discharge", mRecord.Date_Discharge, "", mOldRecord.Date_Discharge)
         .AddField("RekCn", mRecord.RekCn, Integer.MinValue, mOldRecord.RekCn)
         ' Decimal columns, like integers, are passed straight through with Decimal.MinValue as
         ' the third argument.
         .AddField("Sum_Deposit", mRecord.Sum_Deposit, Decimal.MinValue, mOldRecord.Sum_Deposit)
         .AddField("Sum_Fee", mRecord.Sum_Fee, Decimal.MinValue, mOldRecord.Sum_Fee)
         .AddField("Sum_Self", mRecord.Sum_Self, Decimal.MinValue, mOldRecord.Sum_Self)
         .AddField("ChildCn", mRecord.ChildCn, Integer.MinValue, mOldRecord.ChildCn)
         .AddField("InFlag", mRecord.InFlag, Integer.MinValue, mOldRecord.InFlag)
         .AddField("RekFlag", mRecord.RekFlag, Integer.MinValue, mOldRecord.RekFlag)
         .AddField("ArchiveFlag", mRecord.ArchiveFlag, Integer.MinValue, mOldRecord.ArchiveFlag)
         .AddField("RecResultFlag", mRecord.RecResultFlag, Integer.MinValue, mOldRecord.RecResultFlag)
         .AddField("CtrFlag", mRecord.CtrFlag, Integer.MinValue, mOldRecord.CtrFlag)
         .AddField("CtrAmount", mRecord.CtrAmount, Decimal.MinValue, mOldRecord.CtrAmount)
         .AddField("AlarmAmount", mRecord.AlarmAmount, Decimal.MinValue, mOldRecord.AlarmAmount)
         .AddField("LockFlag", mRecord.LockFlag, Integer.MinValue, mOldRecord.LockFlag)
         .AddField("CloseFlag", mRecord.CloseFlag, Integer.MinValue, mOldRecord.CloseFlag)
         .AddField("AdmitSrcID", IIf(IsNothing(mRecord.AdmitSrcID), "", mRecord.AdmitSrcID), "", mOldRecord.AdmitSrcID)
         .AddField("InStatusID", IIf(IsNothing(mRecord.InStatusID), "", mRecord.InStatusID), "", mOldRecord.InStatusID)
         .AddField("AdmitStatusID", IIf(IsNothing(mRecord.AdmitStatusID), "", mRecord.AdmitStatusID), "", mOldRecord.AdmitStatusID)
         .AddField("DayLeftFlag", mRecord.DayLeftFlag, Integer.MinValue, mOldRecord.DayLeftFlag)
         .AddField("TendGradeID", IIf(IsNothing(mRecord.TendGradeID), "", mRecord.TendGradeID), "", mOldRecord.TendGradeID)
         .AddField("IllnessStatusID", IIf(IsNothing(mRecord.IllnessStatusID), "", mRecord.IllnessStatusID), "", mOldRecord.IllnessStatusID)
         .AddField("NutritionID", IIf(IsNothing(mRecord.NutritionID), "", mRecord.NutritionID), "", mOldRecord.NutritionID)
         .AddField("OpName", IIf(IsNothing(mRecord.OpName), "", mRecord.OpName), "", mOldRecord.OpName)
         .AddField("OpDate", IIf(IsNothing(mRecord.OpDate), "", mRecord.OpDate), "", mOldRecord.OpDate)
         .AddField("EmpID_Input", IIf(IsNothing(mRecord.EmpID_Input), "", mRecord.EmpID_Input), "", mOldRecord.EmpID_Input)
         .AddField("EmpName_Input", IIf(IsNothing(mRecord.EmpName_Input), "", mRecord.EmpName_Input), "", mOldRecord.EmpName_Input)
         .AddField("Date_Input", mRecord.Date_Input, "", mOldRecord.Date_Input)
         .AddField("InNo_Hosp", mRecord.InNo_Hosp, Integer.MinValue, mOldRecord.InNo_Hosp)
         .AddField("Reason_Leave", IIf(IsNothing(mRecord.Reason_Leave), "", mRecord.Reason_Leave), "", mOldRecord.Reason_Leave)
         .AddField("EmpID_DayLeft", IIf(IsNothing(mRecord.EmpID_DayLeft), "", mRecord.EmpID_DayLeft), "", mOldRecord.EmpID_DayLeft)
         .AddField("EmpName_DayLeft", IIf(IsNothing(mRecord.EmpName_DayLeft), "", mRecord.EmpName_DayLeft), "", mOldRecord.EmpName_DayLeft)
         ' Date_DayLeft does get the Nothing-to-"" step, unlike the other date columns, and it is
         ' added after EmpName_DayLeft, so field order differs from the structure's order.
         .AddField("Date_DayLeft", IIf(IsNothing(mRecord.Date_DayLeft), "", mRecord.Date_DayLeft), "", mOldRecord.Date_DayLeft)
         ' The collection receives the same key array and table name as the entity, so it
         ' addresses the same row by SerialNo.
         .PKAry = Me.PKAry
         .TableName = Me.TableName
      End With
   End Sub

   ''' <summary>
   ''' Empty override; Save calls it on a service entry before Validate, so code placed here can
   ''' adjust mRecord before the save goes ahead.
   ''' </summary>
   Public Overrides Sub SyncDataBeforeSave()
   End Sub

   ''' <summary>
   ''' Every setter below follows one pattern: store the value in mRecord, then set IsDirty to
   ''' whether the whole record now differs from the snapshot. Setting a field back to its snapshot
   ''' value clears IsDirty again, as long as no other field differs.
   ''' </summary>
   Public Property SerialNo() As String
      Get
         Return mRecord.SerialNo
      End Get
      Set (Value As String)
         ' Changing SerialNo changes the key used by the next QueryData, while InitSave still
         ' passes the snapshot's SerialNo as the old value.
         mRecord.SerialNo = Value
         ' Each call compares all fields of both structures, not only the one just set.
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property OrgID_Hosp() As String
      Get
         Return mRecord.OrgID_Hosp
      End Get
      Set (Value As String)
         mRecord.OrgID_Hosp = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property PatiPayTypeID() As String
      Get
         Return mRecord.PatiPayTypeID
      End Get
      Set (Value As String)
         mRecord.PatiPayTypeID = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property PriceTypeID() As String
      Get
         Return mRecord.PriceTypeID
      End Get
      Set (Value As String)
         mRecord.PriceTypeID = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' Written only into mRecord; nothing in this class checks it against ClinicCardID or InPatiID.
   ''' </summary>
   Public Property PatiID() As String
      Get
         Return mRecord.PatiID
      End Get
      Set (Value As String)
         mRecord.PatiID = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property ClinicCardID() As String
      Get
         Return mRecord.ClinicCardID
      End Get
      Set (Value As String)
         mRecord.ClinicCardID = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property InPatiID() As String
      Get
         Return mRecord.InPatiID
      End Get
      Set (Value As String)
         mRecord.InPatiID = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' Integer flags accept any Integer; no range or allowed-value check is made here.
   ''' </summary>
   Public Property CurrentFlag() As Integer
      Get
         Return mRecord.CurrentFlag
      End Get
      Set (Value As Integer)
         mRecord.CurrentFlag = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' InNo and InNo_Hosp are separate columns; neither setter changes the other.
   ''' </summary>
   Public Property InNo() As Integer
      Get
         Return mRecord.InNo
      End Get
      Set (Value As Integer)
         mRecord.InNo = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' The organization ID, name and full-path fields are set independently; setting an ID does not
   ''' update its matching name or path.
   ''' </summary>
   Public Property OrgID_Diag() As String
      Get
         Return mRecord.OrgID_Diag
      End Get
      Set (Value As String)
         mRecord.OrgID_Diag = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property OrgName_Diag() As String
      Get
         Return mRecord.OrgName_Diag
      End Get
      Set (Value As String)
         mRecord.OrgName_Diag = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property OrgFullPathID_Diag() As String
      Get
         Return mRecord.OrgFullPathID_Diag
      End Get
      Set (Value As String)
         mRecord.OrgFullPathID_Diag = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property OrgID_Loc() As String
      Get
         Return mRecord.OrgID_Loc
      End Get
      Set (Value As String)
         mRecord.OrgID_Loc = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property OrgName_Loc() As String
      Get
         Return mRecord.OrgName_Loc
      End Get
      Set (Value As String)
         mRecord.OrgName_Loc = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property OrgFullPathID_Loc() As String
      Get
         Return mRecord.OrgFullPathID_Loc
      End Get
      Set (Value As String)
         mRecord.OrgFullPathID_Loc = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' BedID and BedName are independent fields; nothing here keeps them consistent.
   ''' </summary>
   Public Property BedID() As String
      Get
         Return mRecord.BedID
      End Get
      Set (Value As String)
         mRecord.BedID = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property BedName() As String
      Get
         Return mRecord.BedName
      End Get
      Set (Value As String)
         mRecord.BedName = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' The employee ID and name pairs in this class are stored separately, with no lookup from one
   ''' to the other.
   ''' </summary>
   Public Property EmpID_Doctor() As String
      Get
         Return mRecord.EmpID_Doctor
      End Get
      Set (Value As String)
         mRecord.EmpID_Doctor = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property EmpName_Doctor() As String
      Get
         Return mRecord.EmpName_Doctor
      End Get
      Set (Value As String)
         mRecord.EmpName_Doctor = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property EmpID_Nurse() As String
      Get
         Return mRecord.EmpID_Nurse
      End Get
      Set (Value As String)
         mRecord.EmpID_Nurse = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property EmpName_Nurse() As String
      Get
         Return mRecord.EmpName_Nurse
      End Get
      Set (Value As String)
         mRecord.EmpName_Nurse = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property EmpID_Recomm() As String
      Get
         Return mRecord.EmpID_Recomm
      End Get
      Set (Value As String)
         mRecord.EmpID_Recomm = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property EmpName_Recomm() As String
      Get
         Return mRecord.EmpName_Recomm
      End Get
      Set (Value As String)
         mRecord.EmpName_Recomm = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' Any text is accepted, including Nothing, which InitSave then passes on as Nothing.
   ''' </summary>
   Public Property Date_Admit() As String
      Get
         Return mRecord.Date_Admit
      End Get
      Set (Value As String)
         mRecord.Date_Admit = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property Date_Announce() As String
      Get
         Return mRecord.Date_Announce
      End Get
      Set (Value As String)
         mRecord.Date_Announce = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property Date_Discharge() As String
      Get
         Return mRecord.Date_Discharge
      End Get
      Set (Value As String)
         mRecord.Date_Discharge = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' RekCn and ChildCn are plain integers; negative values are accepted here.
   ''' </summary>
   Public Property RekCn() As Integer
      Get
         Return mRecord.RekCn
      End Get
      Set (Value As Integer)
         mRecord.RekCn = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' Amounts are stored as given; no rounding, sign check or link to the other sums is applied.
   ''' </summary>
   Public Property Sum_Deposit() As Decimal
      Get
         Return mRecord.Sum_Deposit
      End Get
      Set (Value As Decimal)
         mRecord.Sum_Deposit = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property Sum_Fee() As Decimal
      Get
         Return mRecord.Sum_Fee
      End Get
      Set (Value As Decimal)
         mRecord.Sum_Fee = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' Sum_Self is not derived from Sum_Fee or Sum_Deposit here; each sum is set separately.
   ''' </summary>
   Public Property Sum_Self() As Decimal
      Get
         Return mRecord.Sum_Self
      End Get
      Set (Value As Decimal)
         mRecord.Sum_Self = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property ChildCn() As Integer
      Get
         Return mRecord.ChildCn
      End Get
      Set (Value As Integer)
         mRecord.ChildCn = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property InFlag() As Integer
      Get
         Return mRecord.InFlag
      End Get
      Set (Value As Integer)
         mRecord.InFlag = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property RekFlag() As Integer
      Get
         Return mRecord.RekFlag
      End Get
      Set (Value As Integer)
         mRecord.RekFlag = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property ArchiveFlag() As Integer
      Get
         Return mRecord.ArchiveFlag
      End Get
      Set (Value As Integer)
         mRecord.ArchiveFlag = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property RecResultFlag() As Integer
      Get
         Return mRecord.RecResultFlag
      End Get
      Set (Value As Integer)
         mRecord.RecResultFlag = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property CtrFlag() As Integer
      Get
         Return mRecord.CtrFlag
      End Get
      Set (Value As Integer)
         mRecord.CtrFlag = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' CtrAmount and AlarmAmount are not compared with the fee sums inside this class.
   ''' </summary>
   Public Property CtrAmount() As Decimal
      Get
         Return mRecord.CtrAmount
      End Get
      Set (Value As Decimal)
         mRecord.CtrAmount = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property AlarmAmount() As Decimal
      Get
         Return mRecord.AlarmAmount
      End Get
      Set (Value As Decimal)
         mRecord.AlarmAmount = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' LockFlag and CloseFlag are stored only; setting them does not block later setters or Save in
   ''' this class.
   ''' </summary>
   Public Property LockFlag() As Integer
      Get
         Return mRecord.LockFlag
      End Get
      Set (Value As Integer)
         mRecord.LockFlag = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property CloseFlag() As Integer
      Get
         Return mRecord.CloseFlag
      End Get
      Set (Value As Integer)
         mRecord.CloseFlag = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property AdmitSrcID() As String
      Get
         Return mRecord.AdmitSrcID
      End Get
      Set (Value As String)
         mRecord.AdmitSrcID = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property InStatusID() As String
      Get
         Return mRecord.InStatusID
      End Get
      Set (Value As String)
         mRecord.InStatusID = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property AdmitStatusID() As String
      Get
         Return mRecord.AdmitStatusID
      End Get
      Set (Value As String)
         mRecord.AdmitStatusID = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' DayLeftFlag is independent of Date_DayLeft, EmpID_DayLeft and EmpName_DayLeft; setting one
   ''' does not fill the others.
   ''' </summary>
   Public Property DayLeftFlag() As Integer
      Get
         Return mRecord.DayLeftFlag
      End Get
      Set (Value As Integer)
         mRecord.DayLeftFlag = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property IllnessStatusID() As String
      Get
         Return mRecord.IllnessStatusID
      End Get
      Set (Value As String)
         mRecord.IllnessStatusID = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property TendGradeID() As String
      Get
         Return mRecord.TendGradeID
      End Get
      Set (Value As String)
         mRecord.TendGradeID = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property NutritionID() As String
      Get
         Return mRecord.NutritionID
      End Get
      Set (Value As String)
         mRecord.NutritionID = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property OpName() As String
      Get
         Return mRecord.OpName
      End Get
      Set (Value As String)
         mRecord.OpName = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' OpDate is a string like the other dates, but InitSave maps its Nothing to "", unlike
   ''' Date_Admit.
   ''' </summary>
   Public Property OpDate() As String
      Get
         Return mRecord.OpDate
      End Get
      Set (Value As String)
         mRecord.OpDate = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' Date_Input is one of the date columns InitSave passes without the Nothing-to-"" step.
   ''' </summary>
   Public Property Date_Input() As String
      Get
         Return mRecord.Date_Input
      End Get
      Set (Value As String)
         mRecord.Date_Input = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property EmpID_Input() As String
      Get
         Return mRecord.EmpID_Input
      End Get
      Set (Value As String)
         mRecord.EmpID_Input = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property EmpName_Input() As String
      Get
         Return mRecord.EmpName_Input
      End Get
      Set (Value As String)
         mRecord.EmpName_Input = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' Stored as a plain Integer, so 0 after Clear is indistinguishable from an explicit 0.
   ''' </summary>
   Public Property InNo_Hosp() As Integer
      Get
         Return mRecord.InNo_Hosp
      End Get
      Set (Value As Integer)
         mRecord.InNo_Hosp = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property Reason_Leave() As String
      Get
         Return mRecord.Reason_Leave
      End Get
      Set (Value As String)
         mRecord.Reason_Leave = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' For this date InitSave sends "" when the value is Nothing.
   ''' </summary>
   Public Property Date_DayLeft() As String
      Get
         Return mRecord.Date_DayLeft
      End Get
      Set (Value As String)
         mRecord.Date_DayLeft = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   Public Property EmpID_DayLeft() As String
      Get
         Return mRecord.EmpID_DayLeft
      End Get
      Set (Value As String)
         mRecord.EmpID_DayLeft = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

   ''' <summary>
   ''' Last property; like all the others, it leaves the snapshot untouched, so Restore can still
   ''' bring back the value held at the last Backup.
   ''' </summary>
   Public Property EmpName_DayLeft() As String
      Get
         Return mRecord.EmpName_DayLeft
      End Get
      Set (Value As String)
         mRecord.EmpName_DayLeft = Value
         Me.IsDirty = (Not mOldRecord.Equals(mRecord))
      End Set
   End Property

End Class
