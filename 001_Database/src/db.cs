#pragma warning disable 1591

namespace Database {
	
	/// <summary>
	/// The contract name rz_sj_lafnb_jbzl and the namespace are what a serializer emits, not the
	/// class name PersonBasicLogEntry. Renaming the class therefore leaves the wire format
	/// unchanged, but changing either attribute value stops exchange with any peer built against
	/// the old contract. If DataContractSerializer reads an instance back, constructors and field
	/// initializers do not run. An element missing from the input then leaves its field at the CLR
	/// default (null, DateTime.MinValue, 0 or false), not at the string.Empty or
	/// eroStandComm.DefaultValue values set below.
	/// </summary>
	[global::System.Runtime.Serialization.DataContractAttribute(Name = "rz_sj_lafnb_jbzl", Namespace = "http://schemas.datacontract.org/2004/07/db")]
	public class PersonBasicLogEntry {
		
		/// <summary>
		///日志ID: 日志ID
		///</summary>
		private string _rzid = string.Empty;
		/// <summary>
		///操作员ID: 操作员ID
		///</summary>
		private string _czyid = string.Empty;
		/// <summary>
		///操作员姓名: 操作员姓名
		///</summary>
		private string _czyxm = string.Empty;
		/// <summary>
		///日期: 日期
		///</summary>
		private global::System.DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		///日志状态: 日志状态
		///</summary>
		private string _status = string.Empty;
		/// <summary>
		///日志备注: 日志备注
		///</summary>
		private string _rzbz = string.Empty;
		/// <summary>
		///用户ID: 用户ID
		///</summary>
		private string _yhid = string.Empty;
		/// <summary>
		///个人档案ID: 档案ID
		///</summary>
		private string _grid = string.Empty;
		/// <summary>
		/// Backs the jkda_grid property. That property has no Name, so it serializes as jkda_grid.
		/// It is held apart from _grid (PersonId), and nothing in this class keeps the two values
		/// in step.
		/// </summary>
		private string _jkda_grid = string.Empty;
		/// <summary>
		/// Backs RecordNumber, serialized as jcbh. Like every string field here it starts as
		/// string.Empty, so a newly constructed entry returns an empty string rather than null
		/// until a caller assigns null.
		/// </summary>
		private string _jcbh = string.Empty;
		/// <summary>
		/// Backs SurveyId, serialized as ttid. It has no link to the TopicLogEntry class even
		/// though both use short ID-style names.
		/// </summary>
		private string _ttid = string.Empty;
		/// <summary>
		///姓名: 姓名
		///</summary>
		private string _xm = string.Empty;
		/// <summary>
		///证件类型: 证件类型
		///</summary>
		private string _zjlx = string.Empty;
		/// <summary>
		///证件号码: 证件号码
		///</summary>
		private string _zjhm = string.Empty;
		/// <summary>
		///出生日期: 出生日期
		///</summary>
		private global::System.DateTime _csrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		///年龄: 年龄
		///</summary>
		private byte _nl = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		///联系电话: 联系电话
		///</summary>
		private string _lxdh = string.Empty;
		/// <summary>
		///文化程度: 文化程度
		///</summary>
		private string _whcd = string.Empty;
		/// <summary>
		///国家: 国家
		///</summary>
		private string _gj = string.Empty;
		/// <summary>
		///民族: 民族
		///</summary>
		private string _mz = string.Empty;
		/// <summary>
		/// First of four registered-address strings (area, region ID, region name, detail),
		/// serialized under hkdz_ names. Each is set on its own, so nothing here keeps a region ID
		/// and its name consistent.
		/// </summary>
		private string _hkdz_arrdqid = string.Empty;
		/// <summary>
		///户口登记地址地区ID: 户口登记地址地区ID
		///</summary>
		private string _hkdz_dqid = string.Empty;
		/// <summary>
		/// Backs RegisteredAddressRegionName (wire name hkdz_dqfhmc). It is not looked up from
		/// _hkdz_dqid; it holds whatever a caller assigns.
		/// </summary>
		private string _hkdz_dqfhmc = string.Empty;
		/// <summary>
		///户口登记地址: 户口登记地址
		///</summary>
		private string _hkdz_mx = string.Empty;
		/// <summary>
		/// Same four-field pattern as the registered address, for the residence, serialized under
		/// jtzz_ names. No field is derived from another.
		/// </summary>
		private string _jtzz_arrdqid = string.Empty;
		/// <summary>
		///家庭住址地区ID: 家庭住址地区ID
		///</summary>
		private string _jtzz_dqid = string.Empty;
		/// <summary>
		/// Backs ResidenceRegionName (wire name jtzz_dqfhmc). It is stored independently of
		/// _jtzz_dqid.
		/// </summary>
		private string _jtzz_dqfhmc = string.Empty;
		/// <summary>
		///家庭住址: 家庭住址
		///</summary>
		private string _jtzz_mx = string.Empty;
		/// <summary>
		///户籍分类: 户籍分类
		///</summary>
		private string _hjfl = string.Empty;
		/// <summary>
		/// _cxfl and _jzfl back InsuranceType and ResidenceType, serialized as cxfl and jzfl. They
		/// are plain strings with no fixed set of allowed values in this class.
		/// </summary>
		private string _cxfl = string.Empty;
		private string _jzfl = string.Empty;
		/// <summary>
		///职业: 职业
		///</summary>
		private string _zy = string.Empty;
		/// <summary>
		///婚姻状况: 婚姻状况
		///</summary>
		private string _hyzk = string.Empty;
		/// <summary>
		/// _jws, _gms and _jzs back PastHistory, AllergyHistory and FamilyHistory as single
		/// strings. Any list structure inside them is up to callers.
		/// </summary>
		private string _jws = string.Empty;
		private string _gms = string.Empty;
		private string _jzs = string.Empty;
		/// <summary>
		///工作单位名称: 工作单位名称
		///</summary>
		private string _gzdwmc = string.Empty;
		/// <summary>
		/// _jdnf and _jdyf are ints kept beside the DateTime _jdrq. Nothing derives the year or
		/// month from the date, so the three can disagree; for example, a month of 2 stays 2
		/// whatever date is stored.
		/// </summary>
		private int _jdnf = eroStandComm.DefaultValue.DefaultValueForInt;
		/// <summary>
		/// No range check on the month: 0, 13 or negative values are stored as given.
		/// </summary>
		private int _jdyf = eroStandComm.DefaultValue.DefaultValueForInt;
		private global::System.DateTime _jdrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The two ID fields _jdysid and _jddwid are exposed under their raw names, so they
		/// serialize as jdysid and jddwid. Their companion name fields _jdys and _jddwmc go through
		/// DiagnosingDoctor and DiagnosingUnitName.
		/// </summary>
		private string _jdysid = string.Empty;
		private string _jdys = string.Empty;
		private string _jddwid = string.Empty;
		private string _jddwmc = string.Empty;
		/// <summary>
		///创建操作员ID: 创建操作员ID
		///</summary>
		private string _cjczyid = string.Empty;
		/// <summary>
		///创建操作员姓名: 创建操作员姓名
		///</summary>
		private string _cjczyxm = string.Empty;
		/// <summary>
		///创建日期: 创建日期
		///</summary>
		private global::System.DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		///状态: 状态
		///</summary>
		private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		///档案所属单位id: 档案所属单位id
		///</summary>
		private string _dwid = string.Empty;
		/// <summary>
		///版本号: 版本号
		///</summary>
		private global::System.DateTime _bbh = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		///最后修改时间: 最后修改时间
		///</summary>
		private global::System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		///更新操作员ID: 更新操作员ID
		///</summary>
		private string _gxczyid = string.Empty;
		/// <summary>
		///更新操作员姓名: 更新操作员姓名
		///</summary>
		private string _gxczyxm = string.Empty;
		/// <summary>
		///更新日期: 更新日期
		///</summary>
		private global::System.DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The deletion operator ID, operator name and time are three independent values. Nothing
		/// in this class fills them together or ties them to _zt.
		/// </summary>
		private string _scczyid = string.Empty;
		private string _scczyxm = string.Empty;
		private global::System.DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// A byte, so CheckCount can only hold 0 to 255.
		/// </summary>
		private byte _jccs = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// _lajc and _fnbjc start false, so an entry whose flags were never set cannot be told
		/// apart from one set to false on purpose.
		/// </summary>
		private bool _lajc = false;
		private bool _fnbjc = false;
		/// <summary>
		/// The _yj_ group backs the Warning* properties and serializes under yj_ names. Its byte
		/// fields each hold 0 to 255, and none is computed from another.
		/// </summary>
		private byte _yj_cc = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _yj_jq_t1 = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _yj_jq_t2 = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _yj_zq_t1 = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _yj_zq_t2 = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// _yj_jl and _yj_tj are free strings behind WarningLevel and WarningCondition. This class
		/// attaches no meaning to their contents.
		/// </summary>
		private string _yj_jl = string.Empty;
		private string _yj_tj = string.Empty;
		/// <summary>
		/// The flag _yj_jj and the byte _yj_jjnl are stored separately. A nonzero value in one with
		/// the other unset is accepted.
		/// </summary>
		private bool _yj_jj = false;
		private byte _yj_jjnl = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// The _fm_ group backs the Female* properties under fm_ wire names. The counts are bytes
		/// (0 to 255), and the two DateTime fields start at the same null-date default as every
		/// date field in this file.
		/// </summary>
		private byte _fm_ccnl = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _fm_yc = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _fm_cc = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _fm_rglc = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _fm_zrlc = eroStandComm.DefaultValue.DefaultValueForByte;
		private global::System.DateTime _fm_mcyj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _fm_byfs = string.Empty;
		/// <summary>
		/// Free-text companion to _fm_byfs. Nothing here requires it to be filled or empty for any
		/// particular value of _fm_byfs.
		/// </summary>
		private string _fm_byfs_qt = string.Empty;
		private global::System.DateTime _fm_byfs_kssj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _fm_byfs_blqk = string.Empty;
		/// <summary>
		/// _fm_zns_n and _fm_zns_v are two independent byte counts. Nothing sums, compares or
		/// derives them from the pregnancy or childbirth counts.
		/// </summary>
		private byte _fm_zns_n = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _fm_zns_v = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		///健康状况: 健康状况
		///</summary>
		private string _jkzk = string.Empty;
	
