' Maps one row of the Pao_Visit table onto a serializable object built on DBOperBase. Field values
' live in the typPaoVisit structure mRecord, and a second copy, mOldRecord, holds the snapshot
' taken by Backup; each tracked property setter compares the two to set IsDirty. QueryData loads a
' row by SerialNo, and InitSave turns the current and snapshot values into a TBFieldCollection.
' Save can first assign SortNum through GetNewMaxSerialNo, which asks the database for the
' smallest number not yet used by a visit or booking for the same day, RegistID and DateTypeID.
Imports DB.Base.Data.Svc
Imports DB.Base.Pub.Svc
Imports DB.Base.AppGlobal.Svc
Imports DB.HIS.AppGlobal.Svc
''' <summary>
''' Marked as a data contract so instances can be serialized; only members carrying DataMember are
''' written out.
''' </summary>
<Runtime.Serialization.DataContract([Namespace]:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnPaoVisit")> _
Public Class EnPaoVisit : Inherits DBOperBase

#Region "Record Definition"
    <System.Runtime.Serialization.DataContract([Namespace]:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typPaoVisit")> _
    Public Structure typPaoVisit
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public SerialNo As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public OrgID_Hosp As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public SortNum As Integer
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public OutPatiID As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public PatiID As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public PatiNote As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public RegistID As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public PatiPayTypeID As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public PriceTypeID As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Date_Input As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public VisitDate1 As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public VisitDate2 As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public RegistTypeID As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public OrgID_Diag As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public OrgName_Diag As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public EmpID_Diag As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public EmpName_Diag As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public EmpID_Canc As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public EmpName_Canc As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Date_Canc As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public EmpID_Input As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public EmpName_Input As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public OutStatusID As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public PrintTimes As Integer
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public OrgFullPathID_Diag As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public DateTypeID As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public DateTypeName As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public RsrcTypeCate As Integer
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public ValidDate1 As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public ValidDate2 As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public ClinicCardID As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public DiseaseID_Visit As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public DiseaseName_Visit As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public VisitUseMode As Integer
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public VisitType As Integer
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public EmBedID As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public VisitClinicType As Integer
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public IncumBencyFlag As Integer
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public BookID As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public PayTypeCateID As String

        '以下字段存储于数据库表，但不在程序中处理，
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Ctr2 As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Ctr3 As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Ctr4 As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Ctr5 As String
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Ctr6 As String
    End Structure
#End Region

#Region "Member Variable"
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Private mRecord As New typPaoVisit
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Private mOldRecord As New typPaoVisit

    ''' <summary>
    ''' Kept outside the record, so it is not saved, snapshotted, serialized or tracked by IsDirty.
    ''' GetNewMaxSerialNo and both condition builders take the calendar day from it, and CDate must
    ''' be able to parse it.
    ''' </summary>
    Private mRegVisitDate As String
    ''' <summary>
    ''' Also outside the record and not serialized; Save reads it to decide whether a new SortNum is
    ''' computed.
    ''' </summary>
    Private mReturnFlag As PaPubType.enumReturnFlag
#End Region

#Region "Constructor"
    Public Sub New()
        ' SerialNo is the single primary key column, and QueryData filters on it through PKAry(0).
        Me.TableName = "Pao_Visit"
        ReDim Me.PKAry(0)
        Me.PKAry(0) = "SerialNo"

        ReDim Me.SelFieldAry(0)
        Me.SelFieldAry(0) = "SerialNo"

    End Sub
#End Region

#Region "Method - Override"

    Public Overrides Sub Backup()
        ' Structure assignment copies all fields, so later property changes leave the snapshot
        ' untouched; IsDirty is measured against whatever was current at the last Backup.
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        ' Copies the snapshot back and clears IsDirty directly, since no setter runs here. Ctr2 to
        ' Ctr6 revert too, as they are part of the structure.
        mRecord = mOldRecord
        Me.IsDirty = False
    End Sub

    Public Overrides Function Validate() As Boolean
        ' Always passes, so the validation step in Save never stops a save for this class.
        Return True
    End Function

    Public Overrides Sub Clear()
        ' Resets both copies to the default structure, with strings Nothing and integers 0. Since
        ' both are cleared together, Equals sees them as equal until a setter changes mRecord.
        mRecord = CType(Nothing, typPaoVisit)
        mOldRecord = CType(Nothing, typPaoVisit)
        ResetStatus()
    End Sub

    ''' <summary>
    ''' Loads the row whose key equals this object's SerialNo, so SerialNo must be set before the
    ''' call.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        Dim SqlStr As String
        Dim oResultSet As New DataResultSet
        If Me.IsSvcEntry = True Then
            ' For a service entry the sync step runs first, before SerialNo is read into the SQL.
            SyncDataBeforeQuery()
        End If
        ' Single quotes in SerialNo are doubled so the value stays inside the SQL literal, e.g.
        ' O'1 becomes 'O''1'.
        SqlStr = "Select * From " & Me.TableName & " Where " & Me.PKAry(0) & "='" & Replace(Me.SerialNo, "'", "''") & "'"

        ' A failed query returns False without setting ErrDes here.
        If Me.DataObj.GetRs(SqlStr, oResultSet) = False Then
            Return False
        End If

        ' Exactly one row is required; zero or several rows return False and leave ErrDes
        ' unchanged. On a fill failure the result set's error text is copied to ErrDes.
        If oResultSet.RowCount = 1 Then
            If oResultSet.FillObject(Me) = True Then
                Return True
            Else
                Me.ErrDes = oResultSet.ErrDes
                Return False
            End If
        Else
            Return False
        End If

    End Function

#End Region

#Region "Save"
    Protected Overrides Sub InitSave()
        ' A new collection is built on each call, so fields from an earlier save never carry over.
        ' Each AddField passes the column name, the current value, a type-specific value ("" for
        ' text, Int32.MinValue for integers) and the snapshot value.
        Me.FieldsObj = New TBFieldCollection
        With Me.FieldsObj
            ' Text columns turn Nothing into "" before handing the value over; IIf evaluates both
            ' branches, which does no harm here since both are plain field reads. The snapshot
            ' value is passed unconverted, so it may still be Nothing.
            .AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo)
            .AddField("OrgID_Hosp", IIf(IsNothing(mRecord.OrgID_Hosp), "", mRecord.OrgID_Hosp), "", mOldRecord.OrgID_Hosp)
            ' Integer columns go through unchanged; a field never set holds 0, not Int32.MinValue.
            .AddField("SortNum", mRecord.SortNum, Int32.MinValue, mOldRecord.SortNum)
            .AddField("OutPatiID", IIf(IsNothing(mRecord.OutPatiID), "", mRecord.OutPatiID), "", mOldRecord.OutPatiID)
            .AddField("PatiID", IIf(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID)
            .AddField("PatiNote", IIf(IsNothing(mRecord.PatiNote), "", mRecord.PatiNote), "", mOldRecord.PatiNote)
            .AddField("RegistID", IIf(IsNothing(mRecord.RegistID), "", mRecord.RegistID), "", mOldRecord.RegistID)
            .AddField("PatiPayTypeID", IIf(IsNothing(mRecord.PatiPayTypeID), "", mRecord.PatiPayTypeID), "", mOldRecord.PatiPayTypeID)
            .AddField("PriceTypeID", IIf(IsNothing(mRecord.PriceTypeID), "", mRecord.PriceTypeID), "", mOldRecord.PriceTypeID)
            ' The date columns Date_Input, VisitDate1, VisitDate2, Date_Canc, ValidDate1 and
            ' ValidDate2 skip the Nothing-to-"" step and pass the current value as it is.
            .AddField("Date_Input", mRecord.Date_Input, "", mOldRecord.Date_Input)
            .AddField("VisitDate1", mRecord.VisitDate1, "", mOldRecord.VisitDate1)
            .AddField("VisitDate2", mRecord.VisitDate2, "", mOldRecord.VisitDate2)
            .AddField("RegistTypeID", IIf(IsNothing(mRecord.RegistTypeID), "", mRecord.RegistTypeID), "", mOldRecord.RegistTypeID)
            .AddField("OrgID_Diag", IIf(IsNothing(mRecord.OrgID_Diag), "", mRecord.OrgID_Diag), "", mOldRecord.OrgID_Diag)
            .AddField("OrgName_Diag", IIf(IsNothing(mRecord.OrgName_Diag), "", mRecord.OrgName_Diag), "", mOldRecord.OrgName_Diag)
            .AddField("EmpID_Diag", IIf(IsNothing(mRecord.EmpID_Diag), "", mRecord.EmpID_Diag), "", mOldRecord.EmpID_Diag)
            .AddField("EmpName_Diag", IIf(IsNothing(mRecord.EmpName_Diag), "", mRecord.EmpName_Diag), "", mOldRecord.EmpName_Diag)
            .AddField("EmpID_Canc", IIf(IsNothing(mRecord.EmpID_Canc), "", mRecord.EmpID_Canc), "", mOldRecord.EmpID_Canc)
            .AddField("EmpName_Canc", IIf(IsNothing(mRecord.EmpName_Canc), "", mRecord.EmpName_Canc), "", mOldRecord.EmpName_Canc)
            .AddField("Date_Canc", mRecord.Date_Canc, "", mOldRecord.Date_Canc)
            .AddField("EmpID_Input", IIf(IsNothing(mRecord.EmpID_Input), "", mRecord.EmpID_Input), "", mOldRecord.EmpID_Input)
            .AddField("EmpName_Input", IIf(IsNothing(mRecord.EmpName_Input), "", mRecord.EmpName_Input), "", mOldRecord.EmpName_Input)
            .AddField("OutStatusID", IIf(IsNothing(mRecord.OutStatusID), "", mRecord.OutStatusID), "", mOldRecord.OutStatusID)
            .AddField("PrintTimes", mRecord.PrintTimes, Int32.MinValue, mOldRecord.PrintTimes)
            .AddField("OrgFullPathID_Diag", IIf(IsNothing(mRecord.OrgFullPathID_Diag), "", mRecord.OrgFullPathID_Diag), "", mOldRecord.OrgFullPathID_Diag)
            .AddField("DateTypeID", IIf(IsNothing(mRecord.DateTypeID), "", mRecord.DateTypeID), "", mOldRecord.DateTypeID)
            .AddField("DateTypeName", IIf(IsNothing(mRecord.DateTypeName), "", mRecord.DateTypeName), "", mOldRecord.DateTypeName)
            .AddField("RsrcTypeCate", mRecord.RsrcTypeCate, Int32.MinValue, mOldRecord.RsrcTypeCate)
            .AddField("ValidDate1", mRecord.ValidDate1, "", mOldRecord.ValidDate1)
            .AddField("ValidDate2", mRecord.ValidDate2, "", mOldRecord.ValidDate2)
            .AddField("ClinicCardID", IIf(IsNothing(mRecord.ClinicCardID), "", mRecord.ClinicCardID), "", mOldRecord.ClinicCardID)
            .AddField("DiseaseID_Visit", IIf(IsNothing(mRecord.DiseaseID_Visit), "", mRecord.DiseaseID_Visit), "", mOldRecord.DiseaseID_Visit)
            .AddField("DiseaseName_Visit", IIf(IsNothing(mRecord.DiseaseName_Visit), "", mRecord.DiseaseName_Visit), "", mOldRecord.DiseaseName_Visit)
            .AddField("VisitUseMode", mRecord.VisitUseMode, Int32.MinValue, mOldRecord.VisitUseMode)
            .AddField("VisitType", mRecord.VisitType, Int32.MinValue, mOldRecord.VisitType)
            .AddField("VisitClinicType", mRecord.VisitClinicType, Int32.MinValue, mOldRecord.VisitClinicType)
            .AddField("IncumBencyFlag", mRecord.IncumBencyFlag, Int32.MinValue, mOldRecord.IncumBencyFlag)
            .AddField("EmBedID", IIf(IsNothing(mRecord.EmBedID), "", mRecord.EmBedID), "", mOldRecord.EmBedID)
            .AddField("BookID", IIf(IsNothing(mRecord.BookID), "", mRecord.BookID), "", mOldRecord.BookID)
            .AddField("PayTypeCateID", IIf(IsNothing(mRecord.PayTypeCateID), "", mRecord.PayTypeCateID), "", mOldRecord.PayTypeCateID)
            ' Ctr2 through Ctr6 get no AddField entry, so this collection never carries them; the
            ' key array and table name are the same as this object's.
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With
    End Sub
    ''' <summary>
    ''' Empty, so the sync step in Save does nothing for this class.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()

    End Sub
    Public Overrides Function Save() As Boolean
        ' Sync and validation run only for a service entry; any other call goes straight to the
        ' SortNum step.
        If Me.IsSvcEntry = True Then
            Me.SyncDataBeforeSave()
            If Me.Validate() = False Then
                Return False
            End If
        End If

        ' A new SortNum is computed only when ReturnFlag is ReturnRekCommon and BookID is not a
        ' nonzero number, so a booked visit keeps the SortNum it already has.
        If Me.ReturnFlag = PaPubType.enumReturnFlag.ReturnRekCommon Then
            '非预约的情况下，重新计算序号
            If Me.BlnIsBookVisit = False Then GetNewMaxSerialNo()
        End If

        ' Runs after SortNum is assigned, so the base save sees the new number.
        Return MyBase.Save()
    End Function
#End Region

#Region "Account Property"

    Public Property SerialNo As String
        Get
            Return mRecord.SerialNo
        End Get
        Set(value As String)
            mRecord.SerialNo = value
            ' Equals on the structure compares every field, so setting SerialNo from A to B and
            ' back to A clears IsDirty again, provided no other field differs from the snapshot.
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property OrgID_Hosp As String
        Get
            Return mRecord.OrgID_Hosp
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Hosp = Value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property


    Public Property SortNum As Integer
        Get
            Return mRecord.SortNum
        End Get
        Set(value As Integer)
            mRecord.SortNum = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property OutPatiID As String
        Get
            Return mRecord.OutPatiID
        End Get
        Set(value As String)
            mRecord.OutPatiID = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property PatiID As String
        Get
            Return mRecord.PatiID
        End Get
        Set(value As String)
            mRecord.PatiID = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property PatiNote As String
        Get
            Return mRecord.PatiNote
        End Get
        Set(value As String)
            mRecord.PatiNote = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property RegistID As String
        Get
            Return mRecord.RegistID
        End Get
        Set(value As String)
            mRecord.RegistID = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property PatiPayTypeID As String
        Get
            Return mRecord.PatiPayTypeID
        End Get
        Set(value As String)
            mRecord.PatiPayTypeID = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property PriceTypeID As String
        Get
            Return mRecord.PriceTypeID
        End Get
        Set(value As String)
            mRecord.PriceTypeID = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Date_Input As String
        Get
            Return mRecord.Date_Input
        End Get
        Set(value As String)
            mRecord.Date_Input = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property VisitDate1 As String
        Get
            Return mRecord.VisitDate1
        End Get
        Set(value As String)
            mRecord.VisitDate1 = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property VisitDate2 As String
        Get
            Return mRecord.VisitDate2
        End Get
        Set(value As String)
            mRecord.VisitDate2 = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property RegistTypeID As String
        Get
            Return mRecord.RegistTypeID
        End Get
        Set(value As String)
            mRecord.RegistTypeID = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property OrgID_Diag As String
        Get
            Return mRecord.OrgID_Diag
        End Get
        Set(value As String)
            mRecord.OrgID_Diag = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property OrgName_Diag As String
        Get
            Return mRecord.OrgName_Diag
        End Get
        Set(value As String)
            mRecord.OrgName_Diag = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property EmpID_Diag As String
        Get
            Return mRecord.EmpID_Diag
        End Get
        Set(value As String)
            mRecord.EmpID_Diag = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property EmpName_Diag As String
        Get
            Return mRecord.EmpName_Diag
        End Get
        Set(value As String)
            mRecord.EmpName_Diag = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property EmpID_Canc As String
        Get
            Return mRecord.EmpID_Canc
        End Get
        Set(value As String)
            mRecord.EmpID_Canc = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property EmpName_Canc As String
        Get
            Return mRecord.EmpName_Canc
        End Get
        Set(value As String)
            mRecord.EmpName_Canc = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Date_Canc As String
        Get
            Return mRecord.Date_Canc
        End Get
        Set(value As String)
            mRecord.Date_Canc = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property EmpID_Input As String
        Get
            Return mRecord.EmpID_Input
        End Get
        Set(value As String)
            mRecord.EmpID_Input = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property EmpName_Input As String
        Get
            Return mRecord.EmpName_Input
        End Get
        Set(value As String)
            mRecord.EmpName_Input = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property OutStatusID As String
        Get
            Return mRecord.OutStatusID
        End Get
        Set(value As String)
            mRecord.OutStatusID = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property PrintTimes As Integer
        Get
            Return mRecord.PrintTimes
        End Get
        Set(value As Integer)
            mRecord.PrintTimes = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property OrgFullPathID_Diag As String
        Get
            Return mRecord.OrgFullPathID_Diag
        End Get
        Set(value As String)
            mRecord.OrgFullPathID_Diag = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property DateTypeID As String
        Get
            Return mRecord.DateTypeID
        End Get
        Set(value As String)
            mRecord.DateTypeID = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property DateTypeName As String
        Get
            Return mRecord.DateTypeName
        End Get
        Set(value As String)
            mRecord.DateTypeName = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property RsrcTypeCate As Integer
        Get
            Return mRecord.RsrcTypeCate
        End Get
        Set(value As Integer)
            mRecord.RsrcTypeCate = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ValidDate1 As String
        Get
            Return mRecord.ValidDate1
        End Get
        Set(value As String)
            mRecord.ValidDate1 = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ValidDate2 As String
        Get
            Return mRecord.ValidDate2
        End Get
        Set(value As String)
            mRecord.ValidDate2 = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property ClinicCardID As String
        Get
            Return mRecord.ClinicCardID
        End Get
        Set(value As String)
            mRecord.ClinicCardID = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property DiseaseID_Visit As String
        Get
            Return mRecord.DiseaseID_Visit
        End Get
        Set(value As String)
            mRecord.DiseaseID_Visit = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property DiseaseName_Visit As String
        Get
            Return mRecord.DiseaseName_Visit
        End Get
        Set(value As String)
            mRecord.DiseaseName_Visit = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property VisitUseMode As Integer
        Get
            Return mRecord.VisitUseMode
        End Get
        Set(value As Integer)
            mRecord.VisitUseMode = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property VisitType As Integer
        Get
            Return mRecord.VisitType
        End Get
        Set(value As Integer)
            mRecord.VisitType = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property VisitClinicType As Integer
        Get
            Return mRecord.VisitClinicType
        End Get
        Set(value As Integer)
            mRecord.VisitClinicType = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property EmBedID As String
        Get
            Return mRecord.EmBedID
        End Get
        Set(value As String)
            mRecord.EmBedID = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property Ctr2 As String
        Get
            Return mRecord.Ctr2
        End Get
        Set(value As String)
            ' Unlike the tracked properties, Ctr2 to Ctr6 do not update IsDirty, so changing only
            ' these leaves the object clean.
            mRecord.Ctr2 = value
        End Set
    End Property
    Public Property Ctr3 As String
        Get
            Return mRecord.Ctr3
        End Get
        Set(value As String)
            mRecord.Ctr3 = value
        End Set
    End Property
    Public Property Ctr4 As String
        Get
            Return mRecord.Ctr4
        End Get
        Set(value As String)
            mRecord.Ctr4 = value
        End Set
    End Property
    Public Property Ctr5 As String
        Get
            Return mRecord.Ctr5
        End Get
        Set(value As String)
            mRecord.Ctr5 = value
        End Set
    End Property
    Public Property Ctr6 As String
        Get
            Return mRecord.Ctr6
        End Get
        Set(value As String)
            mRecord.Ctr6 = value
        End Set
    End Property

    ''' <summary>
    ''' A plain property with no dirty tracking, since the value lives outside the record.
    ''' </summary>
    Public Property RegVisitDate As String
        Get
            Return mRegVisitDate
        End Get
        Set(value As String)
            mRegVisitDate = value
        End Set
    End Property
    Public Property ReturnFlag As PaPubType.enumReturnFlag
        Get
            Return mReturnFlag
        End Get
        Set(value As PaPubType.enumReturnFlag)
            mReturnFlag = value
        End Set
    End Property

    Public Property IncumBencyFlag As Integer
        Get
            Return mRecord.IncumBencyFlag
        End Get
        Set(value As Integer)
            mRecord.IncumBencyFlag = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    ''' <summary>
    ''' BookID also feeds BlnIsBookVisit, which decides in Save whether a new SortNum is computed.
    ''' </summary>
    Public Property BookID As String
        Get
            Return mRecord.BookID
        End Get
        Set(value As String)
            mRecord.BookID = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    Public Property PayTypeCateID As String
        Get
            Return mRecord.PayTypeCateID
        End Get
        Set(value As String)
            mRecord.PayTypeCateID = value
            Me.IsDirty = (Not mOldRecord.Equals(mRecord))
        End Set
    End Property

    ''' <summary>
    ''' Returns True only when BookID holds a nonzero number. Nothing, "" and "0" count as not
    ''' booked. The comparison is numeric, so "00" also counts as not booked.
    ''' </summary>
    Public ReadOnly Property BlnIsBookVisit As Boolean
        Get
            If String.IsNullOrEmpty(BookID) Then Return False
            ' Comparing with 0 converts the string to a number first; text that is not numeric
            ' cannot be converted and raises an exception instead of giving a result.
            If BookID = 0 Then
                Return False
            Else
                Return True
            End If

        End Get
    End Property

    Private ReadOnly Property HasSendDiagSystem As Boolean
        Get
            ' A missing key counts as False. CBool accepts True/False text and numeric text such
            ' as 1 or 0; any other text raises an exception.
            If gApp.SysConfigs.ContainsKey("HasSendDiagSystem") = False Then Return False
            Return CBool(gApp.SysConfigs.Item("HasSendDiagSystem").CfgValue)
        End Get
    End Property

    Private ReadOnly Property RsrcNeedCheck As Boolean
        Get
            ' Same pattern as HasSendDiagSystem, reading the NeedCheckOutRsrc key.
            If gApp.SysConfigs.ContainsKey("NeedCheckOutRsrc") = False Then Return False
            Return CBool(gApp.SysConfigs.Item("NeedCheckOutRsrc").CfgValue)
        End Get
    End Property


#End Region

#Region "Method"

    ''' <summary>
    ''' Sets SortNum to the smallest number in DT_REL_NUM that no Pao_Visit and no Pao_Book row
    ''' holds for the same calendar day, RegistID and DateTypeID. When HasSendDiagSystem is on, no
    ''' query runs and SortNum becomes 0.
    ''' </summary>
    Private Sub GetNewMaxSerialNo()
        Dim NewMaxSerialNo As Integer
        Dim SQLSTR As String = ""
        Dim BlnIsDiagSystemAuto As Boolean = Me.HasSendDiagSystem

        If BlnIsDiagSystemAuto = True Then
            NewMaxSerialNo = 0
        Else
            ' Both sides are yyyy-MM-dd strings, so plain string order matches calendar order;
            ' only a visit date after the server's date takes the Ctr5 branches, while today or an
            ' earlier date uses the unrestricted query. CDate raises an exception if RegVisitDate
            ' cannot be parsed.
            If Format(CDate(Me.RegVisitDate), "yyyy-MM-dd") > Me.DataObj.GetServerTime("yyyy-MM-dd") Then
                ' Ctr5 picks the parity for future dates: empty or 0 allows any number, 1 keeps
                ' odd numbers and 2 keeps even numbers.
                If Me.Ctr5 = "" Or Me.Ctr5 = "0" Then
                    '未来时间挂号并且未标注单双号
                    SQLSTR = "SELECT Min(NumberID) MinSerialNo FROM DT_REL_NUM " & _
                    "LEFT JOIN Pao_Visit ON DT_REL_NUM.NumberID=Pao_Visit.SortNum " & Me.SerialNoSQL_ConditionForMake & _
                    " LEFT JOIN Pao_Book ON DT_REL_NUM.NumberID=Pao_Book.SortNum" & Me.BookIDSQL_ConditionForMake & _
                    " WHERE Pao_Visit.Serialno IS NULL and Pao_Book.BookID IS NULL "
                End If

                ' With 1 to 6 in DT_REL_NUM, 1, 2 and 4 taken by visits and 3 by a booking, the
                ' free numbers are 5 and 6: this odd branch yields 5, the even branch 6 and the
                ' unrestricted query 5.
                If Me.Ctr5 = "1" Then
                    '未来时间挂号但不包含双号者
                    SQLSTR = "SELECT Min(NumberID) MinSerialNo FROM DT_REL_NUM " & _
                    "LEFT JOIN Pao_Visit ON DT_REL_NUM.NumberID=Pao_Visit.SortNum " & Me.SerialNoSQL_ConditionForMake & _
                    " LEFT JOIN Pao_Book ON DT_REL_NUM.NumberID=Pao_Book.SortNum" & Me.BookIDSQL_ConditionForMake & _
                    " WHERE Pao_Visit.Serialno IS NULL and Pao_Book.BookID IS NULL AND MOD(DT_REL_NUM.NumberID,2)<>0"
                End If

                ' MOD(NumberID,2)=0 keeps only even numbers.
                If Me.Ctr5 = "2" Then
                    '未来时间挂号但不包含单号者
                    SQLSTR = "SELECT Min(NumberID) MinSerialNo FROM DT_REL_NUM " & _
                    "LEFT JOIN Pao_Visit ON DT_REL_NUM.NumberID=Pao_Visit.SortNum " & Me.SerialNoSQL_ConditionForMake & _
                    " LEFT JOIN Pao_Book ON DT_REL_NUM.NumberID=Pao_Book.SortNum" & Me.BookIDSQL_ConditionForMake & _
                    " WHERE Pao_Visit.Serialno IS NULL and Pao_Book.BookID IS NULL AND MOD(DT_REL_NUM.NumberID,2)=0"
                End If
            Else
                ' The day, RegistID and DateTypeID filters are appended to each ON clause, not the
                ' WHERE clause, so a number with no matching visit or booking still appears with
                ' NULL columns and passes the IS NULL tests; in WHERE, those filters would discard
                ' exactly the free numbers.
                SQLSTR = "SELECT Min(NumberID) MinSerialNo FROM DT_REL_NUM " & _
                "LEFT JOIN Pao_Visit ON DT_REL_NUM.NumberID=Pao_Visit.SortNum " & Me.SerialNoSQL_ConditionForMake & _
                " LEFT JOIN Pao_Book ON DT_REL_NUM.NumberID=Pao_Book.SortNum" & Me.BookIDSQL_ConditionForMake & _
                " WHERE Pao_Visit.Serialno IS NULL and Pao_Book.BookID IS NULL "
            End If

            ' Val reads the number at the start of the scalar's text and gives 0 when there is
            ' none; CInt then turns it into an Integer.
            NewMaxSerialNo = CInt(Val(Me.DataObj.GetScalar(SQLSTR)))
        End If

        ' The setter updates IsDirty, and the value becomes the SortNum column that InitSave hands
        ' to the save.
        Me.SortNum = NewMaxSerialNo
    End Sub

    ''' <summary>
    ''' Builds the extra ON-clause text for the Pao_Visit join: ValidDate1 within the calendar day
    ''' of RegVisitDate, plus equal RegistID and DateTypeID. It starts with a space and AND so it
    ''' can follow the join condition directly.
    ''' </summary>
    Private Function SerialNoSQL_ConditionForMake() As String
        Dim SQLSTR As String
        ' Both bounds come from one parsed date, so any time of day in RegVisitDate gives the
        ' range from 00:00:00 to 23:59:59 of that day.
        SQLSTR = " AND Pao_Visit.ValidDate1>='" & Format(CDate(Me.RegVisitDate), "yyyy-MM-dd 00:00:00") & "' AND Pao_Visit.ValidDate1<='" & Format(CDate(Me.RegVisitDate), "yyyy-MM-dd 23:59:59") & "' "
        ' Quotes are doubled as in QueryData so the values stay inside their literals.
        SQLSTR = SQLSTR & "AND Pao_Visit.RegistID='" & Replace(Me.RegistID, "'", "''") & "' "
        SQLSTR = SQLSTR & "AND Pao_Visit.DateTypeID='" & Replace(Me.DateTypeID, "'", "''") & "' "
        Return SQLSTR
    End Function

    ''' <summary>
    ''' Same shape as the visit condition but filters Pao_Book on Date_Book, so a booking and a
    ''' visit for the same day, RegistID and DateTypeID each block a number.
    ''' </summary>
    Private Function BookIDSQL_ConditionForMake() As String
        Dim SQLSTR As String
        SQLSTR = " AND Pao_Book.Date_Book>='" & Format(CDate(Me.RegVisitDate), "yyyy-MM-dd 00:00:00") & "' AND Pao_Book.Date_Book<='" & Format(CDate(Me.RegVisitDate), "yyyy-MM-dd 23:59:59") & "' "
        SQLSTR = SQLSTR & "AND Pao_Book.RegistID='" & Replace(Me.RegistID, "'", "''") & "' "
        SQLSTR = SQLSTR & "AND Pao_Book.DateTypeID='" & Replace(Me.DateTypeID, "'", "''") & "' "
        Return SQLSTR
    End Function

#End Region

End Class
