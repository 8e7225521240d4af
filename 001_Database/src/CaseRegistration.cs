using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database {
	/// <summary>
	/// Every property marked DataMember is serialized under its property name, so renaming a
	/// property changes the contract and breaks peers that still use the old name. No Order is set,
	/// so members are written in alphabetical order of those names.
	/// </summary>
	[DataContract]
	public class CaseRegistration{ 
		#region 成员变量

		/// <summary>
		/// DataContractSerializer does not run field initializers or the constructor when it
		/// deserializes. A member missing from the incoming data is left at the CLR default (null,
		/// DateTime.MinValue, 0, false), not at the values set here.
		/// </summary>
		private string _zaid=string.Empty;
		private string _grid=string.Empty;
		/// <summary>
		/// DateTime members start at DefaultValue.DefaultValueForNullDate, so code that tests for
		/// "no date" should compare against that constant. After deserialization a missing date is
		/// DateTime.MinValue instead, so such code has to handle both.
		/// </summary>
		private DateTime _jdsj=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Age is a byte, so it only holds 0 to 255. A larger value must be rejected before it is
		/// assigned, because a checked conversion throws and an unchecked one wraps.
		/// </summary>
		private byte _nl=DefaultValue.DefaultValueForByte;
		private string _jddwid=string.Empty;
		private string _jddwmc=string.Empty;
		private string _jdr=string.Empty;
		private string _jhr_xm=string.Empty;
		private string _jhr_gx=string.Empty;
		private string _jhr_jtzz_dqmc=string.Empty;
		private string _jhr_jtzz_dqid=string.Empty;
		private string _jhr_jtzz_mx=string.Empty;
		private string _jhr_lxdh=string.Empty;
		private string _cun_lxr=string.Empty;
		private string _cun_lxrdh=string.Empty;
		/// <summary>
		/// Boolean flags have no "not answered" state. False means both "no" and "never set".
		/// </summary>
		private bool _zqtys=false;
		private string _zqtys_qz=string.Empty;
		private DateTime _zqtys_qzsj=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The onset date is held as three separate parts, not as one DateTime, so a partially
		/// known date can be stored. For example, year 2010 with month and day left at their
		/// defaults. Each part may independently hold its default value.
		/// </summary>
		private int _ccfbsj_nn=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// Month and day are bytes with no range check. A value such as 13 or 32 is stored as is,
		/// so build a DateTime from these parts only after validating them.
		/// </summary>
		private byte _ccfbsj_yy=DefaultValue.DefaultValueForByte;
		private byte _ccfbsj_rr=DefaultValue.DefaultValueForByte;
		private string _jwzz=string.Empty;
		private string _jwzl_mz=string.Empty;
		/// <summary>
		/// The first-treatment date is split into year, month and day for the same reason as the
		/// onset date. Only some of the parts may be filled.
		/// </summary>
		private int _jwzl_mz_sczl_nn=DefaultValue.DefaultValueForInt;
		private byte _jwzl_mz_sczl_yy=DefaultValue.DefaultValueForByte;
		private byte _jwzl_mz_sczl_rr=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// The hospitalization count is a byte, so counts above 255 cannot be represented.
		/// </summary>
		private byte _jwzl_zy_cs=DefaultValue.DefaultValueForByte;
		private string _zdqk_zd=string.Empty;
		private string _zdqk_qzyymc=string.Empty;
		/// <summary>
		/// The signing date is a full DateTime. Any display format, such as a year-month-day text
		/// form, is applied where the value is shown, not here.
		/// </summary>
		private DateTime _zdqk_qzsj=DefaultValue.DefaultValueForNullDate;
		private string _zjzl_xg=string.Empty;
		private string _yx=string.Empty;
		private string _gsqk=string.Empty;
		private string _jjzk=string.Empty;
		private string _zkysyj=string.Empty;
		private DateTime _tbsj=DefaultValue.DefaultValueForNullDate;
		private bool _dxtz_yy=false;
		private bool _dxtz_bjzs=false;
		private bool _zg=false;
		private string _zg_yy=string.Empty;
		private DateTime _zg_rq=DefaultValue.DefaultValueForNullDate;
		private string _zg_dwmc=string.Empty;
		private string _zg_ysxm=string.Empty;
		private bool _ja=false;
		private DateTime _ja_rq=DefaultValue.DefaultValueForNullDate;
		private string _ja_yy=string.Empty;
		private string _ja_dwmc=string.Empty;
		private string _ja_ysxm=string.Empty;
		/// <summary>
		/// Status is a raw byte with no enumeration. Its meaning is decided by the code that reads
		/// and writes it.
		/// </summary>
		private byte _zt=DefaultValue.DefaultValueForByte;
		private string _dwid=string.Empty;
		/// <summary>
		/// This version member is a DateTime, not a counter. Comparing two versions means comparing
		/// timestamps.
		/// </summary>
		private DateTime _bbh=DefaultValue.DefaultValueForNullDate;
		private DateTime _cjrq=DefaultValue.DefaultValueForNullDate;
		private string _cjczyxm=string.Empty;
		private DateTime _gxrq=DefaultValue.DefaultValueForNullDate;
		private string _gxczyxm=string.Empty;
		/// <summary>
		/// The deletion date, deleting operator id and deleting operator name travel together. A
		/// record with these left at their defaults has not been marked deleted by these members.
		/// </summary>
		private DateTime _scrq=DefaultValue.DefaultValueForNullDate;
		private string _scczyid=string.Empty;
		private string _scczyxm=string.Empty;
		private string _jqid=string.Empty;
		/// <summary>
		/// last_modified keeps its lower-case member name. Because the property name is the
		/// serialized name, changing its casing changes the contract.
		/// </summary>
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The sync flag starts false on construction and after deserialization when it is absent.
		/// Such a record therefore counts as not yet synced.
		/// </summary>
		private bool _tb_ysc=false;
		private string _hb=string.Empty;
		private string _jyqk=string.Empty;
		/// <summary>
		/// This decimal starts at DefaultValue.DefaultValueForDecimal, not necessarily zero. Treat
		/// that constant as "not entered" before doing arithmetic with it.
		/// </summary>
		private decimal _zlwzl=DefaultValue.DefaultValueForDecimal;
		#endregion

		#region 构造函数

		/// <summary>
		/// The parameterless constructor leaves every member at the defaults above. Serializers
		/// that need a public default constructor rely on it, but DataContractSerializer itself
		/// bypasses it.
		/// </summary>
		public CaseRegistration(){}
		#endregion

		#region 属性

		/// <summary>
		/// <para>字段名:zaid guid;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string ArchiveId{
			// All properties are plain pass-through accessors with no validation, trimming or null
			// checks. A null assigned to a string property is stored and serialized as null,
			// replacing the empty-string default.
			get{ return _zaid; }
			set{ _zaid=value;}
		}
		/// <summary>
		/// <para>字段名:grid;</para>
		/// <para>描述：个案GUID</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string ResidentId{
			get{ return _grid; }
			set{ _grid=value;}
		}
		/// <summary>
		/// <para>字段名:jdsj datetime;</para>
		/// <para>描述：精神病鉴定表格-鉴定时间</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public DateTime RegistrationTime{
			// The registration time is one full DateTime, while the onset and first-treatment
			// dates are split into parts. The two styles must not be mixed when comparing them.
			get{ return _jdsj; }
			set{ _jdsj=value;}
		}
		/// <summary>
		/// <para>字段名:nl byte;</para>
		/// <para>描述：精神病鉴定表格-年龄(岁)遵医嘱测量年龄</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public byte Age{
			get{ return _nl; }
			set{ _nl=value;}
		}
		/// <summary>
		/// <para>字段名:jddwid;</para>
		/// <para>描述：精神病鉴定表格-鉴定单位ID，用于确定基卫系统哪个用户添加的本表格，并将本认真添加到用户个案表格管理中</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string jddwid{
			get{ return _jddwid; }
			set{ _jddwid=value;}
		}
		/// <summary>
		/// <para>字段名:jddwmc;</para>
		/// <para>描述：精神病鉴定表格-鉴定单位名称</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string RegistrationUnitName{
			get{ return _jddwmc; }
			set{ _jddwmc=value;}
		}
		/// <summary>
		/// <para>字段名:jdr;</para>
		/// <para>描述：精神病鉴定表格-鉴定人</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string Registrar{
			get{ return _jdr; }
			set{ _jdr=value;}
		}
		/// <summary>
		/// <para>字段名:jhr_xm;</para>
		/// <para>描述：精神病鉴定表格-监护人姓名</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string GuardianName{
			get{ return _jhr_xm; }
			set{ _jhr_xm=value;}
		}
		/// <summary>
		/// <para>字段名:jhr_gx;</para>
		/// <para>描述：精神病鉴定表格-监护人关系</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string GuardianRelation{
			get{ return _jhr_gx; }
			set{ _jhr_gx=value;}
		}
		/// <summary>
		/// <para>字段名:jhr_jtzz_dqmc;</para>
		/// <para>描述：精神病鉴定表格-监护人家庭住址地区名称</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string GuardianHomeRegion{
			get{ return _jhr_jtzz_dqmc; }
			set{ _jhr_jtzz_dqmc=value;}
		}
		/// <summary>
		/// <para>字段名:jhr_jtzz_dqid;</para>
		/// <para>描述：精神病鉴定表格-监护人家庭住址地区ID</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string GuardianHomeRegionId{
			get{ return _jhr_jtzz_dqid; }
			set{ _jhr_jtzz_dqid=value;}
		}
		/// <summary>
		/// <para>字段名:jhr_jtzz_mx;</para>
		/// <para>描述：精神病鉴定表格-监护人家庭住址门牌号</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string GuardianHomeAddress{
			get{ return _jhr_jtzz_mx; }
			set{ _jhr_jtzz_mx=value;}
		}
		/// <summary>
		/// <para>字段名:jhr_lxdh;</para>
		/// <para>描述：精神病鉴定表格-监护人联系电话</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string GuardianPhone{
			get{ return _jhr_lxdh; }
			set{ _jhr_lxdh=value;}
		}
		/// <summary>
		/// <para>字段名:cun_lxr;</para>
		/// <para>描述：精神病鉴定表格-村里联系人</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string VillageContact{
			get{ return _cun_lxr; }
			set{ _cun_lxr=value;}
		}
		/// <summary>
		/// <para>字段名:cun_lxrdh;</para>
		/// <para>描述：精神病鉴定表格-村里联系人电话</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string VillageContactPhone{
			get{ return _cun_lxrdh; }
			set{ _cun_lxrdh=value;}
		}
		/// <summary>
		/// <para>字段名:zqtys;</para>
		/// <para>描述：精神病鉴定表格-自觉病态</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public bool ConsentSigned{
			get{ return _zqtys; }
			set{ _zqtys=value;}
		}
		/// <summary>
		/// <para>字段名:zqtys_qz;</para>
		/// <para>描述：精神病鉴定表格-自觉病态签字</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string ConsentSignerName{
			get{ return _zqtys_qz; }
			set{ _zqtys_qz=value;}
		}
		/// <summary>
		/// <para>字段名:zqtys_qzsj;</para>
		/// <para>描述：精神病鉴定表格-自觉病态签字时间</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public DateTime ConsentSignDate{
			get{ return _zqtys_qzsj; }
			set{ _zqtys_qzsj=value;}
		}
		/// <summary>
		/// <para>字段名:ccfbsj_nn int;</para>
		/// <para>描述：精神病鉴定表格-出诊分币时间，年</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public int OnsetYear{
			// OnsetYear is an int while month and day are bytes. Negative or far-future years are
			// accepted unchanged.
			get{ return _ccfbsj_nn; }
			set{ _ccfbsj_nn=value;}
		}
		/// <summary>
		/// <para>字段名:ccfbsj_yy byte;</para>
		/// <para>描述：精神病鉴定表格-出诊分币时间，月</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public byte OnsetMonth{
			get{ return _ccfbsj_yy; }
			set{ _ccfbsj_yy=value;}
		}
		/// <summary>
		/// <para>字段名:ccfbsj_rr byte;</para>
		/// <para>描述：精神病鉴定表格-出诊分币时间，日</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public byte OnsetDay{
			get{ return _ccfbsj_rr; }
			set{ _ccfbsj_rr=value;}
		}
		/// <summary>
		/// <para>字段名:jwzz;</para>
		/// <para>描述：精神病鉴定表格-监外住址</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string PastIllness{
			get{ return _jwzz; }
			set{ _jwzz=value;}
		}
		/// <summary>
		/// <para>字段名:jwzl_mz;</para>
		/// <para>描述：精神病鉴定表格-监外住处，住处名称</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string PastIllnessName{
			get{ return _jwzl_mz; }
			set{ _jwzl_mz=value;}
		}
		/// <summary>
		/// <para>字段名:jwzl_mz_sczl_nn int;</para>
		/// <para>描述：精神病鉴定表格-监外住处，首次住院时间，年</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public int PastIllnessDiagnosisYear{
			// The year part is an int and the month and day parts are bytes, matching the
			// onset-date layout.
			get{ return _jwzl_mz_sczl_nn; }
			set{ _jwzl_mz_sczl_nn=value;}
		}
		/// <summary>
		/// <para>字段名:jwzl_mz_sczl_yy byte;</para>
		/// <para>描述：精神病鉴定表格-监外住处，首次就诊时间，月</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public byte PastIllnessDiagnosisMonth{
			get{ return _jwzl_mz_sczl_yy; }
			set{ _jwzl_mz_sczl_yy=value;}
		}
		/// <summary>
		/// <para>字段名:jwzl_mz_sczl_rr byte;</para>
		/// <para>描述：精神病鉴定表格-监外住处，首次就诊时间，日</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public byte PastIllnessDiagnosisDay{
			get{ return _jwzl_mz_sczl_rr; }
			set{ _jwzl_mz_sczl_rr=value;}
		}
		/// <summary>
		/// <para>字段名:jwzl_zy_cs byte;</para>
		/// <para>描述：精神病鉴定表格-监外住处，住院次数</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public byte PastIllnessHospitalizationCount{
			get{ return _jwzl_zy_cs; }
			set{ _jwzl_zy_cs=value;}
		}
		/// <summary>
		/// <para>字段名:zdqk_zd;</para>
		/// <para>描述：精神病鉴定表格-诊断情况-诊断，输入示例：精神分裂症偏执性精神病</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string DiagnosisName{
			get{ return _zdqk_zd; }
			set{ _zdqk_zd=value;}
		}
		/// <summary>
		/// <para>字段名:zdqk_qzyymc;</para>
		/// <para>描述：精神病鉴定表格-诊断情况-签字医师描名称</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string DiagnosisHospitalName{
			get{ return _zdqk_qzyymc; }
			set{ _zdqk_qzyymc=value;}
		}
		/// <summary>
		/// <para>字段名:zdqk_qzsj;</para>
		/// <para>描述：精神病鉴定表格-诊断情况-签字日期,单击弹出的格式，如：2013年12月25日</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public DateTime DiagnosisDate{
			get{ return _zdqk_qzsj; }
			set{ _zdqk_qzsj=value;}
		}
		/// <summary>
		/// <para>字段名:zjzl_xg;</para>
		/// <para>描述：精神病鉴定表格-症状资料相关</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string RelatedDisease{
			get{ return _zjzl_xg; }
			set{ _zjzl_xg=value;}
		}
		/// <summary>
		/// <para>字段名:yx;</para>
		/// <para>描述：精神病鉴定表格-药物</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string Notes{
			get{ return _yx; }
			set{ _yx=value;}
		}
		/// <summary>
		/// <para>字段名:gsqk;</para>
		/// <para>描述：精神病鉴定表格-随访，公式情况：缺省值：可出示随访记录，未掌握药物情况；结果供参考时使用</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string GeneralCondition{
			get{ return _gsqk; }
			set{ _gsqk=value;}
		}
		/// <summary>
		/// <para>字段名:jjzk;</para>
		/// <para>描述：精神病鉴定表格-家庭关系及经济状况 缺省值：务农，经济磁困难；结果供参考时使用。</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string EconomicStatus{
			get{ return _jjzk; }
			set{ _jjzk=value;}
		}
		/// <summary>
		/// <para>字段名:zkysyj;</para>
		/// <para>描述：精神病鉴定表格-鉴定人意见，缺省值：符合县、区知情同意会议研究的条件；联系人表达至邻镇同意会研究的条件.因为公式计算在文本模式下运行，可能会产生卡顿、死机现象，建议供参考时使用</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public string ControlDoctorAdvice{
			get{ return _zkysyj; }
			set{ _zkysyj=value;}
		}
		/// <summary>
		/// <para>字段名:tbsj;</para>
		/// <para>描述：精神病鉴定表格-同步时间</para>
		/// <para>创建时间:2015/1/28 14:40:21</para>
		/// </summary>
		[DataMember]
		public DateTime ReportedTime{
			get{ return _tbsj; }
			set{ _tbsj=value;}
		}
		/// <summary>
		/// <para>字段名:dxtz_yy;</para>
		/// <para>描述：精神病鉴定表格-单选投资-应予</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public bool TerminationReason{
			// These two booleans are separate members. Nothing here stops both from being true at
			// once, so any rule that only one may be set must be enforced by the caller.
			get{ return _dxtz_yy; }
			set{ _dxtz_yy=value;}
		}
		/// <summary>
		/// <para>字段名:dxtz_bjzs;</para>
		/// <para>描述：精神病鉴定表格-单选投资-报经组审</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public bool TerminationRecordsSubmitted{
			get{ return _dxtz_bjzs; }
			set{ _dxtz_bjzs=value;}
		}
		/// <summary>
		/// <para>字段名:zg;</para>
		/// <para>描述：精神病鉴定表格-主管-是否不予列入保健对象</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public bool Deceased{
			// When this flag is false, the related cause, date, unit and doctor members keep their
			// defaults. They are not cleared automatically if the flag is set back to false.
			get{ return _zg; }
			set{ _zg=value;}
		}
		/// <summary>
		/// <para>字段名:zg_yy;</para>
		/// <para>描述：精神病鉴定表格-主管-原因</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public string DeathCause{
			get{ return _zg_yy; }
			set{ _zg_yy=value;}
		}
		/// <summary>
		/// <para>字段名:zg_rq;</para>
		/// <para>描述：精神病鉴定表格-主管-日期</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public DateTime DeathDate{
			get{ return _zg_rq; }
			set{ _zg_rq=value;}
		}
		/// <summary>
		/// <para>字段名:zg_dwmc;</para>
		/// <para>描述：精神病鉴定表格-主管-单位名称</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public string DeathReportUnit{
			get{ return _zg_dwmc; }
			set{ _zg_dwmc=value;}
		}
		/// <summary>
		/// <para>字段名:zg_ysxm;</para>
		/// <para>描述：精神病鉴定表格-主管-医师姓名</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public string DeathReportDoctor{
			get{ return _zg_ysxm; }
			set{ _zg_ysxm=value;}
		}
		/// <summary>
		/// <para>字段名:ja;</para>
		/// <para>描述：精神病鉴定表格-机安-是否不予列入残疾对象</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public bool MovedOut{
			// Clearing this flag leaves the related date, reason, unit and doctor values in place.
			// Callers must reset them if needed.
			get{ return _ja; }
			set{ _ja=value;}
		}
		/// <summary>
		/// <para>字段名:ja_rq;</para>
		/// <para>描述：精神病鉴定表格-机安-日期</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public DateTime MoveOutDate{
			get{ return _ja_rq; }
			set{ _ja_rq=value;}
		}
		/// <summary>
		/// <para>字段名:ja_yy;</para>
		/// <para>描述：精神病鉴定表格-机安-原因</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public string MoveOutReason{
			get{ return _ja_yy; }
			set{ _ja_yy=value;}
		}
		/// <summary>
		/// <para>字段名:ja_dwmc;</para>
		/// <para>描述：精神病鉴定表格-机安-单位名称</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public string MoveOutUnit{
			get{ return _ja_dwmc; }
			set{ _ja_dwmc=value;}
		}
		/// <summary>
		/// <para>字段名:ja_ysxm;</para>
		/// <para>描述：精神病鉴定表格-机安-医师姓名</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public string MoveOutDoctor{
			get{ return _ja_ysxm; }
			set{ _ja_ysxm=value;}
		}
		/// <summary>
		/// <para>字段名:zt byte;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public byte Status{
			get{ return _zt; }
			set{ _zt=value;}
		}
		/// <summary>
		/// <para>字段名:dwid;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public string UnitId{
			get{ return _dwid; }
			set{ _dwid=value;}
		}
		/// <summary>
		/// <para>字段名:bbh datetime;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public DateTime VersionNumber{
			// The creation, update and deletion audit members are only stored here. Nothing in
			// this class fills them in when a property changes.
			get{ return _bbh; }
			set{ _bbh=value;}
		}
		/// <summary>
		/// <para>字段名:cjrq;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public DateTime CreatedDate{
			get{ return _cjrq; }
			set{ _cjrq=value;}
		}
		/// <summary>
		/// <para>字段名:cjczyxm;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public string CreatedByName{
			get{ return _cjczyxm; }
			set{ _cjczyxm=value;}
		}
		/// <summary>
		/// <para>字段名:gxrq;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public DateTime UpdatedDate{
			get{ return _gxrq; }
			set{ _gxrq=value;}
		}
		/// <summary>
		/// <para>字段名:gxczyxm;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public string UpdatedByName{
			get{ return _gxczyxm; }
			set{ _gxczyxm=value;}
		}
		/// <summary>
		/// <para>字段名:scrq;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public DateTime DeletedDate{
			get{ return _scrq; }
			set{ _scrq=value;}
		}
		/// <summary>
		/// <para>字段名:scczyid;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public string DeletedById{
			get{ return _scczyid; }
			set{ _scczyid=value;}
		}
		/// <summary>
		/// <para>字段名:scczyxm;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public string DeletedByName{
			get{ return _scczyxm; }
			set{ _scczyxm=value;}
		}
		/// <summary>
		/// <para>字段名:jqid;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public string HouseholdId{
			get{ return _jqid; }
			set{ _jqid=value;}
		}
		/// <summary>
		/// <para>字段名:last_modified datetime;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public DateTime last_modified{
			get{ return _last_modified; }
			set{ _last_modified=value;}
		}
		/// <summary>
		/// <para>字段名:tb_ysc;</para>
		/// <para>描述：实时同步标志</para>
		/// <para>创建时间:2015/1/28 14:40:22</para>
		/// </summary>
		[DataMember]
		public bool IsSynced{
			// The sync flag is not reset when other properties change. Whoever edits the record
			// must clear it if the change has to be synced again.
			get{ return _tb_ysc; }
			set{ _tb_ysc=value;}
		}
		/// <summary>
		/// <para>字段名:hb;</para>
		/// <para>描述：户别</para>
		/// <para>创建时间:2015/9/20 15:37:19</para>
		/// </summary>
		[DataMember]
		public string HemoglobinResult{
			get{ return _hb; }
			set{ _hb=value;}
		}
		/// <summary>
		/// <para>字段名:jyqk;</para>
		/// <para>描述：精神病监护情况（无  也去我监护 拒绝监护）</para>
		/// <para>创建时间:2015/10/17 16:34:58</para>
		/// </summary>
		[DataMember]
		public string HealthStatus{
			get{ return _jyqk; }
			set{ _jyqk=value;}
		}
		/// <summary>
		/// <para>字段名:zlwzl decimal;</para>
		/// <para>描述：住院往总量</para>
		/// <para>创建时间:2016/5/4 20:38:53</para>
		/// </summary>
		[DataMember]
		public decimal Weight{
			// A decimal member serializes with its full precision. Rounding for display happens
			// elsewhere.
			get{ return _zlwzl; }
			set{ _zlwzl=value;}
		}
		#endregion
	}
}