		/// <summary>
		/// Every property in the three classes has this shape. The getter returns the field, and
		/// the setter stores the value unchanged, with no null check, trimming or range check, so
		/// assigning null replaces the empty-string default with null. The Name makes the element
		/// rzid, so renaming LogId in C# does not change the wire format.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "rzid")]
		public string LogId {
			get {
				return _rzid;
			}
			set {
				_rzid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "czyid")]
		public string OperatorId {
			get {
				return _czyid;
			}
			set {
				_czyid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "czyxm")]
		public string OperatorName {
			get {
				return _czyxm;
			}
			set {
				_czyxm = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "rq")]
		public global::System.DateTime LogDate {
			get {
				return _rq;
			}
			set {
				_rq = value;
			}
		}
		/// <summary>
		/// A DataMember without Name takes the property name, so this serializes as status.
		/// Renaming this property, unlike the renamed ones, changes the wire format.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute()]
		public string status {
			get {
				return _status;
			}
			set {
				_status = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "rzbz")]
		public string LogNote {
			get {
				return _rzbz;
			}
			set {
				_rzbz = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "yhid")]
		public string UserId {
			get {
				return _yhid;
			}
			set {
				_yhid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "grid")]
		public string PersonId {
			get {
				return _grid;
			}
			set {
				_grid = value;
			}
		}
		/// <summary>
		/// Serialized as jkda_grid because no Name is given. PersonId above is a separate member
		/// with the wire name grid.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute()]
		public string jkda_grid {
			get {
				return _jkda_grid;
			}
			set {
				_jkda_grid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jcbh")]
		public string RecordNumber {
			get {
				return _jcbh;
			}
			set {
				_jcbh = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "ttid")]
		public string SurveyId {
			get {
				return _ttid;
			}
			set {
				_ttid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "xm")]
		public string PersonName {
			get {
				return _xm;
			}
			set {
				_xm = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "zjlx")]
		public string IdCardType {
			get {
				return _zjlx;
			}
			set {
				_zjlx = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "zjhm")]
		public string IdCardNumber {
			get {
				return _zjhm;
			}
			set {
				_zjhm = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "csrq")]
		public global::System.DateTime BirthDate {
			get {
				return _csrq;
			}
			set {
				_csrq = value;
			}
		}
		/// <summary>
		/// Age is a byte stored as given (0 to 255). Nothing computes it from BirthDate, so the two
		/// can disagree.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "nl")]
		public byte Age {
			get {
				return _nl;
			}
			set {
				_nl = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "lxdh")]
		public string ContactPhone {
			get {
				return _lxdh;
			}
			set {
				_lxdh = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "whcd")]
		public string EducationLevel {
			get {
				return _whcd;
			}
			set {
				_whcd = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "gj")]
		public string Nationality {
			get {
				return _gj;
			}
			set {
				_gj = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "mz")]
		public string Ethnicity {
			get {
				return _mz;
			}
			set {
				_mz = value;
			}
		}
		/// <summary>
		/// The registered-address group keeps its hkdz_ wire names even though the property names
		/// differ. Setting one of these properties does not update the others.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "hkdz_arrdqid")]
		public string RegisteredAddressAreaId {
			get {
				return _hkdz_arrdqid;
			}
			set {
				_hkdz_arrdqid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "hkdz_dqid")]
		public string RegisteredAddressRegionId {
			get {
				return _hkdz_dqid;
			}
			set {
				_hkdz_dqid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "hkdz_dqfhmc")]
		public string RegisteredAddressRegionName {
			get {
				return _hkdz_dqfhmc;
			}
			set {
				_hkdz_dqfhmc = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "hkdz_mx")]
		public string RegisteredAddressDetail {
			get {
				return _hkdz_mx;
			}
			set {
				_hkdz_mx = value;
			}
		}
		/// <summary>
		/// The residence group mirrors the registered-address group under jtzz_ wire names, with
		/// the same independence between ID, name and detail.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jtzz_arrdqid")]
		public string ResidenceAreaId {
			get {
				return _jtzz_arrdqid;
			}
			set {
				_jtzz_arrdqid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jtzz_dqid")]
		public string ResidenceRegionId {
			get {
				return _jtzz_dqid;
			}
			set {
				_jtzz_dqid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jtzz_dqfhmc")]
		public string ResidenceRegionName {
			get {
				return _jtzz_dqfhmc;
			}
			set {
				_jtzz_dqfhmc = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jtzz_mx")]
		public string ResidenceDetail {
			get {
				return _jtzz_mx;
			}
			set {
				_jtzz_mx = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "hjfl")]
		public string RegisteredType {
			get {
				return _hjfl;
			}
			set {
				_hjfl = value;
			}
		}
		/// <summary>
		/// The wire name stays cxfl regardless of the property name. Peers bind to cxfl, so keep it
		/// if the property is renamed.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "cxfl")]
		public string InsuranceType {
			get {
				return _cxfl;
			}
			set {
				_cxfl = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jzfl")]
		public string ResidenceType {
			get {
				return _jzfl;
			}
			set {
				_jzfl = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "zy")]
		public string Occupation {
			get {
				return _zy;
			}
			set {
				_zy = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "hyzk")]
		public string MaritalStatus {
			get {
				return _hyzk;
			}
			set {
				_hyzk = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jws")]
		public string PastHistory {
			get {
				return _jws;
			}
			set {
				_jws = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "gms")]
		public string AllergyHistory {
			get {
				return _gms;
			}
			set {
				_gms = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jzs")]
		public string FamilyHistory {
			get {
				return _jzs;
			}
			set {
				_jzs = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "gzdwmc")]
		public string WorkUnitName {
			get {
				return _gzdwmc;
			}
			set {
				_gzdwmc = value;
			}
		}
		/// <summary>
		/// DiagnosisYear and DiagnosisMonth start from
		/// eroStandComm.DefaultValue.DefaultValueForInt, not from DiagnosisDate, and are never
		/// recalculated when the date is set.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jdnf")]
		public int DiagnosisYear {
			get {
				return _jdnf;
			}
			set {
				_jdnf = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jdyf")]
		public int DiagnosisMonth {
			get {
				return _jdyf;
			}
			set {
				_jdyf = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jdrq")]
		public global::System.DateTime DiagnosisDate {
			get {
				return _jdrq;
			}
			set {
				_jdrq = value;
			}
		}
		/// <summary>
		/// No Name, so this serializes as jdysid. Renaming the property would change the element
		/// name.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute()]
		public string jdysid {
			get {
				return _jdysid;
			}
			set {
				_jdysid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jdys")]
		public string DiagnosingDoctor {
			get {
				return _jdys;
			}
			set {
				_jdys = value;
			}
		}
		/// <summary>
		/// Serialized as jddwid. It has no link to DiagnosingUnitName; both must be assigned by the
		/// caller.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute()]
		public string jddwid {
			get {
				return _jddwid;
			}
			set {
				_jddwid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jddwmc")]
		public string DiagnosingUnitName {
			get {
				return _jddwmc;
			}
			set {
				_jddwmc = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "cjczyid")]
		public string CreatedByOperatorId {
			get {
				return _cjczyid;
			}
			set {
				_cjczyid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "cjczyxm")]
		public string CreatedByOperatorName {
			get {
				return _cjczyxm;
			}
			set {
				_cjczyxm = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "cjrq")]
		public global::System.DateTime CreatedDate {
			get {
				return _cjrq;
			}
			set {
				_cjrq = value;
			}
		}
		/// <summary>
		/// RecordState is a byte whose values are not interpreted anywhere in this file.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "zt")]
		public byte RecordState {
			get {
				return _zt;
			}
			set {
				_zt = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "dwid")]
		public string UnitId {
			get {
				return _dwid;
			}
			set {
				_dwid = value;
			}
		}
		/// <summary>
		/// VersionDate is a DateTime rather than a counter, serialized as bbh. Nothing here
		/// compares it or advances it.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "bbh")]
		public global::System.DateTime VersionDate {
			get {
				return _bbh;
			}
			set {
				_bbh = value;
			}
		}
		/// <summary>
		/// Keeps its raw name last_modified on the wire. It is separate from VersionDate and
		/// UpdatedDate, and no setter here touches it, so it changes only when a caller assigns it.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute()]
		public global::System.DateTime last_modified {
			get {
				return _last_modified;
			}
			set {
				_last_modified = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "gxczyid")]
		public string UpdatedByOperatorId {
			get {
				return _gxczyid;
			}
			set {
				_gxczyid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "gxczyxm")]
		public string UpdatedByOperatorName {
			get {
				return _gxczyxm;
			}
			set {
				_gxczyxm = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "gxrq")]
		public global::System.DateTime UpdatedDate {
			get {
				return _gxrq;
			}
			set {
				_gxrq = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "scczyid")]
		public string DeletedByOperatorId {
			get {
				return _scczyid;
			}
			set {
				_scczyid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "scczyxm")]
		public string DeletedByOperatorName {
			get {
				return _scczyxm;
			}
			set {
				_scczyxm = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "scrq")]
		public global::System.DateTime DeletedDate {
			get {
				return _scrq;
			}
			set {
				_scrq = value;
			}
		}
		/// <summary>
		/// CheckCount is a byte, so values above 255 cannot be represented.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jccs")]
		public byte CheckCount {
			get {
				return _jccs;
			}
			set {
				_jccs = value;
			}
		}
		/// <summary>
		/// Both investigation flags default to false. A reader cannot tell "not set" from "false".
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "lajc")]
		public bool IsCaseInvestigated {
			get {
				return _lajc;
			}
			set {
				_lajc = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "fnbjc")]
		public bool IsFnbInvestigated {
			get {
				return _fnbjc;
			}
			set {
				_fnbjc = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "yj_cc")]
		public byte WarningCheckCount {
			get {
				return _yj_cc;
			}
			set {
				_yj_cc = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "yj_jq_t1")]
		public byte WarningNearTerm1 {
			get {
				return _yj_jq_t1;
			}
			set {
				_yj_jq_t1 = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "yj_jq_t2")]
		public byte WarningNearTerm2 {
			get {
				return _yj_jq_t2;
			}
			set {
				_yj_jq_t2 = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "yj_zq_t1")]
		public byte WarningFarTerm1 {
			get {
				return _yj_zq_t1;
			}
			set {
				_yj_zq_t1 = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "yj_zq_t2")]
		public byte WarningFarTerm2 {
			get {
				return _yj_zq_t2;
			}
			set {
				_yj_zq_t2 = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "yj_jl")]
		public string WarningLevel {
			get {
				return _yj_jl;
			}
			set {
				_yj_jl = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "yj_tj")]
		public string WarningCondition {
			get {
				return _yj_tj;
			}
			set {
				_yj_tj = value;
			}
		}
		/// <summary>
		/// IsWarningCleared and WarningClearAge are independent. A nonzero age with the flag false
		/// is stored as is.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "yj_jj")]
		public bool IsWarningCleared {
			get {
				return _yj_jj;
			}
			set {
				_yj_jj = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "yj_jjnl")]
		public byte WarningClearAge {
			get {
				return _yj_jjnl;
			}
			set {
				_yj_jjnl = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "fm_ccnl")]
		public byte FemaleMenarcheAge {
			get {
				return _fm_ccnl;
			}
			set {
				_fm_ccnl = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "fm_yc")]
		public byte FemalePregnancies {
			get {
				return _fm_yc;
			}
			set {
				_fm_yc = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "fm_cc")]
		public byte FemaleChildbirths {
			get {
				return _fm_cc;
			}
			set {
				_fm_cc = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "fm_rglc")]
		public byte FemaleArtificialAbortions {
			get {
				return _fm_rglc;
			}
			set {
				_fm_rglc = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "fm_zrlc")]
		public byte FemaleNaturalAbortions {
			get {
				return _fm_zrlc;
			}
			set {
				_fm_zrlc = value;
			}
		}
		/// <summary>
		/// Like every DateTime here, this starts at
		/// eroStandComm.DefaultValue.DefaultValueForNullDate when the object is constructed. After
		/// deserialization, a missing element leaves it at DateTime.MinValue instead.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "fm_mcyj")]
		public global::System.DateTime FemaleLastMenstruation {
			get {
				return _fm_mcyj;
			}
			set {
				_fm_mcyj = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "fm_byfs")]
		public string FemaleContraceptionMethod {
			get {
				return _fm_byfs;
			}
			set {
				_fm_byfs = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "fm_byfs_qt")]
		public string FemaleContraceptionOther {
			get {
				return _fm_byfs_qt;
			}
			set {
				_fm_byfs_qt = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "fm_byfs_kssj")]
		public global::System.DateTime FemaleContraceptionStartDate {
			get {
				return _fm_byfs_kssj;
			}
			set {
				_fm_byfs_kssj = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "fm_byfs_blqk")]
		public string FemaleContraceptionNotes {
			get {
				return _fm_byfs_blqk;
			}
			set {
				_fm_byfs_blqk = value;
			}
		}
		/// <summary>
		/// The two children counts are separate bytes serialized as fm_zns_n and fm_zns_v. Neither
		/// is checked against the other.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "fm_zns_n")]
		public byte FemaleChildrenCountPrimary {
			get {
				return _fm_zns_n;
			}
			set {
				_fm_zns_n = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "fm_zns_v")]
		public byte FemaleChildrenCountSecondary {
			get {
				return _fm_zns_v;
			}
			set {
				_fm_zns_v = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jkzk")]
		public string HealthStatus {
			get {
				return _jkzk;
			}
			set {
				_jkzk = value;
			}
		}
		
	}
	/// <summary>
	/// Uses the same contract namespace as PersonBasicLogEntry, with its own contract name
	/// rz_sj_lafnb_ttzl. Without Order values, DataContractSerializer writes members sorted by wire
	/// name rather than in declaration order.
	/// </summary>
	[global::System.Runtime.Serialization.DataContractAttribute(Name = "rz_sj_lafnb_ttzl", Namespace = "http://schemas.datacontract.org/2004/07/db")]
	public class TopicLogEntry {
		
		/// <summary>
		///日志ID: 日志ID
		///</summary>
		private string _rzid = string.Empty;
		/// <summary>
		///操作员ID: 操作员ID
		///</summary>
		private string _czyid = string.Empty;
		/// <summary>
		///操作员姓名: 操作员姓名
		///</summary>
		private string _czyxm = string.Empty;
		/// <summary>
		///日期: 日期
		///</summary>
		private global::System.DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		///日志状态: 日志状态
		///</summary>
		private string _status = string.Empty;
		/// <summary>
		///日志备注: 日志备注
		///</summary>
		private string _rzbz = string.Empty;
		/// <summary>
		///用户ID: 用户ID
		///</summary>
		private string _yhid = string.Empty;
		/// <summary>
		///数据ID: 数据ID
		///</summary>
		private string _sjid = string.Empty;
		/// <summary>
		///名称: 名称
		///</summary>
		private string _mc = string.Empty;
		/// <summary>
		///编号: 编号
		///</summary>
		private string _bh = string.Empty;
		/// <summary>
		///负责人: 负责人
		///</summary>
		private string _fzr = string.Empty;
		/// <summary>
		///联系电话: 联系电话
		///</summary>
		private string _lxdh = string.Empty;
		/// <summary>
		///创建日期: 创建日期
		///</summary>
		private global::System.DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		///创建操作员ID: 创建操作员ID
		///</summary>
		private string _cjczyid = string.Empty;
		/// <summary>
		///创建操作员姓名: 创建操作员姓名
		///</summary>
		private string _cjczyxm = string.Empty;
		/// <summary>
		///状态: 状态
		///</summary>
		private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// Deletion operator ID, name and time, set independently and not tied to _zt.
		/// </summary>
		private string _scczyid = string.Empty;
		private string _scczyxm = string.Empty;
		private global::System.DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		///所属单位ID: 所属单位ID
		///</summary>
		private string _dwid = string.Empty;
		/// <summary>
		///更新操作员ID: 更新操作员ID
		///</summary>
		private string _gxczyid = string.Empty;
		/// <summary>
		///更新操作员姓名: 更新操作员姓名
		///</summary>
		private string _gxczyxm = string.Empty;
		/// <summary>
		///更新日期: 更新日期
		///</summary>
		private global::System.DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		///地区ID: 地区ID
		///</summary>
		private string _dqid = string.Empty;
		/// <summary>
		///地区名称: 地区名称
		///</summary>
		private string _dqmc = string.Empty;
		/// <summary>
		/// _ttlb backs TopicCategory (wire name ttlb), a free string with no fixed value set here.
		/// </summary>
		private string _ttlb = string.Empty;
		/// <summary>
		/// _jdrs, _jcrs and _hbrs are three independent int counts. Nothing checks that they are
		/// non-negative or that one does not exceed another.
		/// </summary>
		private int _jdrs = eroStandComm.DefaultValue.DefaultValueForInt;
		private int _jcrs = eroStandComm.DefaultValue.DefaultValueForInt;
		private int _hbrs = eroStandComm.DefaultValue.DefaultValueForInt;
		/// <summary>
		///最后修改时间: 最后修改时间
		///</summary>
		private global::System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		///版本号: 版本号
		///</summary>
		private global::System.DateTime _bbh = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// _yyrq backs ApplyDate (wire name yyrq) and starts at the same null-date default as the
		/// other dates.
		/// </summary>
		private global::System.DateTime _yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		///来源: 来源
		///</summary>
		private string _ly = string.Empty;
	
		/// <summary>
		/// The first seven members repeat PersonBasicLogEntry's log header with the same wire
		/// names. The classes share no base type, so changing the header in one class leaves the
		/// others untouched.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "rzid")]
		public string LogId {
			get {
				return _rzid;
			}
			set {
				_rzid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "czyid")]
		public string OperatorId {
			get {
				return _czyid;
			}
			set {
				_czyid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "czyxm")]
		public string OperatorName {
			get {
				return _czyxm;
			}
			set {
				_czyxm = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "rq")]
		public global::System.DateTime LogDate {
			get {
				return _rq;
			}
			set {
				_rq = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute()]
		public string status {
			get {
				return _status;
			}
			set {
				_status = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "rzbz")]
		public string LogNote {
			get {
				return _rzbz;
			}
			set {
				_rzbz = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "yhid")]
		public string UserId {
			get {
				return _yhid;
			}
			set {
				_yhid = value;
			}
		}
		/// <summary>
		/// DataId serializes as sjid. This class has no person ID field; sjid is its only data
		/// reference.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "sjid")]
		public string DataId {
			get {
				return _sjid;
			}
			set {
				_sjid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "mc")]
		public string Name {
			get {
				return _mc;
			}
			set {
				_mc = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "bh")]
		public string Code {
			get {
				return _bh;
			}
			set {
				_bh = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "fzr")]
		public string ResponsiblePerson {
			get {
				return _fzr;
			}
			set {
				_fzr = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "lxdh")]
		public string ContactPhone {
			get {
				return _lxdh;
			}
			set {
				_lxdh = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "cjrq")]
		public global::System.DateTime CreatedDate {
			get {
				return _cjrq;
			}
			set {
				_cjrq = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "cjczyid")]
		public string CreatedByOperatorId {
			get {
				return _cjczyid;
			}
			set {
				_cjczyid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "cjczyxm")]
		public string CreatedByOperatorName {
			get {
				return _cjczyxm;
			}
			set {
				_cjczyxm = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "zt")]
		public byte RecordState {
			get {
				return _zt;
			}
			set {
				_zt = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "scczyid")]
		public string DeletedByOperatorId {
			get {
				return _scczyid;
			}
			set {
				_scczyid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "scczyxm")]
		public string DeletedByOperatorName {
			get {
				return _scczyxm;
			}
			set {
				_scczyxm = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "scrq")]
		public global::System.DateTime DeletedDate {
			get {
				return _scrq;
			}
			set {
				_scrq = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "dwid")]
		public string UnitId {
			get {
				return _dwid;
			}
			set {
				_dwid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "gxczyid")]
		public string UpdatedByOperatorId {
			get {
				return _gxczyid;
			}
			set {
				_gxczyid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "gxczyxm")]
		public string UpdatedByOperatorName {
			get {
				return _gxczyxm;
			}
			set {
				_gxczyxm = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "gxrq")]
		public global::System.DateTime UpdatedDate {
			get {
				return _gxrq;
			}
			set {
				_gxrq = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "dqid")]
		public string RegionId {
			get {
				return _dqid;
			}
			set {
				_dqid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "dqmc")]
		public string RegionName {
			get {
				return _dqmc;
			}
			set {
				_dqmc = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "ttlb")]
		public string TopicCategory {
			get {
				return _ttlb;
			}
			set {
				_ttlb = value;
			}
		}
		/// <summary>
		/// ReportedCount, CheckedCount and RespondedCount are plain ints. Any totals or ratios are
		/// computed outside this class.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jdrs")]
		public int ReportedCount {
			get {
				return _jdrs;
			}
			set {
				_jdrs = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "jcrs")]
		public int CheckedCount {
			get {
				return _jcrs;
			}
			set {
				_jcrs = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "hbrs")]
		public int RespondedCount {
			get {
				return _hbrs;
			}
			set {
				_hbrs = value;
			}
		}
		/// <summary>
		/// Serialized under its raw name last_modified, separate from VersionDate and UpdatedDate.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute()]
		public global::System.DateTime last_modified {
			get {
				return _last_modified;
			}
			set {
				_last_modified = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "bbh")]
		public global::System.DateTime VersionDate {
			get {
				return _bbh;
			}
			set {
				_bbh = value;
			}
		}
		/// <summary>
		/// ApplyDate serializes as yyrq.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "yyrq")]
		public global::System.DateTime ApplyDate {
			get {
				return _yyrq;
			}
			set {
				_yyrq = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "ly")]
		public string Source {
			get {
				return _ly;
			}
			set {
				_ly = value;
			}
		}
		
	}
	/// <summary>
	/// With no Name set, the contract name is the class name rz_sj_lasc_barcode itself. Renaming
	/// this class changes the serialized root name, which the two classes above avoid by naming
	/// their contracts.
	/// </summary>
	[global::System.Runtime.Serialization.DataContractAttribute(Namespace = "http://schemas.datacontract.org/2004/07/db")]
	public class rz_sj_lasc_barcode {
		
		/// <summary>
		///日志ID: 日志ID
		///</summary>
		private string _rzid = string.Empty;
		/// <summary>
		///操作员ID: 操作员ID
		///</summary>
		private string _czyid = string.Empty;
		/// <summary>
		///操作员姓名: 操作员姓名
		///</summary>
		private string _czyxm = string.Empty;
		/// <summary>
		///日期: 日期
		///</summary>
		private global::System.DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		///日志状态: 日志状态
		///</summary>
		private string _status = string.Empty;
		/// <summary>
		///日志备注: 日志备注
		///</summary>
		private string _rzbz = string.Empty;
		/// <summary>
		///用户ID: 用户ID
		///</summary>
		private string _yhid = string.Empty;
		/// <summary>
		///数据ID: 数据ID
		///</summary>
		private string _sjid = string.Empty;
		/// <summary>
		/// _djid, _djrq, _djr and _djrid back RegistrationId, RegistrationDate, RegistrarName and
		/// djrid. Of these, only djrid keeps its raw property name on the wire.
		/// </summary>
		private string _djid = string.Empty;
		/// <summary>
		///条码: 条码
		///</summary>
		private string _barCode = string.Empty;
		/// <summary>
		///条码类型: 条码类型
		///</summary>
		private string _barCodeType = string.Empty;
		/// <summary>
		/// Starts at the null-date default, like _rq and _last_modified, and is not set from either
		/// of them.
		/// </summary>
		private global::System.DateTime _djrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _djr = string.Empty;
		private string _djrid = string.Empty;
		/// <summary>
		///所属单位ID: 所属单位ID
		///</summary>
		private string _dwid = string.Empty;
		/// <summary>
		///状态: 状态
		///</summary>
		private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		///最后修改时间: 最后修改时间
		///</summary>
		private global::System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
	
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "rzid")]
		public string LogId {
			get {
				return _rzid;
			}
			set {
				_rzid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "czyid")]
		public string OperatorId {
			get {
				return _czyid;
			}
			set {
				_czyid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "czyxm")]
		public string OperatorName {
			get {
				return _czyxm;
			}
			set {
				_czyxm = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "rq")]
		public global::System.DateTime LogDate {
			get {
				return _rq;
			}
			set {
				_rq = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute()]
		public string status {
			get {
				return _status;
			}
			set {
				_status = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "rzbz")]
		public string LogNote {
			get {
				return _rzbz;
			}
			set {
				_rzbz = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "yhid")]
		public string UserId {
			get {
				return _yhid;
			}
			set {
				_yhid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "sjid")]
		public string DataId {
			get {
				return _sjid;
			}
			set {
				_sjid = value;
			}
		}
		/// <summary>
		/// RegistrationId serializes as djid. It is separate from DataId, and nothing links the
		/// two.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "djid")]
		public string RegistrationId {
			get {
				return _djid;
			}
			set {
				_djid = value;
			}
		}
		/// <summary>
		/// barCode and barCodeType have no Name, so they serialize as barCode and barCodeType. The
		/// casing is part of the wire contract.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute()]
		public string barCode {
			get {
				return _barCode;
			}
			set {
				_barCode = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute()]
		public string barCodeType {
			get {
				return _barCodeType;
			}
			set {
				_barCodeType = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "djrq")]
		public global::System.DateTime RegistrationDate {
			get {
				return _djrq;
			}
			set {
				_djrq = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "djr")]
		public string RegistrarName {
			get {
				return _djr;
			}
			set {
				_djr = value;
			}
		}
		/// <summary>
		/// No Name, so this serializes as djrid, the ID partner of RegistrarName (wire name djr).
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute()]
		public string djrid {
			get {
				return _djrid;
			}
			set {
				_djrid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "dwid")]
		public string UnitId {
			get {
				return _dwid;
			}
			set {
				_dwid = value;
			}
		}
		[global::System.Runtime.Serialization.DataMemberAttribute(Name = "zt")]
		public byte RecordState {
			get {
				return _zt;
			}
			set {
				_zt = value;
			}
		}
		/// <summary>
		/// Last member, serialized as last_modified. This class has no VersionDate, so this is its
		/// only modification timestamp.
		/// </summary>
		[global::System.Runtime.Serialization.DataMemberAttribute()]
		public global::System.DateTime last_modified {
			get {
				return _last_modified;
			}
			set {
				_last_modified = value;
			}
		}
		
	}
}
#pragma warning restore 1591
