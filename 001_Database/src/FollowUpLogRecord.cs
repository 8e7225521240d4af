/*
 * Holds one follow-up log entry as a data contract. Each value sits in a private field behind a
 * public property marked [DataMember], so DataContractSerializer reads and writes the properties
 * under their public names. No member depends on another, and no call order is needed. Each setter
 * stores what it is given without checks, and each getter returns it unchanged. The field
 * initializers run only through the constructor, and DataContractSerializer builds objects without
 * calling it, so members missing from incoming data come back as null or their type's zero value.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 与FollowUpLogRecord相关应用类请继承本类
	/// 本文件为数据实体层类实现，本类为可选
	/// </summary>
	[DataContract]
	public class FollowUpLogRecord
	{
        /// <summary>
        /// 构造函数
        /// </summary>
        public FollowUpLogRecord()
		{
		}
		/// <summary>
		/// String members start as string.Empty, so a newly built record holds no null text. The
		/// setter still accepts null, so readers cannot rely on a non-null value.
		/// </summary>
		private string _rzid = string.Empty;
        /// <summary>
        /// The attribute gives no Name, so the serialized member name is the property name LogId.
        /// Renaming the property changes the contract and breaks peers that still send or expect
        /// the old name.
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
		/// DateTime cannot hold null, so an unset date carries the shared
		/// eroStandComm.DefaultValue.DefaultValueForNullDate value. Code that must tell a missing
		/// date from a real one has to compare against that same value.
		/// </summary>
		private System.DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
				public System.DateTime LogDate
				{
					set{_rq = value;}
					get{return _rq;}
				}
		/// <summary>
		/// The contract name is lowercase status, exactly as declared. The value is free text, and
		/// this class enforces no allowed set.
		/// </summary>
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
		private string _gwycfid = string.Empty;
        [DataMember]
				public string RecordItemId
				{
					set{_gwycfid = value;}
					get{return _gwycfid;}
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
		/// OutcomeScore is stored apart from FollowUpOutcome, and setting one never updates the
		/// other.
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
		private string _zs = string.Empty;
        [DataMember]
				public string Symptoms
				{
					set{_zs = value;}
					get{return _zs;}
				}
		private string _fzjc = string.Empty;
        [DataMember]
				public string AuxiliaryExam
				{
					set{_fzjc = value;}
					get{return _fzjc;}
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
		private System.DateTime _yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
				public System.DateTime AppointmentDate
				{
					set{_yyrq = value;}
					get{return _yyrq;}
				}
		/// <summary>
		/// AppointmentWeekday is its own string and is not derived from AppointmentDate. Changing
		/// the date leaves the weekday as it was unless the caller updates both.
		/// </summary>
		private string _yyrq_xqi = string.Empty;
        [DataMember]
				public string AppointmentWeekday
				{
					set{_yyrq_xqi = value;}
					get{return _yyrq_xqi;}
				}
		private string _yyyy = string.Empty;
        [DataMember]
				public string AppointmentUnit
				{
					set{_yyyy = value;}
					get{return _yyyy;}
				}
		private string _yyyyid = string.Empty;
        [DataMember]
				public string AppointmentUnitId
				{
					set{_yyyyid = value;}
					get{return _yyyyid;}
				}
		private string _yyys = string.Empty;
        [DataMember]
				public string AppointmentDoctor
				{
					set{_yyys = value;}
					get{return _yyys;}
				}
		private string _yyysid = string.Empty;
        /// <summary>
        /// AppointmentDoctor and AppointmentDoctorId are set independently, and nothing here checks
        /// that they agree.
        /// </summary>
        [DataMember]
				public string AppointmentDoctorId
				{
					set{_yyysid = value;}
					get{return _yyysid;}
				}
		/// <summary>
		/// State is a byte and so holds 0 to 255. A caller converting a wider number must keep it
		/// in range, or the cast wraps or throws depending on checked context.
		/// </summary>
		private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
				public byte State
				{
					set{_zt = value;}
					get{return _zt;}
				}
		private string _dwid = string.Empty;
        [DataMember]
				public string UnitId
				{
					set{_dwid = value;}
					get{return _dwid;}
				}
		/// <summary>
		/// No setter in this class touches last_modified; it holds only what a caller assigns.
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
