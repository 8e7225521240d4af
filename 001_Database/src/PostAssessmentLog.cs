/*
 * Carries one assessment log row as a data contract: each private field sits behind a get/set
 * property marked [DataMember], and DataContractSerializer reads and writes those properties under
 * their exact names. Besides identity and operator fields, the row holds a risk-notice group (a
 * date, a rule string, an int level, a unit string and a display time) and a score. It also holds
 * a reason and decision group with a byte level and its text, a rectification group and an
 * enforcement group. No property derives its value from another, so related values, such as
 * IssueTime alongside IssueDate and IssueRuleLevel, must all be filled by the caller.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
	/// <summary>
	/// 这是一个实体类，一般来说对应着数据库中的一个表
	/// 备注： 对应的表名为：rz_sj_ycf_gwycf_gwys
	/// </summary>
	[DataContract]
	public class PostAssessmentLog
	{
        //指本次记录的ID
		private string _logId = string.Empty;

        //表示数据的操作人，置业顾问的id
		private string _operatorId = string.Empty;

        //如异常房登记-三合一置业顾问或者图审员，置业顾问的名字
		private string _operatorName = string.Empty;

        //操作日期,可用于业绩统计
		private DateTime _date = DefaultValue.DefaultValueForNullDate;

        //可以自由为业务所用。1=异常房登记，2=异常房图审
		private string _status = string.Empty;

        //用于记录日志的备注！
		private string _logRemark = string.Empty;

        //对应用户账号中的“账号”字段，1：超级管理员 2：图审员 3：市场专员，置业顾问的登陆账号
		private string _userId = string.Empty;

        //异常房新增的1.2.3.4.5序列的id，精准去除编辑按钮的异常房记录。rz_sj_ycf_gwycf_ys表的（xh+id列）组合，可关联
		private string _postNoticeReviewId = string.Empty;

        //引用图审rz_sj_ycf_gwycf记录，置业顾问提交的报备Exda103_n表的bh字段
		private string _postNoticeId = string.Empty;

        //购物类别，01全款，又分贷款或全款。如果是全款，
		private string _postCategory = string.Empty;

        //购物区域
		private string _postReviewer = string.Empty;

        //图审员的姓名
		private string _reviewerId = string.Empty;

        //图审员的登陆账号
		private string _reviewerCode = string.Empty;

        //图审员风险揭示时间。非全款的就是空
		private DateTime _issueDate = DefaultValue.DefaultValueForNullDate;

        //图审员的风险揭示时间默认是30天。非全款的就是空
		private string _issueRule = string.Empty;

        //图审员的风险揭示时间默认是30天。非全款的就是空
		private int _issueRuleLevel = DefaultValue.DefaultValueForInt;

        //图审员的风险揭示时间默认是30天，这个字段是天yz改成2表示天。非全款的就是空
		private string _issueRuleUnit = string.Empty;

        //图审员的风险揭示时间默认是30天，这个字段实际计算出来的时间，仅用于查看，非全款的就是空
		private string _issueTime = string.Empty;

        //图审员的盘房数。非全款的就是空
		private decimal _score = DefaultValue.DefaultValueForDecimal;

        //图审员的异常房的名称，一个置业顾问只能有一个异常房的id！这单异常房如果需要变动置业顾问，后续流程是先解绑！网签后的检查，只检查第一个异常房id名称的置业顾问是否变动。
		private string _reasonId = string.Empty;

        //图审员的异常房的名称，一个置业顾问只能有一个异常房的名称，其实是已添加的审核确认的异常房。
		private string _reasonName = string.Empty;

        //图审员的异常房的名称。图审审核完成之后，先给指定的置业顾问冻结用渠！后场添加的则进行激活解封！但是并不是所有的异常房都需要冻结。 （t表示已经报备过了，s表示本次报备）
		private string _decisionReviewer = string.Empty;

        //图审员的异常房的名称，用的febs000表的ysid字段的值。图审审核完成之后，先给指定的置业顾问冻结用渠！后场添加的则进行激活解封！但是并不是所有的异常房都需要冻结。
		private string _decisionReviewerId = string.Empty;

        //精准冻结和精准解封，0初始仅本单报备冻结！1仅全局解封，也不进行后续的单据冻结；2本单仅报备，也全局解封（如果是之前冻过的则解封，不是就冻结）
		private byte _decisionLevel = DefaultValue.DefaultValueForByte;

        //精准冻结和精准解封的文本解释
		private string _decisionLevelName = string.Empty;

        //全款（全款预定），图审员，是否取消购物 地区！
		private string _managerOpinion = string.Empty;

        //全款（全款预定），图审员，职业更改
		private string _postRectification = string.Empty;

        //全款（全款预定），图审员，职业更改为是
		private bool _isRectified = false;

        //全款（全款预定），图审员，更改职业时间
		private DateTime _rectifiedTime = DefaultValue.DefaultValueForNullDate;

        //全款（全款预定），图审员，职业更改说明
		private string _rectifiedNote = string.Empty;

        //全款（全款预定），图审员，职业更改身份
		private string _rectifiedDegree = string.Empty;

        //补充字段，只对全款有效！图审员，更改多个异常房
		private bool _isAvailable = false;

        //1仅解封：补充字段临时记录，来区分，仅全局解封，但是不进行后续的单据冻结；
		private bool _isEnforced = false;

        //2本单仅报备：补充字段临时记录，本单解封，但是不涉及其他的异常房，不解封
		private System.DateTime _enforcedTime = DefaultValue.DefaultValueForNullDate;

        //补充字段
		private string _enforceOfficer = string.Empty;

        //补充字段
		private string _enforceReason = string.Empty;

        //补充字段
		private string _enforceResult = string.Empty;

        //项目代码，图审提交的时候记录一次项目代码
		private string _unitId = string.Empty;

        //操作类型，测试可否使用trigger触发器自动记录zt。0.1.2.3.4.5表示不同状态。暂定一张businesslog日志，同时存储审批，和图审，对应不同的id
		private byte _state = DefaultValue.DefaultValueForByte;

        //操作时间,系统自动生成，最后一次操作时间，我们可以按照时间段，搜索哪些报备还需要继续操作
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// The body is empty, so new applies only the field initializers: empty strings, false
		/// flags, and the DefaultValue values for the dates, IssueRuleLevel, Score, DecisionLevel
		/// and State. DataContractSerializer bypasses this constructor and those initializers, so
		/// members missing from incoming data arrive as null, DateTime.MinValue, 0 or false
		/// instead.
		/// </summary>
		public PostAssessmentLog()
		{
		}


        #region Public Properties

		/// <summary>
		/// 指本次记录的ID
		/// </summary>
		[DataMember]
		public string LogId
		{
		    // Accessors copy the field and nothing more; null is accepted and returned as given.
		    get { return _logId;}
		    set { _logId = value; }
		}

		/// <summary>
		/// 表示数据的操作人，置业顾问的id
		/// </summary>
		[DataMember]
		public string OperatorId
		{
		    get { return _operatorId;}
		    set { _operatorId = value; }
		}

		/// <summary>
		/// 如异常房登记-三合一置业顾问或者图审员，置业顾问的名字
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
		/// 对应用户账号中的“账号”字段，1：超级管理员 2：图审员 3：市场专员，置业顾问的登陆账号
		/// </summary>
		[DataMember]
		public string UserId
		{
		    get { return _userId;}
		    set { _userId = value; }
		}

		/// <summary>
		/// 异常房新增的1.2.3.4.5序列的id，精准去除编辑按钮的异常房记录。rz_sj_ycf_gwycf_ys表的（xh+id列）组合，可关联
		/// </summary>
		[DataMember]
		public string PostNoticeReviewId
		{
		    get { return _postNoticeReviewId;}
		    set { _postNoticeReviewId = value; }
		}

		/// <summary>
		/// 引用图审rz_sj_ycf_gwycf记录，置业顾问提交的报备Exda103_n表的bh字段
		/// </summary>
		[DataMember]
		public string PostNoticeId
		{
		    get { return _postNoticeId;}
		    set { _postNoticeId = value; }
		}

		/// <summary>
		/// 购物类别，01全款，又分贷款或全款。如果是全款，
		/// </summary>
		[DataMember]
		public string PostCategory
		{
		    // PostCategory is plain text with no check against any category codes, so code that
		    // branches on the category compares this string itself.
		    get { return _postCategory;}
		    set { _postCategory = value; }
		}

		/// <summary>
		/// 购物区域
		/// </summary>
		[DataMember]
		public string PostReviewer
		{
		    get { return _postReviewer;}
		    set { _postReviewer = value; }
		}

		/// <summary>
		/// 图审员的姓名
		/// </summary>
		[DataMember]
		public string ReviewerId
		{
		    get { return _reviewerId;}
		    set { _reviewerId = value; }
		}

		/// <summary>
		/// 图审员的登陆账号
		/// </summary>
		[DataMember]
		public string ReviewerCode
		{
		    get { return _reviewerCode;}
		    set { _reviewerCode = value; }
		}

		/// <summary>
		/// 图审员风险揭示时间。非全款的就是空
		/// </summary>
		[DataMember]
		public DateTime IssueDate
		{
		    // Left at DefaultValue.DefaultValueForNullDate when never assigned, which is the value
		    // to test for when no notice date was given. The setter accepts any DateTime.
		    get { return _issueDate;}
		    set { _issueDate = value; }
		}

		/// <summary>
		/// 图审员的风险揭示时间默认是30天。非全款的就是空
		/// </summary>
		[DataMember]
		public string IssueRule
		{
		    get { return _issueRule;}
		    set { _issueRule = value; }
		}

		/// <summary>
		/// 图审员的风险揭示时间默认是30天。非全款的就是空
		/// </summary>
		[DataMember]
		public int IssueRuleLevel
		{
		    // Starts at DefaultValue.DefaultValueForInt, not at a day count, and nothing in this
		    // class supplies a default period. Whoever creates a notice must assign the level;
		    // IssueRule and IssueRuleUnit are separate strings that are neither parsed nor checked
		    // against it.
		    get { return _issueRuleLevel;}
		    set { _issueRuleLevel = value; }
		}

		/// <summary>
		/// 图审员的风险揭示时间默认是30天，这个字段是天yz改成2表示天。非全款的就是空
		/// </summary>
		[DataMember]
		public string IssueRuleUnit
		{
		    get { return _issueRuleUnit;}
		    set { _issueRuleUnit = value; }
		}

		/// <summary>
		/// 图审员的风险揭示时间默认是30天，这个字段实际计算出来的时间，仅用于查看，非全款的就是空
		/// </summary>
		[DataMember]
		public string IssueTime
		{
		    // A string kept next to IssueDate and IssueRuleLevel but never computed from them
		    // here. If either of those changes, this value stays as it was until a caller rewrites
		    // it.
		    get { return _issueTime;}
		    set { _issueTime = value; }
		}

		/// <summary>
		/// 图审员的盘房数。非全款的就是空
		/// </summary>
		[DataMember]
		public decimal Score
		{
		    // Stored as a decimal, so fractional values are kept exactly. The initial value comes
		    // from DefaultValue.DefaultValueForDecimal.
		    get { return _score;}
		    set { _score = value; }
		}

		/// <summary>
		/// 图审员的异常房的名称，一个置业顾问只能有一个异常房的id！这单异常房如果需要变动置业顾问，后续流程是先解绑！网签后的检查，只检查第一个异常房id名称的置业顾问是否变动。
		/// </summary>
		[DataMember]
		public string ReasonId
		{
		    // ReasonId and ReasonName are separate strings. This class does not enforce one reason
		    // per operator or keep the name matching the id.
		    get { return _reasonId;}
		    set { _reasonId = value; }
		}

		/// <summary>
		/// 图审员的异常房的名称，一个置业顾问只能有一个异常房的名称，其实是已添加的审核确认的异常房。
		/// </summary>
		[DataMember]
		public string ReasonName
		{
		    get { return _reasonName;}
		    set { _reasonName = value; }
		}

		/// <summary>
		/// 图审员的异常房的名称。图审审核完成之后，先给指定的置业顾问冻结用渠！后场添加的则进行激活解封！但是并不是所有的异常房都需要冻结。 （t表示已经报备过了，s表示本次报备）
		/// </summary>
		[DataMember]
		public string DecisionReviewer
		{
		    get { return _decisionReviewer;}
		    set { _decisionReviewer = value; }
		}

		/// <summary>
		/// 图审员的异常房的名称，用的febs000表的ysid字段的值。图审审核完成之后，先给指定的置业顾问冻结用渠！后场添加的则进行激活解封！但是并不是所有的异常房都需要冻结。
		/// </summary>
		[DataMember]
		public string DecisionReviewerId
		{
		    get { return _decisionReviewerId;}
		    set { _decisionReviewerId = value; }
		}

		/// <summary>
		/// 精准冻结和精准解封，0初始仅本单报备冻结！1仅全局解封，也不进行后续的单据冻结；2本单仅报备，也全局解封（如果是之前冻过的则解封，不是就冻结）
		/// </summary>
		[DataMember]
		public byte DecisionLevel
		{
		    // Any byte value is stored, though only the codes in the comment above have a stated
		    // meaning. The setter neither rejects other values nor updates DecisionLevelName, so
		    // the number and its text must be set together.
		    get { return _decisionLevel;}
		    set { _decisionLevel = value; }
		}

		/// <summary>
		/// 精准冻结和精准解封的文本解释
		/// </summary>
		[DataMember]
		public string DecisionLevelName
		{
		    get { return _decisionLevelName;}
		    set { _decisionLevelName = value; }
		}

		/// <summary>
		/// 全款（全款预定），图审员，是否取消购物 地区！
		/// </summary>
		[DataMember]
		public string ManagerOpinion
		{
		    get { return _managerOpinion;}
		    set { _managerOpinion = value; }
		}

		/// <summary>
		/// 全款（全款预定），图审员，职业更改
		/// </summary>
		[DataMember]
		public string PostRectification
		{
		    get { return _postRectification;}
		    set { _postRectification = value; }
		}

		/// <summary>
		/// 全款（全款预定），图审员，职业更改为是
		/// </summary>
		[DataMember]
		public bool IsRectified
		{
		    // IsRectified does not fill RectifiedTime, RectifiedNote or RectifiedDegree. A caller
		    // marking a rectification must set them in the same step; otherwise the time stays at
		    // the DefaultValue date.
		    get { return _isRectified;}
		    set { _isRectified = value; }
		}

		/// <summary>
		/// 全款（全款预定），图审员，更改职业时间
		/// </summary>
		[DataMember]
		public DateTime RectifiedTime
		{
		    get { return _rectifiedTime;}
		    set { _rectifiedTime = value; }
		}

		/// <summary>
		/// 全款（全款预定），图审员，职业更改说明
		/// </summary>
		[DataMember]
		public string RectifiedNote
		{
		    get { return _rectifiedNote;}
		    set { _rectifiedNote = value; }
		}

		/// <summary>
		/// 全款（全款预定），图审员，职业更改身份
		/// </summary>
		[DataMember]
		public string RectifiedDegree
		{
		    get { return _rectifiedDegree;}
		    set { _rectifiedDegree = value; }
		}

		/// <summary>
		/// 补充字段，只对全款有效！图审员，更改多个异常房
		/// </summary>
		[DataMember]
		public bool IsAvailable
		{
		    // A plain flag that starts false. Nothing here checks PostCategory before it is set,
		    // so limiting it to one category is left to callers.
		    get { return _isAvailable;}
		    set { _isAvailable = value; }
		}

		/// <summary>
		/// 仅解封选项的的备选
		/// 1仅解封：补充字段临时记录，来区分，仅全局解封，但是不进行后续的单据冻结；
		/// </summary>
		[DataMember]
		public bool IsEnforced
		{
		    // IsEnforced and EnforcedTime are independent: setting the flag does not stamp the
		    // time, and the time can be set while the flag is false.
		    get { return _isEnforced;}
		    set { _isEnforced = value; }
		}

		/// <summary>
		/// 仅本次报备的备选
		/// 2本单仅报备：补充字段临时记录，本单解封，但是不涉及其他的异常房，不解封
		/// </summary>
		[DataMember]
		public DateTime EnforcedTime
		{
		    // The field is declared as System.DateTime, the same type as the other dates, so it
		    // behaves like them and starts at the DefaultValue date.
		    get { return _enforcedTime;}
		    set { _enforcedTime = value; }
		}

		/// <summary>
		/// 补充字段
		/// </summary>
		[DataMember]
		public string EnforceOfficer
		{
		    get { return _enforceOfficer;}
		    set { _enforceOfficer = value; }
		}

		/// <summary>
		/// 补充字段
		/// </summary>
		[DataMember]
		public string EnforceReason
		{
		    get { return _enforceReason;}
		    set { _enforceReason = value; }
		}

		/// <summary>
		/// 补充字段
		/// </summary>
		[DataMember]
		public string EnforceResult
		{
		    get { return _enforceResult;}
		    set { _enforceResult = value; }
		}

		/// <summary>
		/// 项目代码，图审提交的时候记录一次项目代码
		/// </summary>
		[DataMember]
		public string UnitId
		{
		    // Written as given; no code here captures it at submission time.
		    get { return _unitId;}
		    set { _unitId = value; }
		}

		/// <summary>
		/// 操作类型，测试可否使用trigger触发器自动记录zt。0.1.2.3.4.5表示不同状态。暂定一张businesslog日志，同时存储审批，和图审，对应不同的id
		/// </summary>
		[DataMember]
		public byte State
		{
		    // Any byte from 0 to 255 is kept. State is not tied to status, DecisionLevel or the
		    // flags, so callers must keep them consistent.
		    get { return _state;}
		    set { _state = value; }
		}

		/// <summary>
		/// 操作时间,系统自动生成，最后一次操作时间，我们可以按照时间段，搜索哪些报备还需要继续操作
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
		    // Nothing here updates this when other fields change; it holds what callers assign.
		    // Data deserialized without it yields DateTime.MinValue rather than the DefaultValue
		    // date.
		    get { return _last_modified;}
		    set { _last_modified = value; }
		}

        #endregion

	}   // end class PostAssessmentLog
}
