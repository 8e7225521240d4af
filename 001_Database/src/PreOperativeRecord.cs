/*
 * Holds one pre-operative checklist entry as a serializable data contract. It is keyed by its own
 * ID, a user ID and a case ID. It carries confirmation strings, three risk-opinion texts, three
 * Boolean sign-off flags, a unit ID, a status byte and a last-modified time. Each property is a
 * plain get/set with no checks. Property names rather than field names form the serialized
 * contract, and the serializer emits them alphabetically since no Order is set.
 */
using System;
using System.Data.SqlClient;
using System.Data.SqlTypes;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	[DataContract]
	public class PreOperativeRecord
	{
		#region 实体属性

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
		/// <summary>
		/// An empty string is the starting value, so code that tests for a missing ID should check
		/// for empty as well as null. A deserialized object can hold null here.
		/// </summary>
		private String _sqid = String.Empty;
		/// <summary>
		/// sqid
		/// </summary>
		
		[DataMember]
		public String PreOpId
		{
			get{return _sqid;}
			set{_sqid = value;}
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
		private String _sq_brxx_qr = String.Empty;
		/// <summary>
		/// 术前病人信息确认
		/// </summary>
		
		[DataMember]
		public String PatientInfoConfirmed
		{
			get{return _sq_brxx_qr;}
			set{_sq_brxx_qr = value;}
		}
		private String _sq_ssfs_qr = String.Empty;
		/// <summary>
		/// 术前手术方式确认
		/// </summary>
		
		[DataMember]
		public String SurgeryMethodConfirmed
		{
			get{return _sq_ssfs_qr;}
			set{_sq_ssfs_qr = value;}
		}
		private String _sq_ssbw_qr = String.Empty;
		/// <summary>
		/// 术前手术部位确认
		/// </summary>
		
		[DataMember]
		public String SurgerySiteConfirmed
		{
			get{return _sq_ssbw_qr;}
			set{_sq_ssbw_qr = value;}
		}
		private String _sq_yxzl_qr = String.Empty;
		/// <summary>
		/// sq_yxzl_qr
		/// </summary>
		
		[DataMember]
		public String MedicationConfirmed
		{
			get{return _sq_yxzl_qr;}
			set{_sq_yxzl_qr = value;}
		}
		private String _sq_qt = String.Empty;
		/// <summary>
		/// 术前其他
		/// </summary>
		
		[DataMember]
		public String OtherNotes
		{
			get{return _sq_qt;}
			set{_sq_qt = value;}
		}
		/// <summary>
		/// The three risk-opinion strings are stored independently. None is required, and none is
		/// validated against the confirmation fields.
		/// </summary>
		private String _sq_fxyj_sscs = String.Empty;
		/// <summary>
		/// sq_fxyj_sscs
		/// </summary>
		
		[DataMember]
		public String SurgeryRiskOpinion
		{
			get{return _sq_fxyj_sscs;}
			set{_sq_fxyj_sscs = value;}
		}
		private String _sq_fxyj_mzcs = String.Empty;
		/// <summary>
		/// sq_fxyj_mzcs
		/// </summary>
		
		[DataMember]
		public String AnesthesiaRiskOpinion
		{
			get{return _sq_fxyj_mzcs;}
			set{_sq_fxyj_mzcs = value;}
		}
		private String _sq_fxyj_hscs = String.Empty;
		/// <summary>
		/// sq_fxyj_hscs
		/// </summary>
		
		[DataMember]
		public String NursingRiskOpinion
		{
			get{return _sq_fxyj_hscs;}
			set{_sq_fxyj_hscs = value;}
		}
		/// <summary>
		/// The sign-off flags start false and can be set in any order. The class records only their
		/// current values, not who set them or when.
		/// </summary>
		private Boolean _sq_ssys_qr = false;
		/// <summary>
		/// 术前手术医生确认
		/// </summary>
		
		[DataMember]
		public Boolean sq_ssys_qr
		{
			get{return _sq_ssys_qr;}
			set{_sq_ssys_qr = value;}
		}
		private Boolean _sq_mzys_qr = false;
		/// <summary>
		/// 术前麻醉医生确认
		/// </summary>
		
		[DataMember]
		public Boolean AnesthetistReviewed
		{
			get{return _sq_mzys_qr;}
			set{_sq_mzys_qr = value;}
		}
		private Boolean _sq_xhhs_qr = false;
		/// <summary>
		/// 术前巡回护士确认
		/// </summary>
		
		[DataMember]
		public Boolean NurseReviewed
		{
			get{return _sq_xhhs_qr;}
			set{_sq_xhhs_qr = value;}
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
		/// Status is an unchecked byte that starts at DefaultValue.DefaultValueForByte. Its allowed
		/// values are not enforced here.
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
