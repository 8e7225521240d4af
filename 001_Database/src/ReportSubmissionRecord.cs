/*
 * Holds one report submission as plain data: log and operator fields, region and unit identifiers,
 * the reporting period, a long run of int counters and create, update and delete audit fields.
 * Every property is a pass-through to a private field. No property validates, derives or sums
 * anything, and DataContractSerializer reads and writes the object by property name. Any
 * consistency between counters, dates or period fields has to be kept by whoever fills the object.
 */
using System;

namespace Database
{
	/// <summary>
	/// 实体类ReportSubmissionRecord 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
    [System.Runtime.Serialization.DataContract]
    public class ReportSubmissionRecord
	{
		#region Model
		/// <summary>
		/// LogId through UserId repeat GuidanceRecord's first seven members with the same names and
		/// types. The two classes share no base type, so copying these values between them is done
		/// member by member.
		/// </summary>
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
        /// <summary>
        /// Deserialisation skips these initialisers. A missing string then comes back null, a
        /// missing int 0 and a missing date DateTime.MinValue, not the eroStandComm.DefaultValue
        /// values; only objects built with new start from these defaults.
        /// </summary>
        private DateTime _date = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		private string _dataId = string.Empty;
		private string _addressType = string.Empty;
		private string _regionId = string.Empty;
		private string _parentRegionId = string.Empty;
		private string _adminRegionId = string.Empty;
		private string _regionName = string.Empty;
		private string _unitId = string.Empty;
		/// <summary>
		/// IsVerified is the only field initialised with a literal. Since false is also bool's CLR
		/// default, it reads false both after new and after deserialising a message that lacks it.
		/// </summary>
		private bool _isVerified=false;
		private string _verifierId = string.Empty;
		/// <summary>
		/// Year, Month and Quarter are independent ints with no range check. Month 13 or Quarter 0
		/// is stored as given, and nothing ties them to ReportType or to the start and end dates.
		/// </summary>
		private int _year=eroStandComm.DefaultValue.DefaultValueForInt;
		private string _reportType = string.Empty;
		private int _month=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _quarter=eroStandComm.DefaultValue.DefaultValueForInt;
		/// <summary>
		/// ReportStartDate and ReportEndDate are never compared here, so an end date earlier than
		/// the start is kept unchanged.
		/// </summary>
		private DateTime _reportStartDate = eroStandComm.DefaultValue.DefaultValueForNullDate; 
		private DateTime _reportEndDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _residenceType = string.Empty;
		private string _level = string.Empty;
		/// <summary>
		/// The three fwjg_ fields keep lower-case underscore names. Their properties use the same
		/// spelling, which becomes the serialised element name.
		/// </summary>
		private string _fwjg_xian_dqid = string.Empty;
		private string _countyRegionName = string.Empty;
		private string _fwjg_xiang_dqid = string.Empty;
		private string _fwjg_xiang_dqfhmc = string.Empty;
		/// <summary>
		/// Every counter from here to RsjjCount is a signed Int32 with no check. Negative values
		/// are accepted, and unchecked sums can wrap; for example, int.MaxValue + 1 gives
		/// int.MinValue when totalling many reports.
		/// </summary>
		private int _annualPlannedCount=eroStandComm.DefaultValue.DefaultValueForInt;
		/// <summary>
		/// InspectionTotal is not computed from InspectionTypeN and InspectionTypeV, and no
		/// relation between the three is checked. If a caller stores 10, 6 and 3, they are kept as
		/// is.
		/// </summary>
		private int _inspectionTotal=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _inspectionTypeN=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _inspectionTypeV=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _supervisedRecordCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _behaviorTotal=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _behaviorNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _bsxw_ycrs=eroStandComm.DefaultValue.DefaultValueForInt;
		/// <summary>
		/// The exam counters mostly come in pairs: a ...NormalCount paired with either a
		/// ...AbnormalCount or a ..._ycrs field. The pairing exists only in the names, and no pair
		/// is checked against MedicalExamTotal.
		/// </summary>
		private int _medicalExamTotal=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _physicalExamNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _physicalExamAbnormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _nervousSystemNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _szxt_ycrs=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _screeningNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _screeningAbnormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _receptionNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _receptionAbnormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _usageNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _usageAbnormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		/// <summary>
		/// From here the pairs mix PascalCase NormalCount names with lower-case _ycrs partners.
		/// Each property keeps its field's spelling, which is also its wire name.
		/// </summary>
		private int _xycgNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _xycg_ycrs=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _ncgNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _ncg_ycrs=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _xxNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _xx_ycrs=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _xqpttNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _xqpttAbnormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _ggnNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _ggn_ycrs=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _ygNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _yg_ycrs=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _sgnNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _sgn_ycrs=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _jzxNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _jzxAbnormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _mdNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _md_ycrs=eroStandComm.DefaultValue.DefaultValueForInt;
		/// <summary>
		/// The Fzbdigg, Jxbbdigm and Jxbbdigg pairs each use Normal and Abnormal suffixes. Like the
		/// other pairs, they are two unrelated ints.
		/// </summary>
		private int _fzbdiggNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _fzbdiggAbnormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _jxbbdigmNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _jxbbdigmAbnormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _jxbbdiggNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _jxbbdiggAbnormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		/// <summary>
		/// The gxtigm and gxtigg counters use _zc and _yc suffixes instead of the Normal and
		/// Abnormal pattern. The property names keep that form.
		/// </summary>
		private int _gxtigm_zc=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _gxtigm_yc=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _gxtigg_zc=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _gxtigg_yc=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _fkbcNormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _fkbcAbnormalCount=eroStandComm.DefaultValue.DefaultValueForInt;
		/// <summary>
		/// fxys_zs, fxys_n and fxys_v are three separate ints, and nothing derives one from the
		/// others.
		/// </summary>
		private int _fxys_zs=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _fxys_n=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _fxys_v=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _hqwszxCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _zysfCount=eroStandComm.DefaultValue.DefaultValueForInt;
		private int _rsjjCount=eroStandComm.DefaultValue.DefaultValueForInt;
		/// <summary>
		/// RecordState is a byte and holds only 0 to 255. Casting a larger int into it wraps when
		/// unchecked, for example 300 becomes 44.
		/// </summary>
		private byte _recordState=eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// Creator, updater and deleter each store an id and a name separately. Changing one leaves
		/// the other as it was.
		/// </summary>
		private string _creatorId = string.Empty;
		private string _creatorName = string.Empty;
        private DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// ReportVersion is a DateTime, not a counter. Nothing here compares, increments or sets it
        /// automatically.
        /// </summary>
        private DateTime _reportVersion = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _updaterId = string.Empty;
		private string _updaterName = string.Empty;
        /// <summary>
        /// UpdatedDate and last_modified are separate dates, and setting one does not touch the
        /// other.
        /// </summary>
        private DateTime _updatedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// DeletedDate, DeleterId and DeleterName are plain values. Setting them does not change
		/// RecordState or any other member.
		/// </summary>
		private DateTime _deletedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _deleterId = string.Empty;
		private string _deleterName = string.Empty;
        /// <summary>
        /// DataMember without IsRequired lets any element be absent on input; the member then keeps
        /// its CLR default. Without Name, renaming a property changes what every peer must send.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string LogId
		{
			set{ _logId=value;}
			get{return _logId;}
		}
        [System.Runtime.Serialization.DataMember]
        public string OperatorId
		{
			set{ _operatorId=value;}
			get{return _operatorId;}
		}
        [System.Runtime.Serialization.DataMember]
        public string OperatorName
		{
			set{ _operatorName=value;}
			get{return _operatorName;}
		}
        [System.Runtime.Serialization.DataMember]
        public DateTime Date
		{
			set{ _date=value;}
			get{return _date;}
		}
        /// <summary>
        /// status keeps its lower-case name, so it serialises as status, distinct from any Status
        /// member.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string status
		{
			set{ _status=value;}
			get{return _status;}
		}
        [System.Runtime.Serialization.DataMember]
        public string LogRemark
		{
			set{ _logRemark=value;}
			get{return _logRemark;}
		}
        [System.Runtime.Serialization.DataMember]
        public string UserId
		{
			set{ _userId=value;}
			get{return _userId;}
		}
        [System.Runtime.Serialization.DataMember]
        public string DataId
		{
			set{ _dataId=value;}
			get{return _dataId;}
		}
        [System.Runtime.Serialization.DataMember]
        public string AddressType
		{
			set{ _addressType=value;}
			get{return _addressType;}
		}
        [System.Runtime.Serialization.DataMember]
        public string RegionId
		{
			set{ _regionId=value;}
			get{return _regionId;}
		}
        [System.Runtime.Serialization.DataMember]
        public string ParentRegionId
		{
			set{ _parentRegionId=value;}
			get{return _parentRegionId;}
		}
        [System.Runtime.Serialization.DataMember]
        public string AdminRegionId
		{
			set{ _adminRegionId=value;}
			get{return _adminRegionId;}
		}
        [System.Runtime.Serialization.DataMember]
        public string RegionName
		{
			set{ _regionName=value;}
			get{return _regionName;}
		}
        [System.Runtime.Serialization.DataMember]
        public string UnitId
		{
			set{ _unitId=value;}
			get{return _unitId;}
		}
        /// <summary>
        /// IsVerified and VerifierId are independent. True with an empty VerifierId, or false with
        /// one set, are both stored.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public bool IsVerified
		{
			set{ _isVerified=value;}
			get{return _isVerified;}
		}
        [System.Runtime.Serialization.DataMember]
        public string VerifierId
		{
			set{ _verifierId=value;}
			get{return _verifierId;}
		}
        [System.Runtime.Serialization.DataMember]
        public int Year
		{
			set{ _year=value;}
			get{return _year;}
		}
        /// <summary>
        /// ReportType is a free string with no fixed set of allowed values checked here.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
		public string ReportType
		{
			set{ _reportType=value;}
			get{return _reportType;}
		}
        /// <summary>
        /// Month and Quarter can both be set at once, and nothing here chooses between them by
        /// ReportType.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public int Month
		{
			set{ _month=value;}
			get{return _month;}
		}
        [System.Runtime.Serialization.DataMember]
        public int Quarter
		{
			set{ _quarter=value;}
			get{return _quarter;}
		}
        [System.Runtime.Serialization.DataMember]
        public DateTime ReportStartDate
		{
			set{ _reportStartDate=value;}
			get{return _reportStartDate;}
		}
        [System.Runtime.Serialization.DataMember]
        public DateTime ReportEndDate
		{
			set{ _reportEndDate=value;}
			get{return _reportEndDate;}
		}
        [System.Runtime.Serialization.DataMember]
        public string ResidenceType
		{
			set{ _residenceType=value;}
			get{return _residenceType;}
		}
        [System.Runtime.Serialization.DataMember]
        public string Level
		{
			set{ _level=value;}
			get{return _level;}
		}
        /// <summary>
        /// fwjg_xian_dqid keeps its field's spelling as the public and wire name. CountyRegionName,
        /// which follows it, is a separate string that is not looked up from it.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string fwjg_xian_dqid
		{
			set{ _fwjg_xian_dqid=value;}
			get{return _fwjg_xian_dqid;}
		}
        [System.Runtime.Serialization.DataMember]
        public string CountyRegionName
		{
			set{ _countyRegionName=value;}
			get{return _countyRegionName;}
		}
        [System.Runtime.Serialization.DataMember]
        public string fwjg_xiang_dqid
		{
			set{ _fwjg_xiang_dqid=value;}
			get{return _fwjg_xiang_dqid;}
		}
        [System.Runtime.Serialization.DataMember]
        public string fwjg_xiang_dqfhmc
		{
			set{ _fwjg_xiang_dqfhmc=value;}
			get{return _fwjg_xiang_dqfhmc;}
		}
        [System.Runtime.Serialization.DataMember]
        public int AnnualPlannedCount
		{
			set{ _annualPlannedCount=value;}
			get{return _annualPlannedCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int InspectionTotal
		{
			set{ _inspectionTotal=value;}
			get{return _inspectionTotal;}
		}
        [System.Runtime.Serialization.DataMember]
        public int InspectionTypeN
		{
			set{ _inspectionTypeN=value;}
			get{return _inspectionTypeN;}
		}
        [System.Runtime.Serialization.DataMember]
        public int InspectionTypeV
		{
			set{ _inspectionTypeV=value;}
			get{return _inspectionTypeV;}
		}
        [System.Runtime.Serialization.DataMember]
        public int SupervisedRecordCount
		{
			set{ _supervisedRecordCount=value;}
			get{return _supervisedRecordCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int BehaviorTotal
		{
			set{ _behaviorTotal=value;}
			get{return _behaviorTotal;}
		}
        [System.Runtime.Serialization.DataMember]
        public int BehaviorNormalCount
		{
			set{ _behaviorNormalCount=value;}
			get{return _behaviorNormalCount;}
		}
        /// <summary>
        /// bsxw_ycrs is stored apart from BehaviorTotal and BehaviorNormalCount, with no sum
        /// checked.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public int bsxw_ycrs
		{
			set{ _bsxw_ycrs=value;}
			get{return _bsxw_ycrs;}
		}
        [System.Runtime.Serialization.DataMember]
        public int MedicalExamTotal
		{
			set{ _medicalExamTotal=value;}
			get{return _medicalExamTotal;}
		}
        [System.Runtime.Serialization.DataMember]
        public int PhysicalExamNormalCount
		{
			set{ _physicalExamNormalCount=value;}
			get{return _physicalExamNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int PhysicalExamAbnormalCount
		{
			set{ _physicalExamAbnormalCount=value;}
			get{return _physicalExamAbnormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int NervousSystemNormalCount
		{
			set{ _nervousSystemNormalCount=value;}
			get{return _nervousSystemNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int szxt_ycrs
		{
			set{ _szxt_ycrs=value;}
			get{return _szxt_ycrs;}
		}
        [System.Runtime.Serialization.DataMember]
        public int ScreeningNormalCount
		{
			set{ _screeningNormalCount=value;}
			get{return _screeningNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int ScreeningAbnormalCount
		{
			set{ _screeningAbnormalCount=value;}
			get{return _screeningAbnormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int ReceptionNormalCount
		{
			set{ _receptionNormalCount=value;}
			get{return _receptionNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int ReceptionAbnormalCount
		{
			set{ _receptionAbnormalCount=value;}
			get{return _receptionAbnormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int UsageNormalCount
		{
			set{ _usageNormalCount=value;}
			get{return _usageNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int UsageAbnormalCount
		{
			set{ _usageAbnormalCount=value;}
			get{return _usageAbnormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int XycgNormalCount
		{
			set{ _xycgNormalCount=value;}
			get{return _xycgNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int xycg_ycrs
		{
			set{ _xycg_ycrs=value;}
			get{return _xycg_ycrs;}
		}
        [System.Runtime.Serialization.DataMember]
        public int NcgNormalCount
		{
			set{ _ncgNormalCount=value;}
			get{return _ncgNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int ncg_ycrs
		{
			set{ _ncg_ycrs=value;}
			get{return _ncg_ycrs;}
		}
        [System.Runtime.Serialization.DataMember]
        public int XxNormalCount
		{
			set{ _xxNormalCount=value;}
			get{return _xxNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int xx_ycrs
		{
			set{ _xx_ycrs=value;}
			get{return _xx_ycrs;}
		}
        [System.Runtime.Serialization.DataMember]
        public int XqpttNormalCount
		{
			set{ _xqpttNormalCount=value;}
			get{return _xqpttNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int XqpttAbnormalCount
		{
			set{ _xqpttAbnormalCount=value;}
			get{return _xqpttAbnormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int GgnNormalCount
		{
			set{ _ggnNormalCount=value;}
			get{return _ggnNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int ggn_ycrs
		{
			set{ _ggn_ycrs=value;}
			get{return _ggn_ycrs;}
		}
        [System.Runtime.Serialization.DataMember]
        public int YgNormalCount
		{
			set{ _ygNormalCount=value;}
			get{return _ygNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int yg_ycrs
		{
			set{ _yg_ycrs=value;}
			get{return _yg_ycrs;}
		}
        [System.Runtime.Serialization.DataMember]
        public int SgnNormalCount
		{
			set{ _sgnNormalCount=value;}
			get{return _sgnNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int sgn_ycrs
		{
			set{ _sgn_ycrs=value;}
			get{return _sgn_ycrs;}
		}
        [System.Runtime.Serialization.DataMember]
        public int JzxNormalCount
		{
			set{ _jzxNormalCount=value;}
			get{return _jzxNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int JzxAbnormalCount
		{
			set{ _jzxAbnormalCount=value;}
			get{return _jzxAbnormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int MdNormalCount
		{
			set{ _mdNormalCount=value;}
			get{return _mdNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int md_ycrs
		{
			set{ _md_ycrs=value;}
			get{return _md_ycrs;}
		}
        [System.Runtime.Serialization.DataMember]
        public int FzbdiggNormalCount
		{
			set{ _fzbdiggNormalCount=value;}
			get{return _fzbdiggNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int FzbdiggAbnormalCount
		{
			set{ _fzbdiggAbnormalCount=value;}
			get{return _fzbdiggAbnormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int JxbbdigmNormalCount
		{
			set{ _jxbbdigmNormalCount=value;}
			get{return _jxbbdigmNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int JxbbdigmAbnormalCount
		{
			set{ _jxbbdigmAbnormalCount=value;}
			get{return _jxbbdigmAbnormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int JxbbdiggNormalCount
		{
			set{ _jxbbdiggNormalCount=value;}
			get{return _jxbbdiggNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int JxbbdiggAbnormalCount
		{
			set{ _jxbbdiggAbnormalCount=value;}
			get{return _jxbbdiggAbnormalCount;}
		}
        /// <summary>
        /// gxtigm_zc and the next three counters are exposed under their lower-case names
        /// unchanged.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public int gxtigm_zc
		{
			set{ _gxtigm_zc=value;}
			get{return _gxtigm_zc;}
		}
        [System.Runtime.Serialization.DataMember]
        public int gxtigm_yc
		{
			set{ _gxtigm_yc=value;}
			get{return _gxtigm_yc;}
		}
        [System.Runtime.Serialization.DataMember]
        public int gxtigg_zc
		{
			set{ _gxtigg_zc=value;}
			get{return _gxtigg_zc;}
		}
        [System.Runtime.Serialization.DataMember]
        public int gxtigg_yc
		{
			set{ _gxtigg_yc=value;}
			get{return _gxtigg_yc;}
		}
        [System.Runtime.Serialization.DataMember]
        public int FkbcNormalCount
		{
			set{ _fkbcNormalCount=value;}
			get{return _fkbcNormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int FkbcAbnormalCount
		{
			set{ _fkbcAbnormalCount=value;}
			get{return _fkbcAbnormalCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int fxys_zs
		{
			set{ _fxys_zs=value;}
			get{return _fxys_zs;}
		}
        [System.Runtime.Serialization.DataMember]
        public int fxys_n
		{
			set{ _fxys_n=value;}
			get{return _fxys_n;}
		}
        [System.Runtime.Serialization.DataMember]
        public int fxys_v
		{
			set{ _fxys_v=value;}
			get{return _fxys_v;}
		}
        [System.Runtime.Serialization.DataMember]
        public int HqwszxCount
		{
			set{ _hqwszxCount=value;}
			get{return _hqwszxCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int ZysfCount
		{
			set{ _zysfCount=value;}
			get{return _zysfCount;}
		}
        [System.Runtime.Serialization.DataMember]
        public int RsjjCount
		{
			set{ _rsjjCount=value;}
			get{return _rsjjCount;}
		}
        /// <summary>
        /// RecordState takes any byte. Nothing here restricts it to particular codes.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public byte RecordState
		{
			set{ _recordState=value;}
			get{return _recordState;}
		}
        [System.Runtime.Serialization.DataMember]
        public string CreatorId
		{
			set{ _creatorId=value;}
			get{return _creatorId;}
		}
        [System.Runtime.Serialization.DataMember]
        public string CreatorName
		{
			set{ _creatorName=value;}
			get{return _creatorName;}
		}
        [System.Runtime.Serialization.DataMember]
        public DateTime CreatedDate
		{
			set{ _createdDate=value;}
			get{return _createdDate;}
		}
        /// <summary>
        /// ReportVersion round-trips as a DateTime. A caller needing ordering must compare the
        /// values itself.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public DateTime ReportVersion
		{
			set{ _reportVersion=value;}
			get{return _reportVersion;}
		}
        [System.Runtime.Serialization.DataMember]
        public string UpdaterId
		{
			set{ _updaterId=value;}
			get{return _updaterId;}
		}
        [System.Runtime.Serialization.DataMember]
        public string UpdaterName
		{
			set{ _updaterName=value;}
			get{return _updaterName;}
		}
        [System.Runtime.Serialization.DataMember]
        public DateTime UpdatedDate
		{
			set{ _updatedDate=value;}
			get{return _updatedDate;}
		}
        /// <summary>
        /// last_modified keeps its underscore name on the wire, matching GuidanceRecord's member of
        /// the same name.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public DateTime last_modified
		{
			set{ _last_modified=value;}
			get{return _last_modified;}
		}
        [System.Runtime.Serialization.DataMember]
		public DateTime DeletedDate
		{
			set{ _deletedDate=value;}
			get{return _deletedDate;}
		}
        [System.Runtime.Serialization.DataMember]
        public string DeleterId
		{
			set{ _deleterId=value;}
			get{return _deleterId;}
		}
        /// <summary>
        /// DeleterName is the last member. Like the rest, it is stored and serialised exactly as
        /// set.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string DeleterName
		{
			set{ _deleterName=value;}
			get{return _deleterName;}
		}
		#endregion Model

	}
}
