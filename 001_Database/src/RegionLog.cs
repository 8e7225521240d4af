/*
 * Carries one region log record: the operator and log columns shared with the other log classes,
 * followed by the region's identifiers, codes, names, address parts, flags and audit dates. Every
 * property is a bare getter and setter over one private field. Only the properties are DataMember,
 * so DataContractSerializer handles the properties and never the fields directly. With no Order
 * given, the serializer writes members in alphabetical order of their names, so moving properties
 * around in this file does not change the XML.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Database.RegionLog
    /// </summary>
	[DataContract]
	public class RegionLog
	{
		
        /// <summary>
        /// Starting values come from the field initializers. A deserialized instance bypasses both
        /// this constructor and those initializers, so absent elements leave strings null, numbers
        /// zero and dates at DateTime.MinValue.
        /// </summary>
        public RegionLog() {}

		#region 
        [DataMemberAttribute]
        public string LogId
        {
            get{ return _rzid; }
            set{ _rzid = value; }
        }
        [DataMemberAttribute]
        public string OperatorId
        {
            get{ return _czyid; }
            set{ _czyid = value; }
        }
        [DataMemberAttribute]
        public string OperatorName
        {
            get{ return _czyxm; }
            set{ _czyxm = value; }
        }
        [DataMemberAttribute]
        public DateTime Date
        {
            get{ return _rq; }
            set{ _rq = value; }
        }
        /// <summary>
        /// The lowercase names status, sheng and xiang are the serialized element names as they
        /// stand; renaming any of them breaks reading XML written with the old name.
        /// </summary>
        [DataMemberAttribute]
        public string status
        {
            get{ return _status; }
            set{ _status = value; }
        }
        [DataMemberAttribute]
        public string LogRemark
        {
            get{ return _rzbz; }
            set{ _rzbz = value; }
        }
        [DataMemberAttribute]
        public string UserId
        {
            get{ return _yhid; }
            set{ _yhid = value; }
        }
        [DataMemberAttribute]
        public string RegionId
        {
            get{ return _xzdqid; }
            set{ _xzdqid = value; }
        }
        /// <summary>
        /// Year is a short, so an int value needs an explicit cast. In an unchecked context an
        /// out-of-range value wraps; for example, (short)40000 becomes -25536.
        /// </summary>
        [DataMemberAttribute]
        public short Year
        {
            get{ return _nf; }
            set{ _nf = value; }
        }
        [DataMemberAttribute]
        public string DistrictId
        {
            get{ return _dqid; }
            set{ _dqid = value; }
        }
        [DataMemberAttribute]
        public string ParentDistrictId
        {
            get{ return _arrdqid; }
            set{ _arrdqid = value; }
        }
        /// <summary>
        /// DistrictFullId and ParentDistrictFullId are separate strings from DistrictId and
        /// ParentDistrictId. Nothing here derives one from the other, so a caller must set each.
        /// </summary>
        [DataMemberAttribute]
        public string DistrictFullId
        {
            get{ return _dqid_f; }
            set{ _dqid_f = value; }
        }
        [DataMemberAttribute]
        public string ParentDistrictFullId
        {
            get{ return _arrdqid_f; }
            set{ _arrdqid_f = value; }
        }
        [DataMemberAttribute]
        public string AliasCode
        {
            get{ return _bjdm; }
            set{ _bjdm = value; }
        }
        [DataMemberAttribute]
        public string NumberCode
        {
            get{ return _bm; }
            set{ _bm = value; }
        }
        [DataMemberAttribute]
        public string PinyinCode
        {
            get{ return _pybm; }
            set{ _pybm = value; }
        }
        [DataMemberAttribute]
        public string RegionName
        {
            get{ return _dqmc; }
            set{ _dqmc = value; }
        }
        [DataMemberAttribute]
        public string ShortName
        {
            get{ return _dqqc; }
            set{ _dqqc = value; }
        }
        [DataMemberAttribute]
        public string RegionCategory
        {
            get{ return _dqlb; }
            set{ _dqlb = value; }
        }
        [DataMemberAttribute]
        public string RegionClass
        {
            get{ return _dqfl; }
            set{ _dqfl = value; }
        }
        /// <summary>
        /// AdminLevel is a byte, limited to 0 through 255; an unchecked (byte) cast of 256 stores
        /// 0.
        /// </summary>
        [DataMemberAttribute]
        public byte AdminLevel
        {
            get{ return _xzjb; }
            set{ _xzjb = value; }
        }
        [DataMemberAttribute]
        public string Grade
        {
            get{ return _jb; }
            set{ _jb = value; }
        }
        [DataMemberAttribute]
        public string DisplayName
        {
            get{ return _dqfhmc; }
            set{ _dqfhmc = value; }
        }
        [DataMemberAttribute]
        public string sheng
        {
            get{ return _sheng; }
            set{ _sheng = value; }
        }
        [DataMemberAttribute]
        public string City
        {
            get{ return _shi; }
            set{ _shi = value; }
        }
        [DataMemberAttribute]
        public string County
        {
            get{ return _xian; }
            set{ _xian = value; }
        }
        [DataMemberAttribute]
        public string xiang
        {
            get{ return _xiang; }
            set{ _xiang = value; }
        }
        [DataMemberAttribute]
        public string Village
        {
            get{ return _cun; }
            set{ _cun = value; }
        }
        [DataMemberAttribute]
        public string Group
        {
            get{ return _zu; }
            set{ _zu = value; }
        }
        [DataMemberAttribute]
        public string HouseNumber
        {
            get{ return _hao; }
            set{ _hao = value; }
        }
        /// <summary>
        /// Both flags start false and are stored independently; nothing here ties IsSealed to
        /// IsActive or to State.
        /// </summary>
        [DataMemberAttribute]
        public bool IsSealed
        {
            get{ return _sd; }
            set{ _sd = value; }
        }
        [DataMemberAttribute]
        public bool IsActive
        {
            get{ return _ty; }
            set{ _ty = value; }
        }
        [DataMemberAttribute]
        public byte State
        {
            get{ return _zt; }
            set{ _zt = value; }
        }
        [DataMemberAttribute]
        public DateTime CreatedOn
        {
            get{ return _cjrq; }
            set{ _cjrq = value; }
        }
        /// <summary>
        /// CreatedByUserId and UpdatedByUserId are plain strings with no link enforced to
        /// OperatorId or UserId.
        /// </summary>
        [DataMemberAttribute]
        public string CreatedByUserId
        {
            get{ return _cjczyid; }
            set{ _cjczyid = value; }
        }
        [DataMemberAttribute]
        public DateTime UpdatedOn
        {
            get{ return _gxrq; }
            set{ _gxrq = value; }
        }
        [DataMemberAttribute]
        public string UpdatedByUserId
        {
            get{ return _gxczyid; }
            set{ _gxczyid = value; }
        }
        /// <summary>
        /// Version is a DateTime, not a number, and starts at the same DefaultValueForNullDate as
        /// CreatedOn, UpdatedOn and last_modified.
        /// </summary>
        [DataMemberAttribute]
        public DateTime Version
        {
            get{ return _bbh; }
            set{ _bbh = value; }
        }
        [DataMemberAttribute]
        public DateTime last_modified
        {
            get{ return _last_modified; }
            set{ _last_modified = value; }
        }
		#endregion
		
		#region Model

		/// <summary>
		/// Every string field starts as string.Empty, so a freshly built object serializes empty
		/// elements rather than nil ones. The setters do not check their input, so assigning null
		/// replaces that default.
		/// </summary>
		private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// DefaultValueForNullDate comes from eroStandComm's DefaultValue; code that tests whether
        /// a date was set should compare against that member rather than default(DateTime).
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _xzdqid = string.Empty;
        /// <summary>
        /// Year takes the Int16 default from DefaultValue, matching its short type; AdminLevel and
        /// State below take the byte default.
        /// </summary>
        private short _nf = DefaultValue.DefaultValueForInt16;
        private string _dqid = string.Empty;
        private string _arrdqid = string.Empty;
        private string _dqid_f = string.Empty;
        private string _arrdqid_f = string.Empty;
        private string _bjdm = string.Empty;
        private string _bm = string.Empty;
        private string _pybm = string.Empty;
        private string _dqmc = string.Empty;
        private string _dqqc = string.Empty;
        private string _dqlb = string.Empty;
        private string _dqfl = string.Empty;
        private byte _xzjb = DefaultValue.DefaultValueForByte;
        private string _jb = string.Empty;
        private string _dqfhmc = string.Empty;
        private string _sheng = string.Empty;
        private string _shi = string.Empty;
        private string _xian = string.Empty;
        private string _xiang = string.Empty;
        private string _cun = string.Empty;
        private string _zu = string.Empty;
        private string _hao = string.Empty;
        private bool _sd = false;
        private bool _ty = false;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        private string _gxczyid = string.Empty;
        private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

    }
}
