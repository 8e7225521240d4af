/*
 * Carries one management-and-confirmation log row as a data contract; its [DataMember] properties,
 * not the private fields behind them, are what DataContractSerializer writes and reads by name.
 * The fields fall into repeating groups: a pair of reported and registered flags, then four
 * management levels, then a revoke group. Each management level has a managed flag, a confirmed
 * flag, a confirm time and three strings. The revoke group holds a flag, a time, a reason and
 * three strings. Each property only stores its value, so the groups are kept consistent by the
 * code that sets them, not by this class.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
	/// <summary>
	/// 这是一个实体类，一般来说对应着数据库中的一个表
	/// 备注： 对应的表名为：rz_sj_ycf_gwycf_gltz
	/// </summary>
	[DataContract]
	public class InquiryPostNoticeLog
	{
        //指本次记录的ID
		private string _logId = string.Empty;

        //表示数据的操作人
		private string _operatorId = string.Empty;

        //如异常房登记-三合一置业顾问或者图审员
		private string _operatorName = string.Empty;

        //操作日期,可用于业绩统计
		private DateTime _date = DefaultValue.DefaultValueForNullDate;

        //可以自由为业务所用。1=异常房登记，2=异常房图审
		private string _status = string.Empty;

        //用于记录日志的备注！
		private string _logRemark = string.Empty;

        //对应用户账号中的“账号”字段，1：超级管理员 2：图审员 3：市场专员
		private string _userId = string.Empty;

        //引用Exda103（报备记录）表内的bh字段
		private string _noticeId = string.Empty;

        //引用图审（rz_sj_ycf_gwycf）记录
		private string _postNoticeId = string.Empty;

        //引用异常房明细（rz_sj_ycf_gwycf_ys）记录
		private string _inquiryId = string.Empty;

        //标记标识符，是图审结论，1=沟通
		private bool _isReported = false;

        //标记标识符，1=是否顶格，异常房1标1项
		private bool _isRegistered = false;

        //标记标识符，1=市级管理
		private bool _isCityManaged = false;

        //标记标识符，1=市级管理（确认）
		private bool _cityConfirmed = false;

        //冗余字段！市级管理（确认）时间
		private DateTime _cityConfirmTime = DefaultValue.DefaultValueForNullDate;

        //冗余字段！市级管理（确认）dwid
		private string _gl_shi_qr_dwid = string.Empty;

        //冗余字段！市级管理（确认）人
		private string _cityConfirmerName = string.Empty;

        //冗余字段！市级管理（确认）人id
		private string _gl_shi_qr_qrrid = string.Empty;

        //标记标识符，2=专项
		private bool _gl_xian = false;

        //标记标识符，2=专项（确认）
		private bool _gl_xian_qr = false;

        //冗余字段！专项（确认）时间
		private DateTime _gl_xian_qr_sj = DefaultValue.DefaultValueForNullDate;

        //冗余字段！专项（确认）dwid
		private string _gl_xian_qr_dwid = string.Empty;

        //冗余字段！专项（确认）人
		private string _gl_xian_qr_qrr = string.Empty;

        //冗余字段！专项（确认）人id
		private string _gl_xian_qr_qrrid = string.Empty;

        //标记标识符，3=县级管理
		private bool _gl_xiang = false;

        //标记标识符，3=县级管理（确认）
		private bool _gl_xiang_qr = false;

        //冗余字段！县级管理（确认）时间
		private DateTime _gl_xiang_qr_sj = DefaultValue.DefaultValueForNullDate;

        //冗余字段！县级管理（确认）dwid
		private string _gl_xiang_qr_dwid = string.Empty;

        //冗余字段！县级管理（确认）人
		private string _gl_xiang_qr_qrr = string.Empty;

        //冗余字段！县级管理（确认）人id
		private string _gl_xiang_qr_qrrid = string.Empty;

        //标记标识符，4=公司管理
		private bool _isVillageManaged = false;

        //标记标识符，4=公司管理（确认）
		private bool _villageConfirmed = false;

        //冗余字段！公司（确认）时间
		private DateTime _villageConfirmTime = DefaultValue.DefaultValueForNullDate;

        //冗余字段！公司（确认）dwid
		private string _gl_cun_qr_dwid = string.Empty;

        //冗余字段！公司（确认）人
		private string _villageConfirmerName = string.Empty;

        //冗余字段！公司（确认）人id
		private string _gl_cun_qr_qrrid = string.Empty;

        //标记标识符，5=暂停，点击后，进行打回图审
		private bool _isRevoked = false;

        //冗余字段！暂停时间
		private DateTime _revokedTime = DefaultValue.DefaultValueForNullDate;

        //暂停原因，可能是业务员，可能是图审，也可能是超级管理员
		private string _revokeReason = string.Empty;

        //冗余字段！点击暂停按钮的人员的归属部门，可用于统计
		private string _gl_zz_dwid = string.Empty;

        //冗余字段！点击暂停按钮的人员
		private string _revokerName = string.Empty;

        //冗余字段！点击暂停按钮的人员Id
		private string _gl_zz_zzrid = string.Empty;

        //记录图审最终确认时候的部门，以及个人数据，方便统计。
		private string _unitId = string.Empty;

        //操作类型，测试可否使用trigger触发器自动记录zt。0.1.2.3.4.5表示不同状态。暂定一张businesslog日志，同时存储审批，和 图审，对应不同的id
		private byte _state = DefaultValue.DefaultValueForByte;

        //操作时间,系统自动生成
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// The body is empty, so a new object starts with empty strings, every flag false, and the
		/// DefaultValue values for the dates and State. On deserialization DataContractSerializer
		/// skips both this constructor and the field initializers. Members missing from the data
		/// come back as null strings, DateTime.MinValue dates and false flags, which differs from a
		/// freshly constructed object.
		/// </summary>
		public InquiryPostNoticeLog()
		{
		}


        #region Public Properties

		/// <summary>
		/// 指本次记录的ID
		/// </summary>
		[DataMember]
		public string LogId
		{
		    // Like every accessor here, this copies the field without checks, so null or duplicate
		    // ids pass through untouched.
		    get { return _logId;}
		    set { _logId = value; }
		}

		/// <summary>
		/// 表示数据的操作人
		/// </summary>
		[DataMember]
		public string OperatorId
		{
		    get { return _operatorId;}
		    set { _operatorId = value; }
		}

		/// <summary>
		/// 如异常房登记-三合一置业顾问或者图审员
		/// </summary>
		[DataMember]
		public string OperatorName
		{
		    get { return _operatorName;}
		    set { _operatorName = value; }
		}

		/// <summary>
		/// 操作日期,可用于业绩统计
		/// </summary>
		[DataMember]
		public DateTime Date
		{
		    get { return _date;}
		    set { _date = value; }
		}

		/// <summary>
		/// 可以自由为业务所用。1=异常房登记，2=异常房图审
		/// </summary>
		[DataMember]
		public string status
		{
		    // Serialized under the lowercase name status, exactly as spelled. It is held as text,
		    // so codes compare as strings rather than numbers.
		    get { return _status;}
		    set { _status = value; }
		}

		/// <summary>
		/// 用于记录日志的备注！
		/// </summary>
		[DataMember]
		public string LogRemark
		{
		    get { return _logRemark;}
		    set { _logRemark = value; }
		}

		/// <summary>
		/// 对应用户账号中的“账号”字段，1：超级管理员 2：图审员 3：市场专员
		/// </summary>
		[DataMember]
		public string UserId
		{
		    get { return _userId;}
		    set { _userId = value; }
		}

		/// <summary>
		/// 引用Exda103（报备记录）表内的bh字段
		/// </summary>
		[DataMember]
		public string NoticeId
		{
		    get { return _noticeId;}
		    set { _noticeId = value; }
		}

		/// <summary>
		/// 引用图审（rz_sj_ycf_gwycf）记录
		/// </summary>
		[DataMember]
		public string PostNoticeId
		{
		    get { return _postNoticeId;}
		    set { _postNoticeId = value; }
		}

		/// <summary>
		/// 引用异常房明细（rz_sj_ycf_gwycf_ys）记录
		/// </summary>
		[DataMember]
		public string InquiryId
		{
		    get { return _inquiryId;}
		    set { _inquiryId = value; }
		}

		/// <summary>
		/// 标记标识符，是图审结论，1=沟通
		/// </summary>
		[DataMember]
		public bool IsReported
		{
		    get { return _isReported;}
		    set { _isReported = value; }
		}

		/// <summary>
		/// 标记标识符，1=是否顶格，异常房1标1项
		/// </summary>
		[DataMember]
		public bool IsRegistered
		{
		    get { return _isRegistered;}
		    set { _isRegistered = value; }
		}

		/// <summary>
		/// 标记标识符，1=市级管理
		/// </summary>
		[DataMember]
		public bool IsCityManaged
		{
		    // The managed flag and its confirmed flag are stored independently. Setting
		    // IsCityManaged to false leaves CityConfirmed and the city confirmation time and
		    // strings as they were, and nothing here stops CityConfirmed from being true on its
		    // own.
		    get { return _isCityManaged;}
		    set { _isCityManaged = value; }
		}

		/// <summary>
		/// 标记标识符，1=市级管理（确认）
		/// </summary>
		[DataMember]
		public bool CityConfirmed
		{
		    // Setting this does not stamp CityConfirmTime or fill the confirmer fields. A caller
		    // recording a confirmation has to assign all of them in the same step; otherwise the
		    // row shows a confirmation with a default time and empty strings.
		    get { return _cityConfirmed;}
		    set { _cityConfirmed = value; }
		}

		/// <summary>
		/// 冗余字段！市级管理（确认）时间
		/// </summary>
		[DataMember]
		public DateTime CityConfirmTime
		{
		    // Stays at DefaultValue.DefaultValueForNullDate until assigned, which is the value to
		    // compare against when deciding whether a time was recorded. The same holds for
		    // gl_xian_qr_sj, gl_xiang_qr_sj, VillageConfirmTime and RevokedTime.
		    get { return _cityConfirmTime;}
		    set { _cityConfirmTime = value; }
		}

		/// <summary>
		/// 冗余字段！市级管理（确认）dwid
		/// </summary>
		[DataMember]
		public string gl_shi_qr_dwid
		{
		    // The city group mixes descriptive names with underscore names like this one. Each
		    // property name, as spelled, is the serialized member name, so renaming any of them
		    // breaks compatibility with stored or exchanged data.
		    get { return _gl_shi_qr_dwid;}
		    set { _gl_shi_qr_dwid = value; }
		}

		/// <summary>
		/// 冗余字段！市级管理（确认）人
		/// </summary>
		[DataMember]
		public string CityConfirmerName
		{
		    get { return _cityConfirmerName;}
		    set { _cityConfirmerName = value; }
		}

		/// <summary>
		/// 冗余字段！市级管理（确认）人id
		/// </summary>
		[DataMember]
		public string gl_shi_qr_qrrid
		{
		    get { return _gl_shi_qr_qrrid;}
		    set { _gl_shi_qr_qrrid = value; }
		}

		/// <summary>
		/// 标记标识符，2=专项
		/// </summary>
		[DataMember]
		public bool gl_xian
		{
		    // The gl_xian group repeats the city group's shape, with a managed flag, a confirmed
		    // flag, a time and three strings, and its members are just as independent of one
		    // another.
		    get { return _gl_xian;}
		    set { _gl_xian = value; }
		}

		/// <summary>
		/// 标记标识符，2=专项（确认）
		/// </summary>
		[DataMember]
		public bool gl_xian_qr
		{
		    get { return _gl_xian_qr;}
		    set { _gl_xian_qr = value; }
		}

		/// <summary>
		/// 冗余字段！专项（确认）时间
		/// </summary>
		[DataMember]
		public DateTime gl_xian_qr_sj
		{
		    get { return _gl_xian_qr_sj;}
		    set { _gl_xian_qr_sj = value; }
		}

		/// <summary>
		/// 冗余字段！专项（确认）dwid
		/// </summary>
		[DataMember]
		public string gl_xian_qr_dwid
		{
		    get { return _gl_xian_qr_dwid;}
		    set { _gl_xian_qr_dwid = value; }
		}

		/// <summary>
		/// 冗余字段！专项（确认）人
		/// </summary>
		[DataMember]
		public string gl_xian_qr_qrr
		{
		    get { return _gl_xian_qr_qrr;}
		    set { _gl_xian_qr_qrr = value; }
		}

		/// <summary>
		/// 冗余字段！专项（确认）人id
		/// </summary>
		[DataMember]
		public string gl_xian_qr_qrrid
		{
		    get { return _gl_xian_qr_qrrid;}
		    set { _gl_xian_qr_qrrid = value; }
		}

		/// <summary>
		/// 标记标识符，3=县级管理
		/// </summary>
		[DataMember]
		public bool gl_xiang
		{
		    // The gl_xiang group follows the same shape again. Its members are separate fields
		    // from the gl_xian ones despite the similar names, so assigning to one level never
		    // touches the other.
		    get { return _gl_xiang;}
		    set { _gl_xiang = value; }
		}

		/// <summary>
		/// 标记标识符，3=县级管理（确认）
		/// </summary>
		[DataMember]
		public bool gl_xiang_qr
		{
		    get { return _gl_xiang_qr;}
		    set { _gl_xiang_qr = value; }
		}

		/// <summary>
		/// 冗余字段！县级管理（确认）时间
		/// </summary>
		[DataMember]
		public DateTime gl_xiang_qr_sj
		{
		    get { return _gl_xiang_qr_sj;}
		    set { _gl_xiang_qr_sj = value; }
		}

		/// <summary>
		/// 冗余字段！县级管理（确认）dwid
		/// </summary>
		[DataMember]
		public string gl_xiang_qr_dwid
		{
		    get { return _gl_xiang_qr_dwid;}
		    set { _gl_xiang_qr_dwid = value; }
		}

		/// <summary>
		/// 冗余字段！县级管理（确认）人
		/// </summary>
		[DataMember]
		public string gl_xiang_qr_qrr
		{
		    get { return _gl_xiang_qr_qrr;}
		    set { _gl_xiang_qr_qrr = value; }
		}

		/// <summary>
		/// 冗余字段！县级管理（确认）人id
		/// </summary>
		[DataMember]
		public string gl_xiang_qr_qrrid
		{
		    get { return _gl_xiang_qr_qrrid;}
		    set { _gl_xiang_qr_qrrid = value; }
		}

		/// <summary>
		/// 标记标识符，4=公司管理
		/// </summary>
		[DataMember]
		public bool IsVillageManaged
		{
		    // The village group uses descriptive names for the flags, the time and the confirmer
		    // name, but keeps gl_cun_qr_dwid and gl_cun_qr_qrrid as underscore names. All six are
		    // serialized under those exact names.
		    get { return _isVillageManaged;}
		    set { _isVillageManaged = value; }
		}

		/// <summary>
		/// 标记标识符，4=公司管理（确认）
		/// </summary>
		[DataMember]
		public bool VillageConfirmed
		{
		    get { return _villageConfirmed;}
		    set { _villageConfirmed = value; }
		}

		/// <summary>
		/// 冗余字段！公司（确认）时间
		/// </summary>
		[DataMember]
		public DateTime VillageConfirmTime
		{
		    get { return _villageConfirmTime;}
		    set { _villageConfirmTime = value; }
		}

		/// <summary>
		/// 冗余字段！公司（确认）dwid
		/// </summary>
		[DataMember]
		public string gl_cun_qr_dwid
		{
		    get { return _gl_cun_qr_dwid;}
		    set { _gl_cun_qr_dwid = value; }
		}

		/// <summary>
		/// 冗余字段！公司（确认）人
		/// </summary>
		[DataMember]
		public string VillageConfirmerName
		{
		    get { return _villageConfirmerName;}
		    set { _villageConfirmerName = value; }
		}

		/// <summary>
		/// 冗余字段！公司（确认）人id
		/// </summary>
		[DataMember]
		public string gl_cun_qr_qrrid
		{
		    get { return _gl_cun_qr_qrrid;}
		    set { _gl_cun_qr_qrrid = value; }
		}

		/// <summary>
		/// 标记标识符，5=暂停，点击后，进行打回图审
		/// </summary>
		[DataMember]
		public bool IsRevoked
		{
		    // Setting IsRevoked does not clear any managed or confirmed flag, and it does not fill
		    // RevokedTime, RevokeReason or the revoker strings. Code that revokes a row has to set
		    // those together itself.
		    get { return _isRevoked;}
		    set { _isRevoked = value; }
		}

		/// <summary>
		/// 冗余字段！暂停时间
		/// </summary>
		[DataMember]
		public DateTime RevokedTime
		{
		    get { return _revokedTime;}
		    set { _revokedTime = value; }
		}

		/// <summary>
		/// 暂停原因，可能是业务员，可能是图审，也可能是超级管理员
		/// </summary>
		[DataMember]
		public string RevokeReason
		{
		    // Free text with no length or null check here, so an empty reason cannot be told apart
		    // from one never given.
		    get { return _revokeReason;}
		    set { _revokeReason = value; }
		}

		/// <summary>
		/// 冗余字段！点击暂停按钮的人员的归属部门，可用于统计
		/// </summary>
		[DataMember]
		public string gl_zz_dwid
		{
		    get { return _gl_zz_dwid;}
		    set { _gl_zz_dwid = value; }
		}

		/// <summary>
		/// 冗余字段！点击暂停按钮的人员
		/// </summary>
		[DataMember]
		public string RevokerName
		{
		    get { return _revokerName;}
		    set { _revokerName = value; }
		}

		/// <summary>
		/// 冗余字段！点击暂停按钮的人员Id
		/// </summary>
		[DataMember]
		public string gl_zz_zzrid
		{
		    get { return _gl_zz_zzrid;}
		    set { _gl_zz_zzrid = value; }
		}

		/// <summary>
		/// 记录图审最终确认时候的部门，以及个人数据，方便统计。
		/// </summary>
		[DataMember]
		public string UnitId
		{
		    // Stored apart from the per-level unit strings; nothing copies a confirming unit into
		    // UnitId or back.
		    get { return _unitId;}
		    set { _unitId = value; }
		}

		/// <summary>
		/// 操作类型，测试可否使用trigger触发器自动记录zt。0.1.2.3.4.5表示不同状态。暂定一张businesslog日志，同时存储审批，和 图审，对应不同的id
		/// </summary>
		[DataMember]
		public byte State
		{
		    // Holds any byte from 0 to 255. This class neither restricts it to the codes listed
		    // above nor derives it from the flags, so State and the flags can disagree unless
		    // callers keep them in step.
		    get { return _state;}
		    set { _state = value; }
		}

		/// <summary>
		/// 操作时间,系统自动生成
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
		    // Nothing here sets this automatically; it is whatever was assigned or deserialized.
		    // After deserializing data that lacks it, the value is DateTime.MinValue rather than
		    // the DefaultValue date.
		    get { return _last_modified;}
		    set { _last_modified = value; }
		}

        #endregion

	}   // end class InquiryPostNoticeLog
}
