' Holds one patient's hospital-visit record on top of EqPatiInfoBase and loads it from the
' database. Data moves between processes through the private fields marked DataMember, and the
' public properties read and write those fields in process. Each QueryData method builds a SELECT
' driven by PAI_VISIT and calls Clear. It then fetches rows through DataObj.GetRs, requires
' exactly one row, and copies that row into the object with DataResultSet.FillObject. Three of the
' queries need the local configuration key OrgID_Hosp before they build SQL. InDays and
' Sum_PatiPayType are computed from loaded fields on each read and are not stored.
Imports System.Runtime.Serialization
Imports DB.Base.AppGlobal.Svc
Imports DB.Base.Data.Svc

''' <summary>
''' 其他门诊住院全局信息
''' </summary>
<DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EqPaiPaInfo")>
Public Class EqPaiPaInfo
    Inherits EqPatiInfoBase

    ''' <summary>
    ''' Only fields carrying DataMember are serialized under the DataContract, and each one goes out
    ''' under its own field name, such as mSerialNo, because no Name is given. Renaming one of these
    ''' private fields therefore changes the serialized contract.
    ''' </summary>
    <DataMember()> Private mSerialNo As String
    ''' <summary>
    ''' 就请,住院号
    ''' </summary>
    Public Property SerialNo() As String
        Get
            Return mSerialNo
        End Get
        Set(ByVal Value As String)
            mSerialNo = Value
        End Set
    End Property

    <DataMember()> Private mPriceTypeID As String
    ''' <summary>
    ''' 计价类型ID
    ''' </summary>
    Public Property PriceTypeID() As String
        Get
            Return mPriceTypeID
        End Get
        Set(ByVal Value As String)
            mPriceTypeID = Value
        End Set
    End Property

    <DataMember()> Private mClincCardID As String
    ''' <summary>
    ''' 就请,诊卡号);就诊,住院时持卡号
    ''' （注意:PATI_CARD表的"CardCode为卡号,CliniCcardID为实卡号"）
    ''' </summary>
    Public Property ClincCardID() As String
        Get
            Return mClincCardID
        End Get
        Set(ByVal Value As String)
            mClincCardID = Value
        End Set
    End Property

    ''' <summary>
    ''' The property is a String, but Clear assigns the number 0, which VB converts to "0", so a
    ''' cleared object reads "0" rather than an empty string. QueryDataByInPatiID only loads visit
    ''' rows whose CurrentFlag column is nonzero.
    ''' </summary>
    <DataMember()> Private mCurrentFlag As String
    ''' <summary>
    ''' 就请,住院有效标志;一个病人可有多次请诊,住诊;
    ''' 但同时只有一次是一般有效的
    ''' </summary>
    Public Property CurrentFlag() As String
        Get
            Return mCurrentFlag
        End Get
        Set(ByVal Value As String)
            mCurrentFlag = Value
        End Set
    End Property

    ''' <summary>
    ''' The Integer field sits behind a String property, so VB converts in both directions. A stored
    ''' 3 reads back as "3". Setting "5" stores 5, but setting empty or non-numeric text raises
    ''' InvalidCastException at the assignment.
    ''' </summary>
    <DataMember()> Private mInNo As Integer
    ''' <summary>
    ''' 就请,住院的序次号,同一病人的不同住院次序号不同
    ''' </summary>
    Public Property InNo() As String
        Get
            Return mInNo
        End Get
        Set(ByVal Value As String)
            mInNo = Value
        End Set
    End Property

    <DataMember()> Private mOrgID_Diag As String
    ''' <summary>
    ''' 主治科室
    ''' </summary>
    Public Property OrgID_Diag() As String
        Get
            Return mOrgID_Diag
        End Get
        Set(ByVal Value As String)
            mOrgID_Diag = Value
        End Set
    End Property

    <DataMember()> Private mOrgName_Diag As String
    ''' <summary>
    ''' 主治科室名称
    ''' </summary>
    Public Property OrgName_Diag() As String
        Get
            Return mOrgName_Diag
        End Get
        Set(ByVal Value As String)
            mOrgName_Diag = Value
        End Set
    End Property
    <DataMember()> Private mOrgFullPathID_Diag As String
    ''' <summary>
    ''' 主治科室全路径
    ''' </summary>
    Public Property OrgFullPathID_Diag() As String
        Get
            Return mOrgFullPathID_Diag
        End Get
        Set(ByVal Value As String)
            mOrgFullPathID_Diag = Value
        End Set
    End Property
    <DataMember()> Private mOrgID_Loc As String
    ''' <summary>
    ''' (就诊,住诊)所在科室
    ''' </summary>
    Public Property OrgID_Loc() As String
        Get
            Return mOrgID_Loc
        End Get
        Set(ByVal Value As String)
            mOrgID_Loc = Value
        End Set
    End Property
    <DataMember()> Private mOrgName_Loc As String
    ''' <summary>
    ''' (就诊,住诊)所在科室名称
    ''' </summary>
    Public Property OrgName_Loc() As String
        Get
            Return mOrgName_Loc
        End Get
        Set(ByVal Value As String)
            mOrgName_Loc = Value
        End Set
    End Property
    <DataMember()> Private mOrgFullPathID_Loc As String
    ''' <summary>
    ''' (就诊,住诊)所在科室全路径
    ''' </summary>
    Public Property OrgFullPathID_Loc() As String
        Get
            Return mOrgFullPathID_Loc
        End Get
        Set(ByVal Value As String)
            mOrgFullPathID_Loc = Value
        End Set
    End Property
    <DataMember()> Private mBedID As String
    ''' <summary>
    ''' 床位ID(当前床位)
    ''' </summary>
    Public Property BedID() As String
        Get
            Return mBedID
        End Get
        Set(ByVal Value As String)
            mBedID = Value
        End Set
    End Property
    <DataMember()> Private mBedName As String
    ''' <summary>
    ''' 床位名称(当前床位名称)
    ''' </summary>
    Public Property BedName() As String
        Get
            Return mBedName
        End Get
        Set(ByVal Value As String)
            mBedName = Value
        End Set
    End Property

    <DataMember()> Private mEmpID_Doctor As String
    ''' <summary>
    ''' 主管医生ID
    ''' </summary>
    Public Property EmpID_Doctor() As String
        Get
            Return mEmpID_Doctor
        End Get
        Set(ByVal Value As String)
            mEmpID_Doctor = Value
        End Set
    End Property
    <DataMember()> Private mEmpName_Doctor As String
    ''' <summary>
    ''' 主管医生姓名
    ''' </summary>
    Public Property EmpName_Doctor() As String
        Get
            Return mEmpName_Doctor
        End Get
        Set(ByVal Value As String)
            mEmpName_Doctor = Value
        End Set
    End Property
    <DataMember()> Private mEmpID_Nurse As String
    ''' <summary>
    ''' 主管护士ID
    ''' </summary>
    Public Property EmpID_Nurse() As String
        Get
            Return mEmpID_Nurse
        End Get
        Set(ByVal Value As String)
            mEmpID_Nurse = Value
        End Set
    End Property
    <DataMember()> Private mEmpName_Nurse As String
    ''' <summary>
    ''' 主管护士姓名
    ''' </summary>
    Public Property EmpName_Nurse() As String
        Get
            Return mEmpName_Nurse
        End Get
        Set(ByVal Value As String)
            mEmpName_Nurse = Value
        End Set
    End Property
    <DataMember()> Private mEmpID_Recomm As String
    ''' <summary>
    ''' 住院证医生ID
    ''' </summary>
    Public Property EmpID_Recomm() As String
        Get
            Return mEmpID_Recomm
        End Get
        Set(ByVal Value As String)
            mEmpID_Recomm = Value
        End Set
    End Property
    <DataMember()> Private mEmpName_Recomm As String
    ''' <summary>
    ''' 住院证医生姓名
    ''' </summary>
    Public Property EmpName_Recomm() As String
        Get
            Return mEmpName_Recomm
        End Get
        Set(ByVal Value As String)
            mEmpName_Recomm = Value
        End Set
    End Property

    ''' <summary>
    ''' Admission date and time are kept as text. InDays passes this text unchanged to
    ''' PaPubType.RDDateDiff as the start of the stay.
    ''' </summary>
    <DataMember()> Private mDate_Admit As String
    ''' <summary>
    ''' 请诊,预约(,住诊有些是请诊的日期,如果是就直接)入院日期时间;
    ''' 例("2008-10-01 12:02:02")
    ''' </summary>
    Public Property Date_Admit() As String
        Get
            Return mDate_Admit
        End Get
        Set(ByVal Value As String)
            mDate_Admit = Value
        End Set
    End Property

    <DataMember()> Private mDate_Announce As String
    ''' <summary>
    ''' 计划出院日期
    ''' </summary>
    Public Property Date_Announce() As String
        Get
            Return mDate_Announce
        End Get
        Set(ByVal Value As String)
            mDate_Announce = Value
        End Set
    End Property

    ''' <summary>
    ''' InDays checks this value to decide the end of the stay. VB's string = treats Nothing as
    ''' equal to "", so a discharge date that was never set also counts as still in hospital.
    ''' </summary>
    <DataMember()> Private mDate_Discharge As String
    ''' <summary>
    ''' 出院日期;没出院时,是空
    ''' </summary>
    Public Property Date_Discharge() As String
        Get
            Return mDate_Discharge
        End Get
        Set(ByVal Value As String)
            mDate_Discharge = Value
        End Set
    End Property


    ''' <summary>
    ''' RekCn follows the same conversion as InNo: an Integer field behind a String property, so
    ''' non-numeric text fails on assignment.
    ''' </summary>
    <DataMember()> Private mRekCn As Integer
    ''' <summary>
    ''' 住院结帐次数
    ''' </summary>
    Public Property RekCn() As String
        Get
            Return mRekCn
        End Get
        Set(ByVal Value As String)
            mRekCn = Value
        End Set
    End Property

    ''' <summary>
    ''' The three money totals are Decimal, so sums and the difference in Sum_PatiPayType carry no
    ''' binary rounding. Clear resets each of them to 0.
    ''' </summary>
    <DataMember()> Private mSum_Deposit As Decimal
    ''' <summary>
    ''' 病人总保证金(按RekCn次累记)
    ''' </summary>
    Public Property Sum_Deposit() As Decimal
        Get
            Return mSum_Deposit
        End Get
        Set(ByVal Value As Decimal)
            mSum_Deposit = Value
        End Set
    End Property

    <DataMember()> Private mSum_Fee As Decimal
    ''' <summary>
    ''' 总医疗费用累计
    ''' </summary>
    Public Property Sum_Fee() As Decimal
        Get
            Return mSum_Fee
        End Get
        Set(ByVal Value As Decimal)
            mSum_Fee = Value
        End Set
    End Property

    <DataMember()> Private mSum_Self As Decimal
    ''' <summary>
    ''' 病人总自费用累计
    ''' </summary>
    Public Property Sum_Self() As Decimal
        Get
            Return mSum_Self
        End Get
        Set(ByVal Value As Decimal)
            mSum_Self = Value
        End Set
    End Property

    ''' <summary>
    ''' ChildCn is text, but Clear assigns the number 0, so a cleared object reads "0".
    ''' </summary>
    <DataMember()> Private mChildCn As String
    Public Property ChildCn() As String
        Get
            Return mChildCn
        End Get
        Set(ByVal Value As String)
            mChildCn = Value
        End Set
    End Property
    ''' <summary>
    ''' The getter and setter go straight to the base class, so reads and writes of InFlag use the
    ''' base storage and never touch the mInFlag field declared just above. QueryDataByBedID filters
    ''' on the InFlag column being nonzero.
    ''' </summary>
    <DataMember()> Private mInFlag As Integer
    ''' <summary>
    ''' 住院标志
    ''' (0-未住院, 1-住院，2-尚未结帐已出院)
    ''' 一旦住院这个标志不能修改，住院必须是这个标志置1才是，
    ''' </summary>
    Public Overrides Property InFlag() As Integer
        Get
            Return MyBase.InFlag
        End Get
        Set(ByVal Value As Integer)
            MyBase.InFlag = Value
        End Set
    End Property
    ''' <summary>
    ''' RekFlag, ArchiveFlag, RecResultFlag, CtrFlag, CloseFlag and DayLeftFlag are all strings that
    ''' Clear sets to the number 0. After Clear, each of them therefore reads "0", not "".
    ''' </summary>
    <DataMember()> Private mRekFlag As String
    ''' <summary>
    ''' 出院结帐标志-*病人出院结帐标志：0－未结帐，1－已结帐
    ''' </summary>
    Public Property RekFlag() As String
        Get
            Return mRekFlag
        End Get
        Set(ByVal Value As String)
            mRekFlag = Value
        End Set
    End Property
    <DataMember()> Private mArchiveFlag As String
    ''' <summary>
    ''' 建档标志
    ''' </summary>
    Public Property ArchiveFlag() As String
        Get
            Return mArchiveFlag
        End Get
        Set(ByVal Value As String)
            mArchiveFlag = Value
        End Set
    End Property
    <DataMember()> Private mRecResultFlag As String
    ''' <summary>
    ''' 出院诊断判愈标志
    ''' </summary>
    Public Property RecResultFlag() As String
        Get
            Return mRecResultFlag
        End Get
        Set(ByVal Value As String)
            mRecResultFlag = Value
        End Set
    End Property
    <DataMember()> Private mCtrFlag As String
    ''' <summary>
    ''' 合同标志
    ''' </summary>
    Public Property CtrFlag() As String
        Get
            Return mCtrFlag
        End Get
        Set(ByVal Value As String)
            mCtrFlag = Value
        End Set
    End Property
    <DataMember()> Private mCtrAmount As Decimal
    ''' <summary>
    ''' 合同金额
    ''' </summary>
    Public Property CtrAmount() As Decimal
        Get
            Return mCtrAmount
        End Get
        Set(ByVal Value As Decimal)
            mCtrAmount = Value
        End Set
    End Property

    <DataMember()> Private mAlarmAmount As Decimal
    ''' <summary>
    ''' 警戒金额
    ''' </summary>
    Public Property AlarmAmount() As Decimal
        Get
            Return mAlarmAmount
        End Get
        Set(ByVal Value As Decimal)
            mAlarmAmount = Value
        End Set
    End Property
    ''' <summary>
    ''' Unlike the other flags, LockFlag is a true Integer, so Clear leaves it at the numeric 0.
    ''' </summary>
    <DataMember()> Private mLockFlag As Integer
    ''' <summary>
    ''' 封存标志
    ''' </summary>
    Public Property LockFlag() As Integer
        Get
            Return mLockFlag
        End Get
        Set(ByVal Value As Integer)
            mLockFlag = Value
        End Set
    End Property
    <DataMember()> Private mCloseFlag As String
    ''' <summary>
    ''' 关闭标志
    ''' </summary>
    Public Property CloseFlag() As String
        Get
            Return mCloseFlag
        End Get
        Set(ByVal Value As String)
            mCloseFlag = Value
        End Set
    End Property
    <DataMember()> Private mAdmitSrcID As String
    ''' <summary>
    ''' 入院来源ID
    ''' </summary>
    Public Property AdmitSrcID() As String
        Get
            Return mAdmitSrcID
        End Get
        Set(ByVal Value As String)
            mAdmitSrcID = Value
        End Set
    End Property
    ''' <summary>
    ''' 入院转归状态
    ''' </summary>
    <DataMember()> Private mInStatusID As String
    Public Property InStatusID() As String
        Get
            Return mInStatusID
        End Get
        Set(ByVal Value As String)
            mInStatusID = Value
        End Set
    End Property
    ''' <summary>
    ''' 研究所用
    ''' </summary>
    <DataMember()> Private mAdmitStatusID As String
    Public Property AdmitStatusID() As String
        Get
            Return mAdmitStatusID
        End Get
        Set(ByVal Value As String)
            mAdmitStatusID = Value
        End Set
    End Property

    <DataMember()>
    Private mOpName As String
    ''' <summary>
    ''' 手术名称(描述),如"阑尾切除"
    ''' </summary>
    Public Property OpName() As String
        Get
            Return mOpName
        End Get
        Set(ByVal Value As String)
            mOpName = Value
        End Set
    End Property

    <DataMember()>
    Private mOpDate As String
    ''' <summary>
    ''' 手术日期
    ''' </summary>
    Public Property OpDate() As String
        Get
            Return mOpDate
        End Get
        Set(ByVal Value As String)
            mOpDate = Value
        End Set
    End Property


    <DataMember()>
    Private mDayLeftFlag As String
    ''' <summary>
    ''' 住院中留宿 flag
    ''' </summary>
    Public Property DayLeftFlag() As String
        Get
            Return mDayLeftFlag
        End Get
        Set(ByVal Value As String)
            mDayLeftFlag = Value
        End Set
    End Property
    ''' <summary>
    ''' 住院日数
    ''' </summary>
    Public ReadOnly Property InDays() As Int64
        Get
            ' The stay runs from Date_Admit to Date_Discharge, or to the current server time while
            ' no discharge date is set. The result is one more than RDDateDiff's result, so a
            ' difference of 0 (admitted and discharged the same day) gives 1, and a difference of
            ' 2 gives 3.
            If Date_Discharge = "" Then
                ' Server time is fetched on every read of InDays, so two reads for a patient still
                ' admitted can return different values. The property has no DataMember field
                ' behind it and is not serialized.
                Return PaPubType.RDDateDiff(Date_Admit, DataObj.GetServerTime("")) + 1
            Else
                Return PaPubType.RDDateDiff(Date_Admit, Date_Discharge) + 1
            End If
        End Get
    End Property

    ''' <summary>
    ''' TendGradeID Text 40
    ''' </summary>
    <DataMember()>
    Private mTendGradeID As String
    Public Property TendGradeID() As String
        Get
            Return mTendGradeID
        End Get
        Set(ByVal Value As String)
            mTendGradeID = Value
        End Set
    End Property
    ''' <summary>
    ''' 病况ID Text 40
    ''' </summary>
    <DataMember()>
    Private mIllnessStatusID As String
    Public Property IllnessStatusID() As String
        Get
            Return mIllnessStatusID
        End Get
        Set(ByVal Value As String)
            mIllnessStatusID = Value
        End Set
    End Property

    ''' <summary>
    ''' 营养ID Text 40
    ''' </summary>
    <DataMember()>
    Private mNutritionID As String
    Public Property NutritionID() As String
        Get
            Return mNutritionID
        End Get
        Set(ByVal Value As String)
            mNutritionID = Value
        End Set
    End Property

    ''' <summary>
    ''' 病人待付
    ''' </summary>
    Public ReadOnly Property Sum_PatiPayType() As Decimal
        Get
            ' The amount is total fees minus the self-paid total, recomputed on each read. For
            ' example, Sum_Fee 1200.50 and Sum_Self 200.50 give 1000.00, and the result goes
            ' negative if Sum_Self exceeds Sum_Fee. It is not serialized.
            Return Sum_Fee - Sum_Self
        End Get
    End Property

    <DataMember()>
    Private mDiagID_Visit As String
    ''' <summary>
    ''' 就诊诊断Id
    ''' </summary>
    Public Property DiagID_Visit() As String
        Get
            Return mDiagID_Visit
        End Get
        Set(ByVal Value As String)
            mDiagID_Visit = Value
        End Set
    End Property
    ''' <summary>
    ''' 就诊诊断Name
    ''' </summary>
    <DataMember()>
    Private mDiagName_Visit As String
    Public Property DiagName_Visit() As String
        Get
            Return mDiagName_Visit
        End Get
        Set(ByVal Value As String)
            mDiagName_Visit = Value
        End Set
    End Property
    ''' <summary>
    ''' InNo_Hosp is another Integer field behind a String property, with the same conversion rules
    ''' as InNo. QueryDataByInPatiIDAndInNo selects on the InNo_Hosp column.
    ''' </summary>
    <DataMember()>
    Private mInNo_Hosp As Integer
    ''' <summary>
    ''' 院内次序号 Int
    ''' </summary>
    Public Property InNo_Hosp() As String
        Get
            Return mInNo_Hosp
        End Get
        Set(ByVal Value As String)
            mInNo_Hosp = Value
        End Set
    End Property

    ''' <summary>
    ''' Clear runs the base class's Clear first and then resets every field this class declares.
    ''' Text fields become "", numeric fields become 0, and the string flags become "0". Each query
    ''' calls Clear before fetching, so a lookup that fails after that point leaves the object blank
    ''' instead of holding the previous patient's data.
    ''' </summary>
    Public Overrides Sub Clear()
        MyBase.Clear()
        mSerialNo = ""
        mPriceTypeID = ""
        mClincCardID = ""
        ' Assigning 0 to this String field stores the text "0".
        mCurrentFlag = 0
        mInNo = 0
        mOrgID_Diag = ""
        mOrgName_Diag = ""
        mOrgFullPathID_Diag = ""
        mOrgID_Loc = ""
        mOrgName_Loc = ""
        mOrgFullPathID_Loc = ""
        mBedID = ""
        mBedName = ""
        mEmpID_Doctor = ""
        mEmpName_Doctor = ""
        mEmpID_Nurse = ""
        mEmpName_Nurse = ""
        mEmpID_Recomm = ""
        mEmpName_Recomm = ""
        mDate_Admit = ""
        mDate_Announce = ""
        mDate_Discharge = ""
        mRekCn = 0
        mSum_Deposit = 0
        mSum_Fee = 0
        mSum_Self = 0
        mChildCn = 0
        mInFlag = 0
        mRekFlag = 0
        mArchiveFlag = 0
        mRecResultFlag = 0
        mCtrFlag = 0
        mCtrAmount = 0
        mAlarmAmount = 0
        mLockFlag = 0
        mCloseFlag = 0
        mAdmitSrcID = ""
        mInStatusID = ""
        mAdmitStatusID = ""
        mOpName = ""
        mOpDate = ""
        mDayLeftFlag = 0
        mTendGradeID = ""
        mIllnessStatusID = ""
        mNutritionID = ""
        mDiagID_Visit = ""
        mDiagName_Visit = ""
        mInNo_Hosp = 0
    End Sub

    ''' <summary>
    ''' 查询
    ''' </summary>
    Public Overrides Function QueryDataByInPatiID(ByVal InPatiID As String) As Boolean

        ' Loads the current visit for an inpatient ID together with patient, hospital-visit,
        ' pay-type and diagnosis data. The method returns True only when exactly one row is found
        ' and copied into this object.
        Dim rs As New DataResultSet
        ' The hospital organisation ID comes from the calling client's local configuration. If the
        ' key is missing, the method sets ErrDes and returns before Clear, so the object keeps
        ' whatever it held before.
        If gApp.GetClientAppData(ClientID).LocalConfigs.ContainsKey("OrgID_Hosp") = False Then
            ErrDes = "本地配置OrgID_Hosp不存在"
            Return False
        End If
        ' PAI_VISIT drives the query, and every join is a LEFT JOIN, so a visit with no matching
        ' patient, pay type or diagnosis still gives a row with nulls. PatiPayTypeID and the
        ' pay-type names exist on both PA_INFO and PAI_VISIT, so aliases with _Default and _Visit
        ' keep them apart. PA_VISIT is limited to the configured hospital, and quotes in InPatiID
        ' are doubled so the value stays inside its SQL literal.
        Dim SqlStr As String = "SELECT PA_INFO.*,PA_VISIT.*,PAI_VISIT.*," _
            & "PA_INFO.PatiPayTypeID PatiPayTypeID_Default,PAI_VISIT.PatiPayTypeID PatiPayTypeID_Visit," _
            & "PA_PAYTYPE.PatiPayTypeName PatiPayTypeName_Default,VisitPayType.PayFaceTypeID,VisitPayType.PatiPayTypeName PatiPayTypeName_Visit," _
            & "Diag.DiagID DiagID_Visit,Diag.DiagName DiagName_Visit" _
            & " FROM PAI_VISIT" _
            & " LEFT JOIN PA_INFO      ON PA_INFO.PatiID=PAI_VISIT.PatiID" _
            & " LEFT JOIN PA_VISIT     ON PA_INFO.PatiID=PA_VISIT.PatiID AND PA_VISIT.OrgID_Hosp='" & gApp.GetClientAppData(ClientID).LocalConfigs("OrgID_Hosp").CfgValue & "'" _
            & " LEFT JOIN PA_PAYTYPE   ON PA_PAYTYPE.PatiPayTypeID=PA_INFO.PatiPayTypeID" _
            & " LEFT JOIN PA_PAYTYPE VisitPayType ON VisitPayType.PatiPayTypeID=PAI_VISIT.PatiPayTypeID" _
            & " LEFT JOIN Pai_Diag Diag On PAI_VISIT.SerialNo=Diag.SerialNo And Diag.DiagTypeID = '0200' And Diag.DiagRoleID ='00'" _
            & " WHERE PAI_VISIT.CurrentFlag<>0 AND PAI_VISIT.InPatiID='" & Replace(InPatiID, "'", "''") _
            & "'"

        ' Clearing here, after the configuration check, means any failure from GetRs onward leaves
        ' the object empty.
        Clear()

        ' When GetRs fails, the method returns False without calling SetErr.
        If DataObj.GetRs(SqlStr, rs) = False Then
            Return False
        End If

        ' Zero rows means no current visit for that ID. Several rows can come from more than one
        ' current visit, or from the joins matching more than one PA_VISIT or diagnosis row. In
        ' both cases the method returns False without setting error text.
        If rs.RowCount <> 1 Then
            Return False
        End If

        ' FillObject copies the single row into this object. If it fails, its error text is passed
        ' on through SetErr.
        If rs.FillObject(Me) = False Then
            SetErr(rs.ErrDes)
            Return False
        End If
        Return True
    End Function
    Public Overrides Function QueryDataByOutPatiID(ByVal OutPatiID As String) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Loads one visit by its serial number with no CurrentFlag filter, so earlier, non-current
    ''' visits load as well. It follows the same steps as QueryDataByInPatiID: configuration check,
    ''' Clear, one-row check, then FillObject.
    ''' </summary>
    Public Overrides Function QueryDataBySerialNo(ByVal SerialNo As String) As Boolean
        Dim rs As New DataResultSet
        If gApp.GetClientAppData(ClientID).LocalConfigs.ContainsKey("OrgID_Hosp") = False Then
            ErrDes = "本地配置OrgID_Hosp不存在"
            Return False
        End If
        ' Compared with the inpatient-ID query, this query also joins PA_INFO_PAYTYPE twice. It
        ' returns the card code for the patient's default pay type as PatiPayTypeCode_Default and
        ' for the visit's pay type as PatiPayTypeCode_Visit.
        Dim SqlStr As String = " Select PA_INFO.*, " _
            & " PAI_VISIT.*, " _
            & " PA_VISIT.*, " _
            & "  PA_INFO.PatiPayTypeID PatiPayTypeID_Default, " _
            & " PAI_VISIT.PatiPayTypeID PatiPayTypeID_Visit, " _
            & " PA_PAYTYPE.PatiPayTypeName PatiPayTypeName_Default, " _
            & " VisitPayType.PayFaceTypeID, " _
            & " VisitPayType.PatiPayTypeName PatiPayTypeName_Visit, " _
            & " PA_INFO_PAYTYPE.CardCode PatiPayTypeCode_Default,  " _
            & " PA_INFO_PAYTYPE1.CardCode PatiPayTypeCode_Visit,  " _
            & " Diag.DiagID DiagID_Visit, " _
            & " Diag.DiagName DiagName_Visit  " _
            & " From PAI_VISIT LEFT JOIN PA_INFO ON PA_INFO.PatiID=PAI_VISIT.PatiID  " _
            & " LEFT JOIN PA_VISIT ON PA_INFO.PatiID=PA_VISIT.PatiID AND PA_VISIT.OrgID_Hosp='" & gApp.GetClientAppData(ClientID).LocalConfigs("OrgID_Hosp").CfgValue & "'  " _
            & " LEFT JOIN PA_PAYTYPE ON PA_PAYTYPE.PatiPayTypeID=PA_INFO.PatiPayTypeID  " _
            & " LEFT JOIN PA_PAYTYPE VisitPayType ON VisitPayType.PatiPayTypeID=PAI_VISIT.PatiPayTypeID  " _
            & " LEFT JOIN PA_INFO_PAYTYPE ON PA_INFO_PAYTYPE.PATIID=PA_INFO.PATIID AND PA_INFO_PAYTYPE.PATIPAYTYPEID=PA_INFO.PatiPayTypeID  " _
            & " LEFT JOIN PA_INFO_PAYTYPE PA_INFO_PAYTYPE1 ON PA_INFO_PAYTYPE1.PATIID=PAI_VISIT.PATIID AND PA_INFO_PAYTYPE1.PATIPAYTYPEID=PAI_VISIT.PatiPayTypeID  " _
            & " LEFT JOIN Pai_Diag Diag On PAI_VISIT.SerialNo=Diag.SerialNo And Diag.DiagTypeID = '0200' And Diag.DiagRoleID ='00'  " _
            & " WHERE PAI_VISIT.SerialNo='" & Replace(SerialNo, "'", "''") _
            & "'"

        Clear()

        If DataObj.GetRs(SqlStr, rs) = False Then
            Return False
        End If

        ' More than one row, for example from several diagnosis or PA_VISIT matches, fails here
        ' just as zero rows does.
        If rs.RowCount <> 1 Then
            Return False
        End If

        If rs.FillObject(Me) = False Then
            SetErr(rs.ErrDes)
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Finds the patient occupying a bed by matching PAI_VISIT.BEDID and requiring a nonzero
    ''' InFlag. It uses the same SQL and the same steps as QueryDataBySerialNo apart from that WHERE
    ''' clause.
    ''' </summary>
    Public Overrides Function QueryDataByBedID(ByVal bedID As String) As Boolean
        Dim rs As New DataResultSet
        If gApp.GetClientAppData(ClientID).LocalConfigs.ContainsKey("OrgID_Hosp") = False Then
            ErrDes = "本地配置OrgID_Hosp不存在"
            Return False
        End If
        Dim SqlStr As String = " Select PA_INFO.*, " _
            & " PAI_VISIT.*, " _
            & " PA_VISIT.*, " _
            & "  PA_INFO.PatiPayTypeID PatiPayTypeID_Default, " _
            & " PAI_VISIT.PatiPayTypeID PatiPayTypeID_Visit, " _
            & " PA_PAYTYPE.PatiPayTypeName PatiPayTypeName_Default, " _
            & " VisitPayType.PayFaceTypeID, " _
            & " VisitPayType.PatiPayTypeName PatiPayTypeName_Visit, " _
            & " PA_INFO_PAYTYPE.CardCode PatiPayTypeCode_Default,  " _
            & " PA_INFO_PAYTYPE1.CardCode PatiPayTypeCode_Visit,  " _
            & " Diag.DiagID DiagID_Visit, " _
            & " Diag.DiagName DiagName_Visit  " _
            & " From PAI_VISIT LEFT JOIN PA_INFO ON PA_INFO.PatiID=PAI_VISIT.PatiID  " _
            & " LEFT JOIN PA_VISIT ON PA_INFO.PatiID=PA_VISIT.PatiID AND PA_VISIT.OrgID_Hosp='" & gApp.GetClientAppData(ClientID).LocalConfigs("OrgID_Hosp").CfgValue & "'  " _
            & " LEFT JOIN PA_PAYTYPE ON PA_PAYTYPE.PatiPayTypeID=PA_INFO.PatiPayTypeID  " _
            & " LEFT JOIN PA_PAYTYPE VisitPayType ON VisitPayType.PatiPayTypeID=PAI_VISIT.PatiPayTypeID  " _
            & " LEFT JOIN PA_INFO_PAYTYPE ON PA_INFO_PAYTYPE.PATIID=PA_INFO.PATIID AND PA_INFO_PAYTYPE.PATIPAYTYPEID=PA_INFO.PatiPayTypeID  " _
            & " LEFT JOIN PA_INFO_PAYTYPE PA_INFO_PAYTYPE1 ON PA_INFO_PAYTYPE1.PATIID=PAI_VISIT.PATIID AND PA_INFO_PAYTYPE1.PATIPAYTYPEID=PAI_VISIT.PatiPayTypeID  " _
            & " LEFT JOIN Pai_Diag Diag On PAI_VISIT.SerialNo=Diag.SerialNo And Diag.DiagTypeID = '0200' And Diag.DiagRoleID ='00'  " _
            & " WHERE PAI_VISIT.BEDID='" & Replace(bedID, "'", "''") _
            & "' And pai_visit.InFlag<>0"
        ' The object is cleared only after the SQL is built. A missing configuration key returns
        ' earlier and leaves the object untouched.
        Clear()

        If DataObj.GetRs(SqlStr, rs) = False Then
            Return False
        End If
        ' If two visits with nonzero InFlag share the bed ID, the row count is 2 and the method
        ' returns False.
        If rs.RowCount <> 1 Then
            Return False
        End If

        If rs.FillObject(Me) = False Then
            SetErr(rs.ErrDes)
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Loads a visit by inpatient ID and in-hospital sequence number. Unlike the other queries, it
    ''' does not read OrgID_Hosp and does not join PA_VISIT, so that table's columns are missing
    ''' from the row it copies.
    ''' </summary>
    Public Overrides Function QueryDataByInPatiIDAndInNo(ByVal InPatiID As String, ByVal Hosp_InNo As String) As Boolean
        Dim rs As New DataResultSet

        ' Val turns the sequence text into a number before it goes into the SQL. "3" becomes 3,
        ' "12abc" becomes 12, and empty or non-numeric text becomes 0, so bad input searches for
        ' sequence 0 instead of raising an error.
        Dim SqlStr As String = "SELECT PA_INFO.*,PAI_VISIT.*," _
            & "PA_INFO.PatiPayTypeID PatiPayTypeID_Default,PAI_VISIT.PatiPayTypeID PatiPayTypeID_Visit," _
            & "PA_PAYTYPE.PatiPayTypeName PatiPayTypeName_Default,VisitPayType.PayFaceTypeID,VisitPayType.PatiPayTypeName PatiPayTypeName_Visit," _
            & "Diag.DiagID DiagID_Visit,Diag.DiagName DiagName_Visit" _
            & " FROM PAI_VISIT" _
            & " LEFT JOIN PA_INFO      ON PA_INFO.PatiID=PAI_VISIT.PatiID" _
            & " LEFT JOIN PA_PAYTYPE   ON PA_PAYTYPE.PatiPayTypeID=PA_INFO.PatiPayTypeID" _
            & " LEFT JOIN PA_PAYTYPE VisitPayType ON VisitPayType.PatiPayTypeID=PAI_VISIT.PatiPayTypeID" _
            & " LEFT JOIN Pai_Diag Diag On PAI_VISIT.SerialNo=Diag.SerialNo And Diag.DiagTypeID = '0200' And Diag.DiagRoleID ='00'" _
            & " WHERE PAI_VISIT.InPatiID='" & Replace(InPatiID, "'", "''") _
            & "' And InNo_Hosp=" & Val(Hosp_InNo)

        Clear()

        If DataObj.GetRs(SqlStr, rs) = False Then
            Return False
        End If

        ' The combination of inpatient ID and sequence number must match exactly one joined row.
        ' Otherwise the method returns False with no error text.
        If rs.RowCount <> 1 Then
            Return False
        End If

        If rs.FillObject(Me) = False Then
            SetErr(rs.ErrDes)
            Return False
        End If

        Return True
    End Function

End Class
