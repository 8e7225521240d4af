/*
 * Holds one inpatient follow-up record as a serializable data contract. It contains link keys
 * (UserId, EventId, ArchiveId, PersonId), many free-text clinical and cost entries, the visit
 * itself, and a record of who created, updated and deleted it. Every DataMember property is a
 * direct get and set over a private field, so the class enforces no rules. Callers set each field
 * explicitly, including the audit fields. String fields start as string.Empty, and dates start at
 * DefaultValue.DefaultValueForNullDate.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
 
namespace Database
{
	 /// <summary>
	 /// With DataContractSerializer, members are matched by property name and, with no Order given,
	 /// written alphabetically. That serializer does not run constructors or field initializers
	 /// when reading, so members missing from the payload come back null or default instead of
	 /// string.Empty.
	 /// </summary>
	 [DataContract ]
	public class InpatientFollowUpRegistration
	{
		#region 构造函数
		public InpatientFollowUpRegistration()
		{
		}
		#endregion
		
		#region 公共属性
		private string _yhid  = string.Empty;//用户ID
		private string _sjid  = string.Empty;//事件序号
		private string _daid  = string.Empty;//档案ID
		private string _grid  = string.Empty;//个人ID
		/// <summary>
		/// RecordDate and RecordPeriod are stored separately as a date and a string. Nothing here
		/// derives one from the other or checks the string's format.
		/// </summary>
		private DateTime _mcyj  = DefaultValue.DefaultValueForNullDate;
		private string _mcyjzq  = string.Empty;//每次预警周期
		private string _fyys  = string.Empty;
		private string _fyff  = string.Empty;
		private string _jsrl  = string.Empty;
		private string _yssc  = string.Empty;
		private string _zfxy  = string.Empty;
		private string _brxy  = string.Empty;
		private string _zfyj  = string.Empty;
		private string _bryj  = string.Empty;
		private string _jcydys  = string.Empty;
		/// <summary>
		/// _qtydys, _qtzz, _qtzyjg, _qtjg, _qtqk and _bc_qtqk are each an independent string.
		/// Nothing in this class clears or validates them when any other field changes.
		/// </summary>
		private string _qtydys  = string.Empty;//其他
		private string _fyyw  = string.Empty;
		private string _ywmc  = string.Empty;
		private string _tjhzz  = string.Empty;
		private string _qtzz  = string.Empty;//其他
		private string _zrzyjg  = string.Empty;
		private string _qtzyjg  = string.Empty;//其他
		private string _qtjg  = string.Empty;//其他
		private string _qtqk  = string.Empty;//其他
		private string _nrssy  = string.Empty;
		private string _bcjcjg  = string.Empty;
		private string _bc_qtqk  = string.Empty;//其他
		/// <summary>
		/// Each status and detail pair (HospitalizationStatus and HospitalizationDetail, CostStatus
		/// and CostDetail, ExamNurse and ExamNurseDetail) is two separate strings. The detail is
		/// not cleared or checked when its status changes.
		/// </summary>
		private string _hbqk  = string.Empty;
		private string _hbqk_mx  = string.Empty;
		private string _fyqk  = string.Empty;
		private string _fyqk_mx  = string.Empty;
		private string _jcyhys  = string.Empty;
		private string _jcyhys_mx  = string.Empty;
		private string _jkjcpj  = string.Empty;
		/// <summary>
		/// The visit is described by its date, institution ID and name, and doctor ID and name.
		/// Each is set separately, and no lookup keeps a name in step with its ID.
		/// </summary>
		private DateTime _sfrq  = DefaultValue.DefaultValueForNullDate;//随访日期
		private string _sfjgid  = string.Empty;//随访机构ID
		private string _sfjgmc  = string.Empty;//随访机构名称
		private string _sfysid  = string.Empty;//随访医生ID
		private string _sfys  = string.Empty;//随访医师
		/// <summary>
		/// The audit fields fall into three groups (created, updated, deleted), each a date plus an
		/// operator name and ID. No setter fills them in, and none of them touches last_modified,
		/// so callers must set the matching group and last_modified together.
		/// </summary>
		private DateTime _cjrq  = DefaultValue.DefaultValueForNullDate;//创建日期
		private string _cjczyxm  = string.Empty;//创建人姓名
		private string _cjczyid  = string.Empty;//创建人ID
		private DateTime _gxrq  = DefaultValue.DefaultValueForNullDate;//修改日期
		private string _gxczyxm  = string.Empty;//修改者/操作人姓名
		private string _gxczyid  = string.Empty;//修改者索引值
		/// <summary>
		/// The deletion fields sit beside Status, and nothing in this class ties a deletion date to
		/// a Status value. The caller must set both consistently.
		/// </summary>
		private DateTime _scrq  = DefaultValue.DefaultValueForNullDate;//删除日期
		private string _scczyid  = string.Empty;//删除者/操作人索引值
		private string _scczyxm  = string.Empty;//删除者/操作人姓名
		/// <summary>
		/// A byte with no enum or range check, so any value from 0 to 255 is accepted.
		/// </summary>
		private byte _zt  = DefaultValue.DefaultValueForByte;//状态
		private string _dwid  = string.Empty;//单位ID
		private DateTime _last_modified  = DefaultValue.DefaultValueForNullDate;//最后修改时间
		/// <summary>
		/// Declared last, these back VisitAgreement and VisitReason. Because members are serialized
		/// alphabetically, their position here has no effect on the wire order.
		/// </summary>
		private string _sfhy  = string.Empty;
		private string _sfyy  = string.Empty;
		#endregion
		
		#region 公共方法
		
		[DataMember]
		public string UserId
		{
		   get{return _yhid;}
		   set{_yhid = value;}
		}
		
		[DataMember]
		public string EventId
		{
		   get{return _sjid;}
		   set{_sjid = value;}
		}
		
		[DataMember]
		public string ArchiveId
		{
		   get{return _daid;}
		   set{_daid = value;}
		}
		
		[DataMember]
		public string PersonId
		{
		   get{return _grid;}
		   set{_grid = value;}
		}
		
		[DataMember]
		public DateTime RecordDate
		{
		   get{return _mcyj;}
		   set{_mcyj = value;}
		}
		
		[DataMember]
		public string RecordPeriod
		{
		   get{return _mcyjzq;}
		   set{_mcyjzq = value;}
		}
		
		/// <summary>
		/// The fee and payment entries (FeeDoctor, FeeMethod, SettlementRecord, PaidOwnExpense,
		/// PaidOpinion) are all strings. Any amounts or choices arrive as text with no parsing or
		/// range check here.
		/// </summary>
		[DataMember]
		public string FeeDoctor
		{
		   get{return _fyys;}
		   set{_fyys = value;}
		}
		
		[DataMember]
		public string FeeMethod
		{
		   get{return _fyff;}
		   set{_fyff = value;}
		}
		
		[DataMember]
		public string SettlementRecord
		{
		   get{return _jsrl;}
		   set{_jsrl = value;}
		}
		
		[DataMember]
		public string DoctorSignature
		{
		   get{return _yssc;}
		   set{_yssc = value;}
		}
		
		[DataMember]
		public string PaidOwnExpense
		{
		   get{return _zfxy;}
		   set{_zfxy = value;}
		}
		
		[DataMember]
		public string PatientAgreement
		{
		   get{return _brxy;}
		   set{_brxy = value;}
		}
		
		[DataMember]
		public string PaidOpinion
		{
		   get{return _zfyj;}
		   set{_zfyj = value;}
		}
		
		[DataMember]
		public string PatientOpinion
		{
		   get{return _bryj;}
		   set{_bryj = value;}
		}
		
		[DataMember]
		public string ExamDoctors
		{
		   get{return _jcydys;}
		   set{_jcydys = value;}
		}
		
		[DataMember]
		public string OtherDoctors
		{
		   get{return _qtydys;}
		   set{_qtydys = value;}
		}
		
		[DataMember]
		public string FeeDrugs
		{
		   get{return _fyyw;}
		   set{_fyyw = value;}
		}
		
		[DataMember]
		public string DrugName
		{
		   get{return _ywmc;}
		   set{_ywmc = value;}
		}
		
		[DataMember]
		public string ComorbidityRecord
		{
		   get{return _tjhzz;}
		   set{_tjhzz = value;}
		}
		
		[DataMember]
		public string OtherDiseases
		{
		   get{return _qtzz;}
		   set{_qtzz = value;}
		}
		
		[DataMember]
		public string ResponsibleOrgan
		{
		   get{return _zrzyjg;}
		   set{_zrzyjg = value;}
		}
		
		[DataMember]
		public string OtherOrgan
		{
		   get{return _qtzyjg;}
		   set{_qtzyjg = value;}
		}
		
		[DataMember]
		public string OtherResult
		{
		   get{return _qtjg;}
		   set{_qtjg = value;}
		}
		
		[DataMember]
		public string OtherCondition
		{
		   get{return _qtqk;}
		   set{_qtqk = value;}
		}
		
		/// <summary>
		/// The property keeps the field's lowercase name, so nrssy is also the name used on the
		/// wire.
		/// </summary>
		[DataMember]
		public string nrssy
		{
		   get{return _nrssy;}
		   set{_nrssy = value;}
		}
		
		[DataMember]
		public string SupplementExamResult
		{
		   get{return _bcjcjg;}
		   set{_bcjcjg = value;}
		}
		
		[DataMember]
		public string SupplementOtherCondition
		{
		   get{return _bc_qtqk;}
		   set{_bc_qtqk = value;}
		}
		
		[DataMember]
		public string HospitalizationStatus
		{
		   get{return _hbqk;}
		   set{_hbqk = value;}
		}
		
		[DataMember]
		public string HospitalizationDetail
		{
		   get{return _hbqk_mx;}
		   set{_hbqk_mx = value;}
		}
		
		[DataMember]
		public string CostStatus
		{
		   get{return _fyqk;}
		   set{_fyqk = value;}
		}
		
		[DataMember]
		public string CostDetail
		{
		   get{return _fyqk_mx;}
		   set{_fyqk_mx = value;}
		}
		
		[DataMember]
		public string ExamNurse
		{
		   get{return _jcyhys;}
		   set{_jcyhys = value;}
		}
		
		[DataMember]
		public string ExamNurseDetail
		{
		   get{return _jcyhys_mx;}
		   set{_jcyhys_mx = value;}
		}
		
		[DataMember]
		public string HealthExamEvaluation
		{
		   get{return _jkjcpj;}
		   set{_jkjcpj = value;}
		}
		
		[DataMember]
		public DateTime VisitDate
		{
		   get{return _sfrq;}
		   set{_sfrq = value;}
		}
		
		[DataMember]
		public string VisitInstitutionId
		{
		   get{return _sfjgid;}
		   set{_sfjgid = value;}
		}
		
		[DataMember]
		public string VisitInstitutionName
		{
		   get{return _sfjgmc;}
		   set{_sfjgmc = value;}
		}
		
		[DataMember]
		public string sfysid
		{
		   get{return _sfysid;}
		   set{_sfysid = value;}
		}
		
		[DataMember]
		public string VisitDoctor
		{
		   get{return _sfys;}
		   set{_sfys = value;}
		}
		
		[DataMember]
		public DateTime CreatedDate
		{
		   get{return _cjrq;}
		   set{_cjrq = value;}
		}
		
		[DataMember]
		public string CreatedByName
		{
		   get{return _cjczyxm;}
		   set{_cjczyxm = value;}
		}
		
		[DataMember]
		public string CreatedById
		{
		   get{return _cjczyid;}
		   set{_cjczyid = value;}
		}
		
		[DataMember]
		public DateTime UpdatedDate
		{
		   get{return _gxrq;}
		   set{_gxrq = value;}
		}
		
		[DataMember]
		public string UpdatedByName
		{
		   get{return _gxczyxm;}
		   set{_gxczyxm = value;}
		}
		
		[DataMember]
		public string UpdatedById
		{
		   get{return _gxczyid;}
		   set{_gxczyid = value;}
		}
		
		[DataMember]
		public DateTime DeletedDate
		{
		   get{return _scrq;}
		   set{_scrq = value;}
		}
		
		[DataMember]
		public string DeletedById
		{
		   get{return _scczyid;}
		   set{_scczyid = value;}
		}
		
		[DataMember]
		public string DeletedByName
		{
		   get{return _scczyxm;}
		   set{_scczyxm = value;}
		}
		
		[DataMember]
		public byte Status
		{
		   get{return _zt;}
		   set{_zt = value;}
		}
		
		[DataMember]
		public string UnitId
		{
		   get{return _dwid;}
		   set{_dwid = value;}
		}
		
		[DataMember]
		public DateTime last_modified
		{
		   get{return _last_modified;}
		   set{_last_modified = value;}
		}
		
		[DataMember]
		public string VisitAgreement
		{
		   get{return _sfhy;}
		   set{_sfhy = value;}
		}
		
		[DataMember]
		public string VisitReason
		{
		   get{return _sfyy;}
		   set{_sfyy = value;}
		}
		
		#endregion
	}
}
