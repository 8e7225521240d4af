/*
 * Carries one log row between the database layer and its callers as a data contract. Every private
 * field has a matching get/set property marked [DataMember], and because the class carries
 * [DataContract], DataContractSerializer writes and reads only those marked properties, not the
 * fields, under the property names exactly as spelled. No member computes, validates or links
 * values. Any rule between fields, such as a sender date going with a sender reason or a state
 * code matching a status, is up to the code that fills the object.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
	/// <summary>
	/// 这是一个实体类，一般来说对应着数据库中的一个表
	/// 备注： 对应的表名为：rz_sj_ycf_gwycf_gltz_zd
	/// </summary>
	[DataContract]
	public class InquiryApplicationLog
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

        //对应用户账号中的姓名字段
		private string _eventId = string.Empty;

        //引用Exda103（报备记录）表内的bh字段
		private string _noticeId = string.Empty;

        //引用图审rz_sj_ycf_gwycf记录
		private string _postNoticeId = string.Empty;

        //精准，异常房提示语序号
		private string _inquiryId = string.Empty;

        //补充字段,此身份是：fc房产、hb户部、jh管理员；
		private string _requestType = string.Empty;

        //补充字段
		private string _sq_fc_dwid = string.Empty;

        //补充字段
		private string _senderUnitName = string.Empty;

        //补充字段
		private string _senderReviewer = string.Empty;

        //补充字段
		private string _sq_fc_ysid = string.Empty;

        //补充字段
		private DateTime _senderDate = DefaultValue.DefaultValueForNullDate;

        //补充字段
		private string _senderReason = string.Empty;

        //补充字段
		private string _sq_js_dwid = string.Empty;

        //补充字段
		private string _receiverUnitName = string.Empty;

        //补充字段
		private bool _isReceiverAccepted = false;

        //补充字段
		private string _receiverReviewer = string.Empty;

        //补充字段
		private DateTime _receiverDate = DefaultValue.DefaultValueForNullDate;

        //补充字段
		private string _receiverNote = string.Empty;

        //补充，是否已读，auto
		private bool _isTransferred = false;

        //操作类型，测试可否使用trigger触发器自动记录zt。0.1.2.3.4.5表示不同状态。暂定一张businesslog日志，同时存储审批，和图审，对应不同的id
		private byte _state = DefaultValue.DefaultValueForByte;

        //归属公司，用于统计
		private string _unitId = string.Empty;

        //操作时间,系统自动生成
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// The body is empty, so an object made with new gets only the field initializers: empty
		/// strings, false flags, and the DefaultValue values for the dates and the State byte.
		/// DataContractSerializer does not call this constructor or run those initializers when it
		/// deserializes. A member absent from the incoming data therefore stays at the CLR default
		/// instead: null for strings, DateTime.MinValue for dates, and false or 0 for the rest.
		/// </summary>
		public InquiryApplicationLog()
		{
		}


        #region Public Properties

		/// <summary>
		/// 指本次记录的ID
		/// </summary>
		[DataMember]
		public string LogId
		{
		    // Getters and setters in this class only copy the field. A null assigned here is kept
		    // and returned, so callers cannot count on the initial string.Empty surviving.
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
		    // Until assigned, this returns DefaultValue.DefaultValueForNullDate rather than an
		    // empty nullable. Code that checks for an unset date must compare with that same
		    // value, and the same rule applies to SenderDate, ReceiverDate and last_modified.
		    get { return _date;}
		    set { _date = value; }
		}

		/// <summary>
		/// 可以自由为业务所用。1=异常房登记，2=异常房图审
		/// </summary>
		[DataMember]
		public string status
		{
		    // The lowercase name is also the serialized member name, because [DataMember] sets no
		    // Name. Renaming it to match the other properties changes the contract, and data from
		    // a peer that still uses status would no longer fill it. The value is a string, so
		    // codes compare as text.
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
		/// 对应用户账号中的姓名字段
		/// </summary>
		[DataMember]
		public string EventId
		{
		    get { return _eventId;}
		    set { _eventId = value; }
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
		/// 引用图审rz_sj_ycf_gwycf记录
		/// </summary>
		[DataMember]
		public string PostNoticeId
		{
		    get { return _postNoticeId;}
		    set { _postNoticeId = value; }
		}

		/// <summary>
		/// 精准，异常房提示语序号
		/// </summary>
		[DataMember]
		public string InquiryId
		{
		    get { return _inquiryId;}
		    set { _inquiryId = value; }
		}

		/// <summary>
		/// 补充字段,此身份是：fc房产、hb户部、jh管理员；
		/// </summary>
		[DataMember]
		public string RequestType
		{
		    get { return _requestType;}
		    set { _requestType = value; }
		}

		/// <summary>
		/// 补充字段
		/// </summary>
		[DataMember]
		public string sq_fc_dwid
		{
		    // Underscore names such as sq_fc_dwid and sq_js_dwid are kept as spelled for the same
		    // reason: they are the names the serializer writes.
		    get { return _sq_fc_dwid;}
		    set { _sq_fc_dwid = value; }
		}

		/// <summary>
		/// 补充字段
		/// </summary>
		[DataMember]
		public string SenderUnitName
		{
		    get { return _senderUnitName;}
		    set { _senderUnitName = value; }
		}

		/// <summary>
		/// 补充字段
		/// </summary>
		[DataMember]
		public string SenderReviewer
		{
		    get { return _senderReviewer;}
		    set { _senderReviewer = value; }
		}

		/// <summary>
		/// 补充字段
		/// </summary>
		[DataMember]
		public string sq_fc_ysid
		{
		    get { return _sq_fc_ysid;}
		    set { _sq_fc_ysid = value; }
		}

		/// <summary>
		/// 补充字段
		/// </summary>
		[DataMember]
		public DateTime SenderDate
		{
		    get { return _senderDate;}
		    set { _senderDate = value; }
		}

		/// <summary>
		/// 补充字段
		/// </summary>
		[DataMember]
		public string SenderReason
		{
		    get { return _senderReason;}
		    set { _senderReason = value; }
		}

		/// <summary>
		/// 补充字段
		/// </summary>
		[DataMember]
		public string sq_js_dwid
		{
		    get { return _sq_js_dwid;}
		    set { _sq_js_dwid = value; }
		}

		/// <summary>
		/// 补充字段
		/// </summary>
		[DataMember]
		public string ReceiverUnitName
		{
		    get { return _receiverUnitName;}
		    set { _receiverUnitName = value; }
		}

		/// <summary>
		/// 补充字段
		/// </summary>
		[DataMember]
		public bool IsReceiverAccepted
		{
		    // A bool starts at false with no separate unset marker. A record never touched by a
		    // receiver and one where false was set on purpose therefore look the same here, and
		    // ReceiverDate can tell them apart only if callers always set both together.
		    get { return _isReceiverAccepted;}
		    set { _isReceiverAccepted = value; }
		}

		/// <summary>
		/// 补充字段
		/// </summary>
		[DataMember]
		public string ReceiverReviewer
		{
		    get { return _receiverReviewer;}
		    set { _receiverReviewer = value; }
		}

		/// <summary>
		/// 补充字段
		/// </summary>
		[DataMember]
		public DateTime ReceiverDate
		{
		    get { return _receiverDate;}
		    set { _receiverDate = value; }
		}

		/// <summary>
		/// 补充字段
		/// </summary>
		[DataMember]
		public string ReceiverNote
		{
		    get { return _receiverNote;}
		    set { _receiverNote = value; }
		}

		/// <summary>
		/// 补充，是否已读，auto
		/// </summary>
		[DataMember]
		public bool IsTransferred
		{
		    get { return _isTransferred;}
		    set { _isTransferred = value; }
		}

		/// <summary>
		/// 操作类型，测试可否使用trigger触发器自动记录zt。0.1.2.3.4.5表示不同状态。暂定一张businesslog日志，同时存储审批，和图审，对应不同的id
		/// </summary>
		[DataMember]
		public byte State
		{
		    // Any byte from 0 to 255 is stored. Nothing in this class limits State to the codes
		    // named above or keeps it in step with status.
		    get { return _state;}
		    set { _state = value; }
		}

		/// <summary>
		/// 归属公司，用于统计
		/// </summary>
		[DataMember]
		public string UnitId
		{
		    get { return _unitId;}
		    set { _unitId = value; }
		}

		/// <summary>
		/// 操作时间,系统自动生成
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
		    // Nothing in this class stamps this time. It holds whatever the caller assigned or the
		    // serializer read, and DefaultValue.DefaultValueForNullDate until then.
		    get { return _last_modified;}
		    set { _last_modified = value; }
		}

        #endregion

	}   // end class InquiryApplicationLog
}
