/*
 * Holds one transfer log entry as a data contract: the shared log header members, then the
 * transfer-out, receiving, settlement and referral details. Each value lives in a private field
 * behind a [DataMember] property that DataContractSerializer reads and writes by property name.
 * The boolean flags and the dates, names and ids around them are independent members. Setting a
 * flag therefore never fills or clears the related details, and callers must keep them consistent.
 * Since the serializer does not run the constructor, members absent from incoming data arrive as
 * null, false or the zero value.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 与TransferLogRecord相关应用类请继承本类
	/// 本文件为数据实体层类实现，本类为可选
	/// </summary>
	[DataContract]
	public class TransferLogRecord
	{
        /// <summary>
        /// 构造函数
        /// </summary>
        public TransferLogRecord()
		{
		}
		/// <summary>
		/// String members start as string.Empty, yet the setters take null without complaint.
		/// </summary>
		private string _rzid = string.Empty;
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
		/// <summary>
		/// RecordItemId and SourceItemId are two separate ids, and nothing here requires either to
		/// be filled.
		/// </summary>
		private string _gwycfid = string.Empty;
        [DataMember]
				public string RecordItemId
				{
					set{_gwycfid = value;}
					get{return _gwycfid;}
				}
		private string _ycfid = string.Empty;
        [DataMember]
				public string SourceItemId
				{
					set{_ycfid = value;}
					get{return _ycfid;}
				}
		/// <summary>
		/// ReportDate and TransferDate are independent. Neither is derived from the other, and no
		/// order between them is checked.
		/// </summary>
		private System.DateTime _zctbrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
				public System.DateTime ReportDate
				{
					set{_zctbrq = value;}
					get{return _zctbrq;}
				}
		private System.DateTime _zcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
				public System.DateTime TransferDate
				{
					set{_zcrq = value;}
					get{return _zcrq;}
				}
		/// <summary>
		/// TransferUnitId and TransferUnitName are stored separately, so a changed id keeps the old
		/// name unless the caller sets both.
		/// </summary>
		private string _zcdwid = string.Empty;
        [DataMember]
				public string TransferUnitId
				{
					set{_zcdwid = value;}
					get{return _zcdwid;}
				}
		private string _zcdwmc = string.Empty;
        [DataMember]
				public string TransferUnitName
				{
					set{_zcdwmc = value;}
					get{return _zcdwmc;}
				}
		/// <summary>
		/// zcksid keeps its lowercase name as the contract member name. Renaming it would change
		/// the serialized name.
		/// </summary>
		private string _zcksid = string.Empty;
        [DataMember]
				public string zcksid
				{
					set{_zcksid = value;}
					get{return _zcksid;}
				}
		private string _zcksmc = string.Empty;
        [DataMember]
				public string TransferDeptName
				{
					set{_zcksmc = value;}
					get{return _zcksmc;}
				}
		private string _zcys = string.Empty;
        [DataMember]
				public string TransferDoctor
				{
					set{_zcys = value;}
					get{return _zcys;}
				}
		private string _zcysid = string.Empty;
        [DataMember]
				public string TransferDoctorId
				{
					set{_zcysid = value;}
					get{return _zcysid;}
				}
		/// <summary>
		/// The phone number is plain text with no format or length check.
		/// </summary>
		private string _zcys_lxdh = string.Empty;
        [DataMember]
				public string TransferDoctorPhone
				{
					set{_zcys_lxdh = value;}
					get{return _zcys_lxdh;}
				}
		private string _zrdwid = string.Empty;
        [DataMember]
				public string ReceivingUnitId
				{
					set{_zrdwid = value;}
					get{return _zrdwid;}
				}
		private string _zrdwmc = string.Empty;
        [DataMember]
				public string ReceivingUnitName
				{
					set{_zrdwmc = value;}
					get{return _zrdwmc;}
				}
		/// <summary>
		/// Bool members start false, so a fresh or deserialized record cannot distinguish never set
		/// from explicitly false.
		/// </summary>
		private bool _kszz = false;
        [DataMember]
				public bool IsReferralStarted
				{
					set{_kszz = value;}
					get{return _kszz;}
				}
		private string _zrksid = string.Empty;
        [DataMember]
				public string zrksid
				{
					set{_zrksid = value;}
					get{return _zrksid;}
				}
		private string _zrksmc = string.Empty;
        [DataMember]
				public string ReceivingDeptName
				{
					set{_zrksmc = value;}
					get{return _zrksmc;}
				}
		private string _gwys = string.Empty;
        [DataMember]
				public string ResponsibleDoctor
				{
					set{_gwys = value;}
					get{return _gwys;}
				}
		private string _zzyy = string.Empty;
        [DataMember]
				public string ReferralReason
				{
					set{_zzyy = value;}
					get{return _zzyy;}
				}
		/// <summary>
		/// IsSettled does not set or clear SettleReportDate, SettleDate or the settlement text. A
		/// record can hold true here with those still at their defaults, or false with them filled.
		/// </summary>
		private bool _jz = false;
        [DataMember]
				public bool IsSettled
				{
					set{_jz = value;}
					get{return _jz;}
				}
		/// <summary>
		/// An unset settlement date holds the shared eroStandComm.DefaultValue date value, and
		/// callers compare against it to detect that no date was given.
		/// </summary>
		private System.DateTime _jztbrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
				public System.DateTime SettleReportDate
				{
					set{_jztbrq = value;}
					get{return _jztbrq;}
				}
		private System.DateTime _jzrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
				public System.DateTime SettleDate
				{
					set{_jzrq = value;}
					get{return _jzrq;}
				}
		private string _jz_zd = string.Empty;
        [DataMember]
				public string SettleDiagnosis
				{
					set{_jz_zd = value;}
					get{return _jz_zd;}
				}
		private string _jz_cl = string.Empty;
        [DataMember]
				public string SettleTreatment
				{
					set{_jz_cl = value;}
					get{return _jz_cl;}
				}
		private string _jzys = string.Empty;
        [DataMember]
				public string SettleDoctor
				{
					set{_jzys = value;}
					get{return _jzys;}
				}
		/// <summary>
		/// jzysid and SettleDoctor are set independently, and no agreement between them is checked.
		/// </summary>
		private string _jzysid = string.Empty;
        [DataMember]
				public string jzysid
				{
					set{_jzysid = value;}
					get{return _jzysid;}
				}
		private string _jzys_lxdh = string.Empty;
        [DataMember]
				public string SettleDoctorPhone
				{
					set{_jzys_lxdh = value;}
					get{return _jzys_lxdh;}
				}
		/// <summary>
		/// IsReferred, IsReferralStarted and ReferralSucceeded are three separate flags. No
		/// combination is rejected, so ReferralSucceeded can be true while IsReferred is false.
		/// </summary>
		private bool _zz = false;
        [DataMember]
				public bool IsReferred
				{
					set{_zz = value;}
					get{return _zz;}
				}
		private string _zzsm = string.Empty;
        [DataMember]
				public string ReferralNote
				{
					set{_zzsm = value;}
					get{return _zzsm;}
				}
		/// <summary>
		/// ReferralTime is a full DateTime kept as given. Nothing here strips or compares a
		/// time-of-day part.
		/// </summary>
		private System.DateTime _zzsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
				public System.DateTime ReferralTime
				{
					set{_zzsj = value;}
					get{return _zzsj;}
				}
		private string _zzys = string.Empty;
        [DataMember]
				public string ReferralDoctor
				{
					set{_zzys = value;}
					get{return _zzys;}
				}
		private string _zzysid = string.Empty;
        [DataMember]
				public string ReferralDoctorId
				{
					set{_zzysid = value;}
					get{return _zzysid;}
				}
		private bool _zzsuc = false;
        [DataMember]
				public bool ReferralSucceeded
				{
					set{_zzsuc = value;}
					get{return _zzsuc;}
				}
		private string _dwid = string.Empty;
        [DataMember]
				public string UnitId
				{
					set{_dwid = value;}
					get{return _dwid;}
				}
		/// <summary>
		/// State holds any byte from 0 to 255, and this class defines no valid set.
		/// </summary>
		private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
				public byte State
				{
					set{_zt = value;}
					get{return _zt;}
				}
		/// <summary>
		/// last_modified is not refreshed by any setter here; only the caller changes it.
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
