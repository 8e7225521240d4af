/*
 * Holds one follow-up summary log entry as a data contract, with each value in a private field
 * exposed through a [DataMember] property for DataContractSerializer. Its first eight members and
 * most of its follow-up members have the same names and types as those in FollowUpLogRecord. The
 * two classes share no base type, though, so moving data between them means copying member by
 * member. Setters store values unchecked, and no member depends on another.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 与FollowUpSummaryLogRecord相关应用类请继承本类
	/// 本文件为数据实体层类实现，本类为可选
	/// </summary>
	[DataContract]
	public class FollowUpSummaryLogRecord
	{
        /// <summary>
        /// 构造函数
        /// </summary>
        public FollowUpSummaryLogRecord()
		{
		}
		/// <summary>
		/// Every string member starts as string.Empty, but the setters accept null. Deserialized
		/// objects skip this initializer, so absent members arrive as null.
		/// </summary>
		private string _rzid = string.Empty;
        /// <summary>
        /// Members without an Order value are serialized in alphabetical order, not in declaration
        /// order. Adding a member can therefore shift the element order on the wire.
        /// </summary>
        [DataMember]
				public string LogId
				{
					set{_rzid = value;}
					get{return _rzid;}
				}
		private string _czyid = string.Empty;
        [DataMember]
				public string OperatorId
				{
					set{_czyid = value;}
					get{return _czyid;}
				}
		private string _czyxm = string.Empty;
        [DataMember]
				public string OperatorName
				{
					set{_czyxm = value;}
					get{return _czyxm;}
				}
		/// <summary>
		/// This date starts from the shared eroStandComm.DefaultValue value, as every DateTime here
		/// does. Comparing against that value is the only way to see that a date was never set.
		/// </summary>
		private System.DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
				public System.DateTime LogDate
				{
					set{_rq = value;}
					get{return _rq;}
				}
		private string _status = string.Empty;
        [DataMember]
				public string status
				{
					set{_status = value;}
					get{return _status;}
				}
		private string _rzbz = string.Empty;
        [DataMember]
				public string LogRemark
				{
					set{_rzbz = value;}
					get{return _rzbz;}
				}
		private string _yhid = string.Empty;
        [DataMember]
				public string UserId
				{
					set{_yhid = value;}
					get{return _yhid;}
				}
		private string _sjid = string.Empty;
        [DataMember]
				public string EventId
				{
					set{_sjid = value;}
					get{return _sjid;}
				}
		private string _ycfid = string.Empty;
        [DataMember]
				public string SourceItemId
				{
					set{_ycfid = value;}
					get{return _ycfid;}
				}
		/// <summary>
		/// PairedRecord and dybid are separate strings with no link enforced between them.
		/// </summary>
		private string _dyb = string.Empty;
        [DataMember]
				public string PairedRecord
				{
					set{_dyb = value;}
					get{return _dyb;}
				}
		private string _dybid = string.Empty;
        [DataMember]
				public string dybid
				{
					set{_dybid = value;}
					get{return _dybid;}
				}
		private System.DateTime _sfrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
				public System.DateTime FollowUpDate
				{
					set{_sfrq = value;}
					get{return _sfrq;}
				}
		private string _yz = string.Empty;
        [DataMember]
				public string FollowUpOutcome
				{
					set{_yz = value;}
					get{return _yz;}
				}
		/// <summary>
		/// The int starts from eroStandComm.DefaultValue.DefaultValueForInt, not from a value set
		/// by this class. A caller cannot tell an unset score from one set to that same number.
		/// </summary>
		private int _yz2 = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
				public int OutcomeScore
				{
					set{_yz2 = value;}
					get{return _yz2;}
				}
		private string _sffs = string.Empty;
        [DataMember]
				public string FollowUpMethod
				{
					set{_sffs = value;}
					get{return _sffs;}
				}
		private string _sfsm = string.Empty;
        [DataMember]
				public string FollowUpNote
				{
					set{_sfsm = value;}
					get{return _sfsm;}
				}
		private string _sfyy = string.Empty;
        [DataMember]
				public string FollowUpAdvice
				{
					set{_sfyy = value;}
					get{return _sfyy;}
				}
		private string _sfyyid = string.Empty;
        [DataMember]
				public string FollowUpAdviceId
				{
					set{_sfyyid = value;}
					get{return _sfyyid;}
				}
		private string _sfys = string.Empty;
        [DataMember]
				public string FollowUpDoctor
				{
					set{_sfys = value;}
					get{return _sfys;}
				}
		private string _sfysid = string.Empty;
        [DataMember]
				public string sfysid
				{
					set{_sfysid = value;}
					get{return _sfysid;}
				}
		/// <summary>
		/// RemarkNote is stored apart from LogRemark, so writing one leaves the other unchanged.
		/// </summary>
		private string _bzsm = string.Empty;
        [DataMember]
				public string RemarkNote
				{
					set{_bzsm = value;}
					get{return _bzsm;}
				}
		private string _dwid = string.Empty;
        [DataMember]
				public string UnitId
				{
					set{_dwid = value;}
					get{return _dwid;}
				}
		/// <summary>
		/// The byte State accepts any value from 0 to 255, and no set of valid states is checked
		/// here.
		/// </summary>
		private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
				public byte State
				{
					set{_zt = value;}
					get{return _zt;}
				}
		/// <summary>
		/// last_modified changes only when a caller assigns it; no other setter updates it.
		/// </summary>
		private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
				public System.DateTime last_modified
				{
					set{_last_modified = value;}
					get{return _last_modified;}
				}
	}
}
