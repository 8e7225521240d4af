/*
 * Holds one log record as a flat data contract for DataContractSerializer, and does nothing beyond
 * storing values. Each private field sits behind a public property whose getter and setter pass
 * the value through unchanged. Each property carries a DataMember attribute that fixes the element
 * name used on the wire. A new instance starts from string.Empty for text and from DefaultValue
 * constants for numbers, bytes and dates, but a deserialized instance skips those initializers, so
 * the two paths can give different values for members that were not sent. Nothing here validates
 * or links assignments, so any property may be set at any time, including to null.
 */
using System;

using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    #region Class: ReportLogEntry
	/// <summary>
	/// The contract name and namespace together identify the root element, so a peer that writes or
	/// reads this type must use the same pair; changing either breaks exchange with it. No member
	/// sets Order, so members are written in ordinal order of their wire names rather than in the
	/// order declared below.
	/// </summary>
	[DataContract(Name = "rz_sj_gtb_hqbj", Namespace = "http://schemas.datacontract.org/2004/07/db")]
	public class ReportLogEntry {
		/// <summary>
		/// DataContractSerializer does not call this constructor or run the field initializers when
		/// it reads a payload, so they only matter for instances built in code. Example: after new
		/// ReportLogEntry(), Extra5 equals DefaultValue.DefaultValueForInt, but after reading a
		/// payload that lacks e5 it holds 0, and a missing string member holds null rather than
		/// string.Empty.
		/// </summary>
		public ReportLogEntry(){}
		#region var define
        /// <summary>
        /// String fields start as string.Empty, so a code-built instance returns no null from a
        /// getter until a caller assigns null; the setters do not block that.
        /// </summary>
        private string _logId = string.Empty;
        private string _operatorId = string.Empty;
        private string _operatorName = string.Empty;
        /// <summary>
        /// Date fields start at DefaultValue.DefaultValueForNullDate rather than default(DateTime).
        /// Checks for an unset date on code-built instances should compare with that constant,
        /// while deserialized instances that lack the member hold DateTime.MinValue instead.
        /// </summary>
        private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _logRemark = string.Empty;
        private string _userId = string.Empty;
        private string _dataId = string.Empty;
        private string _regionId = string.Empty;
        private string _parentRegionId = string.Empty;
        private string _adminRegionId = string.Empty;
        private string _regionName = string.Empty;
        private string _regionShortName = string.Empty;
        private string _unitId = string.Empty;
        private string _year = string.Empty;
        private string _category = string.Empty;
        private string _kind = string.Empty;
        private string _stage = string.Empty;
        private string _name = string.Empty;
        private string _queryCategory = string.Empty;
        private string _householdType = string.Empty;
        private string _residenceCategory = string.Empty;
        private string _submitAddress = string.Empty;
        /// <summary>
        /// The 32 integer slots share one default and differ only in wire name, e1 through e32;
        /// nothing in the class gives one slot a different range or meaning from another.
        /// </summary>
        private int _extra1 = DefaultValue.DefaultValueForInt;
        private int _extra2 = DefaultValue.DefaultValueForInt;
        private int _extra3 = DefaultValue.DefaultValueForInt;
        private int _extra4 = DefaultValue.DefaultValueForInt;
        private int _extra5 = DefaultValue.DefaultValueForInt;
        private int _extra6 = DefaultValue.DefaultValueForInt;
        private int _extra7 = DefaultValue.DefaultValueForInt;
        private int _extra8 = DefaultValue.DefaultValueForInt;
        private int _extra9 = DefaultValue.DefaultValueForInt;
        private int _extra10 = DefaultValue.DefaultValueForInt;
        private int _extra11 = DefaultValue.DefaultValueForInt;
        private int _extra12 = DefaultValue.DefaultValueForInt;
        private int _extra13 = DefaultValue.DefaultValueForInt;
        private int _extra14 = DefaultValue.DefaultValueForInt;
        private int _extra15 = DefaultValue.DefaultValueForInt;
        private int _extra16 = DefaultValue.DefaultValueForInt;
        private int _extra17 = DefaultValue.DefaultValueForInt;
        private int _extra18 = DefaultValue.DefaultValueForInt;
        private int _extra19 = DefaultValue.DefaultValueForInt;
        private int _extra20 = DefaultValue.DefaultValueForInt;
        private int _extra21 = DefaultValue.DefaultValueForInt;
        private int _extra22 = DefaultValue.DefaultValueForInt;
        private int _extra23 = DefaultValue.DefaultValueForInt;
        private int _extra24 = DefaultValue.DefaultValueForInt;
        private int _extra25 = DefaultValue.DefaultValueForInt;
        private int _extra26 = DefaultValue.DefaultValueForInt;
        private int _extra27 = DefaultValue.DefaultValueForInt;
        private int _extra28 = DefaultValue.DefaultValueForInt;
        private int _extra29 = DefaultValue.DefaultValueForInt;
        private int _extra30 = DefaultValue.DefaultValueForInt;
        private int _extra31 = DefaultValue.DefaultValueForInt;
        private int _extra32 = DefaultValue.DefaultValueForInt;
        private string _reportedBy = string.Empty;
        private string _unitPosition = string.Empty;
        private string _reportingUnit = string.Empty;
        private DateTime _saveDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Both flags start false, which is also the CLR default, so for these two fields a
        /// code-built instance and a deserialized one agree when the member is absent.
        /// </summary>
        private bool _isLocked = false;
        /// <summary>
        /// Byte fields hold only 0 to 255. Assigning from an int needs an explicit cast, which
        /// silently wraps in an unchecked context; for example, (byte)300 stores 44.
        /// </summary>
        private byte _dataLevel = DefaultValue.DefaultValueForByte;
        private string _dataLevelName = string.Empty;
        private byte _state = DefaultValue.DefaultValueForByte;
        private DateTime _versionDate = DefaultValue.DefaultValueForNullDate;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private string _createdById = string.Empty;
        private string _createdByName = string.Empty;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private string _updatedByName = string.Empty;
        private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        private string _deletedById = string.Empty;
        private string _deletedByName = string.Empty;
        private string _createdPeriodId = string.Empty;
        private string _periodId = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private bool _isSyncDeleted = false;
		#endregion
		#region Property
		#region
		/// <summary>
		/// Every property follows this shape. The attribute's Name is the element name on the wire
		/// and the property name is only the C# name, so renaming a property is harmless but
		/// editing Name changes the contract.
		/// </summary>
		[DataMember(Name = "rzid")]
		public string LogId{
			get {return _logId;}
			set {_logId = value;}
		}
		#endregion
		#region
		[DataMember(Name = "czyid")]
		public string OperatorId{
			get {return _operatorId;}
			set {_operatorId = value;}
		}
		#endregion
		#region
		[DataMember(Name = "czyxm")]
		public string OperatorName{
			get {return _operatorName;}
			set {_operatorName = value;}
		}
		#endregion
		#region
		[DataMember(Name = "rq")]
		public DateTime LogDate{
			get {return _logDate;}
			set {_logDate = value;}
		}
		#endregion
		#region
		/// <summary>
		/// This attribute has no Name, so the wire name is the property name itself, status.
		/// Renaming this property changes the contract, unlike the named members around it.
		/// </summary>
		[DataMember()]
		public string status{
			get {return _status;}
			set {_status = value;}
		}
		#endregion
		#region
		[DataMember(Name = "rzbz")]
		public string LogRemark{
			get {return _logRemark;}
			set {_logRemark = value;}
		}
		#endregion
		#region
		[DataMember(Name = "yhid")]
		public string UserId{
			get {return _userId;}
			set {_userId = value;}
		}
		#endregion
		#region
		[DataMember(Name = "sjid")]
		public string DataId{
			get {return _dataId;}
			set {_dataId = value;}
		}
		#endregion
		#region
		[DataMember(Name = "dqid")]
		public string RegionId{
			get {return _regionId;}
			set {_regionId = value;}
		}
		#endregion
		#region
		[DataMember(Name = "dqid_sj")]
		public string ParentRegionId{
			get {return _parentRegionId;}
			set {_parentRegionId = value;}
		}
		#endregion
		#region
		[DataMember(Name = "xzdqid")]
		public string AdminRegionId{
			get {return _adminRegionId;}
			set {_adminRegionId = value;}
		}
		#endregion
		#region
		[DataMember(Name = "dqmc")]
		public string RegionName{
			get {return _regionName;}
			set {_regionName = value;}
		}
		#endregion
		#region
		[DataMember(Name = "dqfhjc")]
		public string RegionShortName{
			get {return _regionShortName;}
			set {_regionShortName = value;}
		}
		#endregion
		#region
		[DataMember(Name = "dwid")]
		public string UnitId{
			get {return _unitId;}
			set {_unitId = value;}
		}
		#endregion
		#region
		[DataMember(Name = "nf")]
		public string Year{
			get {return _year;}
			set {_year = value;}
		}
		#endregion
		#region
		[DataMember(Name = "dl")]
		public string Category{
			get {return _category;}
			set {_category = value;}
		}
		#endregion
		#region
		[DataMember(Name = "lx")]
		public string Kind{
			get {return _kind;}
			set {_kind = value;}
		}
		#endregion
		#region
		[DataMember(Name = "jd")]
		public string Stage{
			get {return _stage;}
			set {_stage = value;}
		}
		#endregion
		#region
		[DataMember(Name = "mc")]
		public string Name{
			get {return _name;}
			set {_name = value;}
		}
		#endregion
		#region
		[DataMember(Name = "cxfl")]
		public string QueryCategory{
			get {return _queryCategory;}
			set {_queryCategory = value;}
		}
		#endregion
		#region
		[DataMember(Name = "hklb")]
		public string HouseholdType{
			get {return _householdType;}
			set {_householdType = value;}
		}
		#endregion
		#region
		[DataMember(Name = "jzfl")]
		public string ResidenceCategory{
			get {return _residenceCategory;}
			set {_residenceCategory = value;}
		}
		#endregion
		#region
		[DataMember(Name = "tjdz")]
		public string SubmitAddress{
			get {return _submitAddress;}
			set {_submitAddress = value;}
		}
		#endregion
		#region
		/// <summary>
		/// Because no Order is set, the slots are written in ordinal order of their names, not
		/// numeric order: e1, then e10 to e19, then e2, e20 to e29, then e3, e30, e31, e32, then
		/// e4. DataContractSerializer expects that sequence when reading, so a payload that lists
		/// them in numeric order is not read back in full.
		/// </summary>
		[DataMember(Name = "e1")]
		public int Extra1{
			get {return _extra1;}
			set {_extra1 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e2")]
		public int Extra2{
			get {return _extra2;}
			set {_extra2 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e3")]
		public int Extra3{
			get {return _extra3;}
			set {_extra3 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e4")]
		public int Extra4{
			get {return _extra4;}
			set {_extra4 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e5")]
		public int Extra5{
			get {return _extra5;}
			set {_extra5 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e6")]
		public int Extra6{
			get {return _extra6;}
			set {_extra6 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e7")]
		public int Extra7{
			get {return _extra7;}
			set {_extra7 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e8")]
		public int Extra8{
			get {return _extra8;}
			set {_extra8 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e9")]
		public int Extra9{
			get {return _extra9;}
			set {_extra9 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e10")]
		public int Extra10{
			get {return _extra10;}
			set {_extra10 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e11")]
		public int Extra11{
			get {return _extra11;}
			set {_extra11 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e12")]
		public int Extra12{
			get {return _extra12;}
			set {_extra12 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e13")]
		public int Extra13{
			get {return _extra13;}
			set {_extra13 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e14")]
		public int Extra14{
			get {return _extra14;}
			set {_extra14 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e15")]
		public int Extra15{
			get {return _extra15;}
			set {_extra15 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e16")]
		public int Extra16{
			get {return _extra16;}
			set {_extra16 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e17")]
		public int Extra17{
			get {return _extra17;}
			set {_extra17 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e18")]
		public int Extra18{
			get {return _extra18;}
			set {_extra18 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e19")]
		public int Extra19{
			get {return _extra19;}
			set {_extra19 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e20")]
		public int Extra20{
			get {return _extra20;}
			set {_extra20 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e21")]
		public int Extra21{
			get {return _extra21;}
			set {_extra21 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e22")]
		public int Extra22{
			get {return _extra22;}
			set {_extra22 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e23")]
		public int Extra23{
			get {return _extra23;}
			set {_extra23 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e24")]
		public int Extra24{
			get {return _extra24;}
			set {_extra24 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e25")]
		public int Extra25{
			get {return _extra25;}
			set {_extra25 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e26")]
		public int Extra26{
			get {return _extra26;}
			set {_extra26 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e27")]
		public int Extra27{
			get {return _extra27;}
			set {_extra27 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e28")]
		public int Extra28{
			get {return _extra28;}
			set {_extra28 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e29")]
		public int Extra29{
			get {return _extra29;}
			set {_extra29 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e30")]
		public int Extra30{
			get {return _extra30;}
			set {_extra30 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e31")]
		public int Extra31{
			get {return _extra31;}
			set {_extra31 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "e32")]
		public int Extra32{
			get {return _extra32;}
			set {_extra32 = value;}
		}
		#endregion
		#region
		[DataMember(Name = "tbr")]
		public string ReportedBy{
			get {return _reportedBy;}
			set {_reportedBy = value;}
		}
		#endregion
		#region
		[DataMember(Name = "dwfzw")]
		public string UnitPosition{
			get {return _unitPosition;}
			set {_unitPosition = value;}
		}
		#endregion
		#region
		[DataMember(Name = "tbdw")]
		public string ReportingUnit{
			get {return _reportingUnit;}
			set {_reportingUnit = value;}
		}
		#endregion
		#region
		[DataMember(Name = "bcrq")]
		public DateTime SaveDate{
			get {return _saveDate;}
			set {_saveDate = value;}
		}
		#endregion
		#region
		/// <summary>
		/// This flag is only stored; no setter in this class reads it, so assignments to other
		/// properties succeed whatever its value.
		/// </summary>
		[DataMember(Name = "sd")]
		public bool IsLocked{
			get {return _isLocked;}
			set {_isLocked = value;}
		}
		#endregion
		#region
		/// <summary>
		/// A byte is written as an unsignedByte element, so a payload carrying a value outside 0 to
		/// 255 here makes deserialization fail rather than clipping the value.
		/// </summary>
		[DataMember(Name = "sjjb")]
		public byte DataLevel{
			get {return _dataLevel;}
			set {_dataLevel = value;}
		}
		#endregion
		#region
		/// <summary>
		/// This name is stored independently of DataLevel; changing one leaves the other as it was.
		/// </summary>
		[DataMember(Name = "sjjbmc")]
		public string DataLevelName{
			get {return _dataLevelName;}
			set {_dataLevelName = value;}
		}
		#endregion
		#region
		/// <summary>
		/// State has the same 0 to 255 range as DataLevel, and an out-of-range value in a payload
		/// fails in the same way.
		/// </summary>
		[DataMember(Name = "zt")]
		public byte State{
			get {return _state;}
			set {_state = value;}
		}
		#endregion
		#region
		/// <summary>
		/// VersionDate starts from the same null-date constant as the other dates; the class
		/// neither compares nor advances it.
		/// </summary>
		[DataMember(Name = "bbh")]
		public DateTime VersionDate{
			get {return _versionDate;}
			set {_versionDate = value;}
		}
		#endregion
		#region
		[DataMember(Name = "cjrq")]
		public DateTime CreatedDate{
			get {return _createdDate;}
			set {_createdDate = value;}
		}
		#endregion
		#region
		[DataMember(Name = "cjczyid")]
		public string CreatedById{
			get {return _createdById;}
			set {_createdById = value;}
		}
		#endregion
		#region
		[DataMember(Name = "cjczyxm")]
		public string CreatedByName{
			get {return _createdByName;}
			set {_createdByName = value;}
		}
		#endregion
		#region
		[DataMember(Name = "gxrq")]
		public DateTime UpdatedDate{
			get {return _updatedDate;}
			set {_updatedDate = value;}
		}
		#endregion
		#region
		[DataMember(Name = "gxczyxm")]
		public string UpdatedByName{
			get {return _updatedByName;}
			set {_updatedByName = value;}
		}
		#endregion
		#region
		/// <summary>
		/// DeletedDate, DeletedById, DeletedByName and IsSyncDeleted are separate values. Nothing
		/// in the class sets one when another changes, so keeping them consistent is left to
		/// callers.
		/// </summary>
		[DataMember(Name = "scrq")]
		public DateTime DeletedDate{
			get {return _deletedDate;}
			set {_deletedDate = value;}
		}
		#endregion
		#region
		[DataMember(Name = "scczyid")]
		public string DeletedById{
			get {return _deletedById;}
			set {_deletedById = value;}
		}
		#endregion
		#region
		[DataMember(Name = "scczyxm")]
		public string DeletedByName{
			get {return _deletedByName;}
			set {_deletedByName = value;}
		}
		#endregion
		#region
		[DataMember(Name = "cjjqid")]
		public string CreatedPeriodId{
			get {return _createdPeriodId;}
			set {_createdPeriodId = value;}
		}
		#endregion
		#region
		[DataMember(Name = "jqid")]
		public string PeriodId{
			get {return _periodId;}
			set {_periodId = value;}
		}
		#endregion
		#region
		/// <summary>
		/// Like status, this member has no Name, so its wire name is last_modified, taken from the
		/// property; renaming it changes the contract.
		/// </summary>
		[DataMember()]
		public DateTime last_modified{
			get {return _last_modified;}
			set {_last_modified = value;}
		}
		#endregion
		#region
		/// <summary>
		/// No member sets EmitDefaultValue or IsRequired. Every property, this one included, is
		/// written even when it holds its default, and a payload may omit any of them without a
		/// read error.
		/// </summary>
		[DataMember(Name = "tb_ysc")]
		public bool IsSyncDeleted{
			get {return _isSyncDeleted;}
			set {_isSyncDeleted = value;}
		}
		#endregion
		#endregion
     }
    #endregion
}
