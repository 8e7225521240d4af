/*
 * Holds one post-operative checklist entry as a serializable data contract. It is keyed by its own
 * ID, a user ID and a case ID, and carries free-text confirmation and status strings, three
 * Boolean sign-off flags, a unit ID, a status byte and a last-modified time. The properties are
 * plain pass-throughs with no validation, so any consistency between the flags, Status and
 * last_modified rests with the code that fills and saves the record.
 */
using System;
using System.Data.SqlClient;
using System.Data.SqlTypes;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	[DataContract]
	public class PostOperativeRecord
	{
		#region 实体属性

		/// <summary>
		/// These initial values hold only for objects built with new. DataContractSerializer skips
		/// field initializers, so on deserialization a member absent from the payload comes back
		/// null or at its type default.
		/// </summary>
		private String _yhid = String.Empty;
		/// <summary>
		/// yhid
		/// </summary>
		
		[DataMember]
		public String UserId
		{
			get{return _yhid;}
			set{_yhid = value;}
		}
		private String _shid = String.Empty;
		/// <summary>
		/// shid
		/// </summary>
		
		[DataMember]
		public String PostOpId
		{
			get{return _shid;}
			set{_shid = value;}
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
		private String _sh_brxx_qr = String.Empty;
		/// <summary>
		/// 术后病人信息
		/// </summary>
		
		[DataMember]
		public String PatientInfoConfirmed
		{
			get{return _sh_brxx_qr;}
			set{_sh_brxx_qr = value;}
		}
		private String _sh_ssfs_qr = String.Empty;
		/// <summary>
		/// 术后手术方式
		/// </summary>
		
		[DataMember]
		public String SurgeryMethodConfirmed
		{
			get{return _sh_ssfs_qr;}
			set{_sh_ssfs_qr = value;}
		}
		private String _sh_sxyy_qr = String.Empty;
		/// <summary>
		/// sh_sxyy_qr
		/// </summary>
		
		[DataMember]
		public String AdverseReactionConfirmed
		{
			get{return _sh_sxyy_qr;}
			set{_sh_sxyy_qr = value;}
		}
		/// <summary>
		/// The snake-case property name is also the serialized element name, so renaming it breaks
		/// compatibility with stored or transmitted data.
		/// </summary>
		private String _sh_ssyw_qr = String.Empty;
		/// <summary>
		/// sh_ssyw_qr
		/// </summary>
		
		[DataMember]
		public String sh_ssyw_qr
		{
			get{return _sh_ssyw_qr;}
			set{_sh_ssyw_qr = value;}
		}
		private String _sh_ssbb_qr = String.Empty;
		/// <summary>
		/// sh_ssbb_qr
		/// </summary>
		
		[DataMember]
		public String SurgicalReportConfirmed
		{
			get{return _sh_ssbb_qr;}
			set{_sh_ssbb_qr = value;}
		}
		private String _sh_pfwz_qr = String.Empty;
		/// <summary>
		/// sh_pfwz_qr
		/// </summary>
		
		[DataMember]
		public String WoundPositionConfirmed
		{
			get{return _sh_pfwz_qr;}
			set{_sh_pfwz_qr = value;}
		}
		/// <summary>
		/// ManagementStatus and RecoveryPeriod are free text. Unlike the confirmation fields above,
		/// no sign-off flag in this class relates to them.
		/// </summary>
		private String _sh_glqk = String.Empty;
		/// <summary>
		/// 术后管路情况
		/// </summary>
		
		[DataMember]
		public String ManagementStatus
		{
			get{return _sh_glqk;}
			set{_sh_glqk = value;}
		}
		private String _sh_hzqx = String.Empty;
		/// <summary>
		/// 术后患者去向
		/// </summary>
		
		[DataMember]
		public String RecoveryPeriod
		{
			get{return _sh_hzqx;}
			set{_sh_hzqx = value;}
		}
		private String _sh_qt = String.Empty;
		/// <summary>
		/// 术后其他
		/// </summary>
		
		[DataMember]
		public String OtherNotes
		{
			get{return _sh_qt;}
			set{_sh_qt = value;}
		}
		/// <summary>
		/// Each flag defaults to false and is independent. Setting one does not touch the others,
		/// Status or last_modified.
		/// </summary>
		private Boolean _sh_ssys_qr = false;
		/// <summary>
		/// 术后手术医生确认
		/// </summary>
		
		[DataMember]
		public Boolean sh_ssys_qr
		{
			get{return _sh_ssys_qr;}
			set{_sh_ssys_qr = value;}
		}
		private Boolean _sh_mzys_qr = false;
		/// <summary>
		/// 术后麻醉医生确认
		/// </summary>
		
		[DataMember]
		public Boolean AnesthetistReviewed
		{
			get{return _sh_mzys_qr;}
			set{_sh_mzys_qr = value;}
		}
		private Boolean _sh_xhhs_qr = false;
		/// <summary>
		/// 术后巡回护士确认
		/// </summary>
		
		[DataMember]
		public Boolean NurseReviewed
		{
			get{return _sh_xhhs_qr;}
			set{_sh_xhhs_qr = value;}
		}
		private String _dwid = String.Empty;
		/// <summary>
		/// dwid
		/// </summary>
		
		[DataMember]
		public String UnitId
		{
			get{return _dwid;}
			set{_dwid = value;}
		}
		private Byte _zt = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// zt
		/// </summary>
		
		[DataMember]
		public Byte Status
		{
			get{return _zt;}
			set{_zt = value;}
		}
		/// <summary>
		/// Must be assigned explicitly when the record is saved, because no setter updates it.
		/// Until then it reads as DefaultValue.DefaultValueForNullDate.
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
