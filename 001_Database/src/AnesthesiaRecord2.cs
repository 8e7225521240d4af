/*
 * Holds one anesthesia checklist entry as a serializable data contract. It links the entry to a
 * user, an anesthesia entry and a case, and carries a run of free-text confirmation fields, three
 * Boolean sign-off flags, a status byte, a unit ID and a last-modified time. Every property is a
 * plain get/set over a private field, with no validation or side effects, so the object only
 * carries data between storage and callers. Fields start at String.Empty, false or the shared
 * DefaultValue constants, so a freshly constructed instance returns no null until a caller assigns
 * one.
 */
using System;
using System.Data.SqlClient;
using System.Data.SqlTypes;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// [DataContract] is given no Name or Namespace, so the contract name is the class name in a
	/// namespace derived from the CLR namespace Database. Renaming the class or its namespace
	/// changes what peers must send and expect.
	/// </summary>
	[DataContract]
	public class AnesthesiaRecord2
	{
		#region 实体属性

		/// <summary>
		/// DataContractSerializer does not run field initializers when it deserializes. On a
		/// received object, any member missing from the payload is null, or false, 0 or
		/// DateTime.MinValue for the value types, not the defaults written here.
		/// </summary>
		private String _yhid = String.Empty;
		/// <summary>
		/// 用户ID
		/// </summary>
		
		[DataMember]
		public String UserId
		{
			get{return _yhid;}
			set{_yhid = value;}
		}
		private String _mzid = String.Empty;
		/// <summary>
		/// 麻醉ID
		/// </summary>
		
		[DataMember]
		public String AnesthesiaId
		{
			get{return _mzid;}
			set{_mzid = value;}
		}
		private String _hcid = String.Empty;
		/// <summary>
		/// hcid
		/// </summary>
		
		[DataMember]
		public String CaseId
		{
			get{return _hcid;}
			set{_hcid = value;}
		}
		/// <summary>
		/// The confirmation fields are strings, not Booleans, so they accept any text. An untouched
		/// field serializes as an empty element, while an assigned null is written as nil, and
		/// readers see these as different values.
		/// </summary>
		private String _mz_brxx_qr = String.Empty;
		/// <summary>
		/// 麻醉病人信息
		/// </summary>
		
		[DataMember]
		public String PatientInfoConfirmed
		{
			get{return _mz_brxx_qr;}
			set{_mz_brxx_qr = value;}
		}
		private String _mz_ssfs_qr = String.Empty;
		/// <summary>
		/// 麻醉手术方式
		/// </summary>
		
		[DataMember]
		public String SurgeryMethodConfirmed
		{
			get{return _mz_ssfs_qr;}
			set{_mz_ssfs_qr = value;}
		}
		private String _mz_ssbw_qr = String.Empty;
		/// <summary>
		/// 麻醉手术部位
		/// </summary>
		
		[DataMember]
		public String SurgerySiteConfirmed
		{
			get{return _mz_ssbw_qr;}
			set{_mz_ssbw_qr = value;}
		}
		private String _mz_sszq_qr = String.Empty;
		/// <summary>
		/// mz_sszq_qr
		/// </summary>
		
		[DataMember]
		public String SurgeryPeriodConfirmed
		{
			get{return _mz_sszq_qr;}
			set{_mz_sszq_qr = value;}
		}
		private String _mz_mzzq_qr = String.Empty;
		/// <summary>
		/// mz_mzzq_qr
		/// </summary>
		
		[DataMember]
		public String AnesthesiaPeriodConfirmed
		{
			get{return _mz_mzzq_qr;}
			set{_mz_mzzq_qr = value;}
		}
		private String _mz_mzfs_qr = String.Empty;
		/// <summary>
		/// 麻醉麻醉方式
		/// </summary>
		
		[DataMember]
		public String AnesthesiaMethodConfirmed
		{
			get{return _mz_mzfs_qr;}
			set{_mz_mzfs_qr = value;}
		}
		private String _mz_mzsb_qr = String.Empty;
		/// <summary>
		/// 麻醉麻醉设备
		/// </summary>
		
		[DataMember]
		public String AnesthesiaEquipmentConfirmed
		{
			get{return _mz_mzsb_qr;}
			set{_mz_mzsb_qr = value;}
		}
		private String _mz_jmtd_qr = String.Empty;
		/// <summary>
		/// 麻醉静脉通道
		/// </summary>
		
		[DataMember]
		public String AirwayConfirmed
		{
			get{return _mz_jmtd_qr;}
			set{_mz_jmtd_qr = value;}
		}
		private String _mz_gms_qr = String.Empty;
		/// <summary>
		/// 麻醉过敏史
		/// </summary>
		
		[DataMember]
		public String AllergyHistoryConfirmed
		{
			get{return _mz_gms_qr;}
			set{_mz_gms_qr = value;}
		}
		private String _mz_kjps_qr = String.Empty;
		/// <summary>
		/// mz_kjps_qr
		/// </summary>
		
		[DataMember]
		public String AntibioticConfirmed
		{
			get{return _mz_kjps_qr;}
			set{_mz_kjps_qr = value;}
		}
		private String _mz_yqsb_qr = String.Empty;
		/// <summary>
		/// 麻醉仪器设备
		/// </summary>
		
		[DataMember]
		public String InstrumentsConfirmed
		{
			get{return _mz_yqsb_qr;}
			set{_mz_yqsb_qr = value;}
		}
		private String _mz_pfwz_qr = String.Empty;
		/// <summary>
		/// mz_pfwz_qr
		/// </summary>
		
		[DataMember]
		public String BodyPositionConfirmed
		{
			get{return _mz_pfwz_qr;}
			set{_mz_pfwz_qr = value;}
		}
		private String _mz_sypf_qr = String.Empty;
		/// <summary>
		/// mz_sypf_qr
		/// </summary>
		
		[DataMember]
		public String PostureConfirmed
		{
			get{return _mz_sypf_qr;}
			set{_mz_sypf_qr = value;}
		}
		private String _mz_knqd_qr = String.Empty;
		/// <summary>
		/// 麻醉困难气道
		/// </summary>
		
		[DataMember]
		public String DifficultAirwayConfirmed
		{
			get{return _mz_knqd_qr;}
			set{_mz_knqd_qr = value;}
		}
		/// <summary>
		/// Stored independently of DifficultAirwayConfirmed. Nothing in the class requires one to
		/// be filled when the other is.
		/// </summary>
		private String _mz_knqd_sb_zb = String.Empty;
		/// <summary>
		/// mz_knqd_sb_zb
		/// </summary>
		
		[DataMember]
		public String DifficultAirwayRemarks
		{
			get{return _mz_knqd_sb_zb;}
			set{_mz_knqd_sb_zb = value;}
		}
		private String _mz_wxfx_qr = String.Empty;
		/// <summary>
		/// 麻醉误吸风险
		/// </summary>
		
		[DataMember]
		public String ComplicationRiskConfirmed
		{
			get{return _mz_wxfx_qr;}
			set{_mz_wxfx_qr = value;}
		}
		private String _mz_wxfx_sb_zb = String.Empty;
		/// <summary>
		/// mz_wxfx_sb_zb
		/// </summary>
		
		[DataMember]
		public String ComplicationRiskRemarks
		{
			get{return _mz_wxfx_sb_zb;}
			set{_mz_wxfx_sb_zb = value;}
		}
		private String _mz_sqbx_qr = String.Empty;
		/// <summary>
		/// mz_sqbx_qr
		/// </summary>
		
		[DataMember]
		public String PreoperativeHistoryConfirmed
		{
			get{return _mz_sqbx_qr;}
			set{_mz_sqbx_qr = value;}
		}
		/// <summary>
		/// This property keeps its snake-case name, which is also its serialized element name, so
		/// renaming it changes the contract.
		/// </summary>
		private String _mz_sxty_qr = String.Empty;
		/// <summary>
		/// mz_sxty_qr
		/// </summary>
		
		[DataMember]
		public String mz_sxty_qr
		{
			get{return _mz_sxty_qr;}
			set{_mz_sxty_qr = value;}
		}
		private String _mz_yxzl_qr = String.Empty;
		/// <summary>
		/// mz_yxzl_qr
		/// </summary>
		
		[DataMember]
		public String MedicationConfirmed
		{
			get{return _mz_yxzl_qr;}
			set{_mz_yxzl_qr = value;}
		}
		private String _mz_jt_qr = String.Empty;
		/// <summary>
		/// mz_jt_qr
		/// </summary>
		
		[DataMember]
		public String SpecialNeedsConfirmed
		{
			get{return _mz_jt_qr;}
			set{_mz_jt_qr = value;}
		}
		private String _mz_tnzr_qr = String.Empty;
		/// <summary>
		/// mz_tnzr_qr
		/// </summary>
		
		[DataMember]
		public String IntubationConfirmed
		{
			get{return _mz_tnzr_qr;}
			set{_mz_tnzr_qr = value;}
		}
		private String _mz_qt = String.Empty;
		/// <summary>
		/// 麻醉其他
		/// </summary>
		
		[DataMember]
		public String OtherNotes
		{
			get{return _mz_qt;}
			set{_mz_qt = value;}
		}
		/// <summary>
		/// The three Boolean flags default to false and are set one by one. The class does not
		/// require all of them before Status or last_modified change.
		/// </summary>
		private Boolean _mz_ssys_qr = false;
		/// <summary>
		/// 麻醉手术医生确认
		/// </summary>
		
		[DataMember]
		public Boolean mz_ssys_qr
		{
			get{return _mz_ssys_qr;}
			set{_mz_ssys_qr = value;}
		}
		private Boolean _mz_mzys_qr = false;
		/// <summary>
		/// 麻醉麻醉师确认
		/// </summary>
		
		[DataMember]
		public Boolean AnesthetistReviewed
		{
			get{return _mz_mzys_qr;}
			set{_mz_mzys_qr = value;}
		}
		private Boolean _mz_xhhs_qr = false;
		/// <summary>
		/// 麻醉巡回护士确认
		/// </summary>
		
		[DataMember]
		public Boolean NurseReviewed
		{
			get{return _mz_xhhs_qr;}
			set{_mz_xhhs_qr = value;}
		}
		/// <summary>
		/// Status is a raw byte with no range check, so any value from 0 to 255 is stored as given.
		/// It starts at DefaultValue.DefaultValueForByte.
		/// </summary>
		private Byte _zt = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// 状态
		/// </summary>
		
		[DataMember]
		public Byte Status
		{
			get{return _zt;}
			set{_zt = value;}
		}
		private String _dwid = String.Empty;
		/// <summary>
		/// 单位ID
		/// </summary>
		
		[DataMember]
		public String UnitId
		{
			get{return _dwid;}
			set{_dwid = value;}
		}
		/// <summary>
		/// No other setter touches this timestamp, so whoever saves the record must assign it.
		/// Otherwise it stays at DefaultValue.DefaultValueForNullDate.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// last_modified
		/// </summary>
		
		[DataMember]
		public DateTime last_modified
		{
			get{return _last_modified;}
			set{_last_modified = value;}
		}

		#endregion
    }
}
