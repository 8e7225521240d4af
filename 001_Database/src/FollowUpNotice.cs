/*
 * Carries one follow-up notice row through the data contract: each [DataMember] property reads or
 * writes exactly one private field and nothing else. Defaults are empty strings, false for the
 * exam flags and eroStandComm DefaultValue constants for the int, byte and date fields. Properties
 * are independent, so setters can run in any order and no value is derived from another.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 数据库sj_bb_gmsfw_tz表的数据模型
	/// </summary>
	[DataContract]
	public class FollowUpNotice
	{
		/// <summary>
		/// Under [DataContract] these private fields are not serialized themselves. The
		/// [DataMember] properties carry their values under the property names, so renaming a
		/// property changes the contract while renaming a field does not.
		/// </summary>
		private string _sjid = string.Empty;
		private string _dqid = string.Empty;
		private int _nf = DefaultValue.DefaultValueForInt;
		private string _yf = string.Empty;
		private string _hklb = string.Empty;
		private string _lx = string.Empty;
		private string _ycfid = string.Empty;
		private DateTime _fwrq = DefaultValue.DefaultValueForNullDate;
		private string _fwyz = string.Empty;
		private byte _fwyz2 = DefaultValue.DefaultValueForByte;
		private string _fwyy = string.Empty;
		private string _fwyyid = string.Empty;
		private bool _fnbj_jkjc = false;
		private bool _fzjc_xcg = false;
		private bool _fzjc_ncg = false;
		private bool _fzjc_gg = false;
		private bool _fzjc_sg = false;
		private bool _fzjc_hbv = false;
		private bool _fzjc_hiv = false;
		private bool _fzjc_tp = false;
		private bool _fzjcj_xx = false;
		private bool _fzjc_ogtt = false;
		private bool _fzjc_bc = false;
		private byte _fzjc_sl = DefaultValue.DefaultValueForByte;
		private bool _sd = false;
		private DateTime _sd_rq = DefaultValue.DefaultValueForNullDate;
		private string _sd_czyxm = string.Empty;
		private string _sd_czyid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
		private string _cjczyxm = string.Empty;
		private string _cjczyid = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// Empty apart from the field initializers, so right after construction each property
		/// returns its default.
		/// </summary>
		public FollowUpNotice()
		{
		}
		[DataMember]
		public string RecordId
		{
			set{ _sjid = value;}
			get{return _sjid;}
		}
		[DataMember]
		public string RegionId
		{
			set{ _dqid = value;}
			get{return _dqid;}
		}
		[DataMember]
		public int Year
		{
			set{ _nf = value;}
			get{return _nf;}
		}
		/// <summary>
		/// Year is an int but Month is kept as a string, so nothing here checks that Month holds a
		/// number or a value from 1 to 12.
		/// </summary>
		[DataMember]
		public string Month
		{
			set{ _yf = value;}
			get{return _yf;}
		}
		[DataMember]
		public string RegistrationCategory
		{
			set{ _hklb = value;}
			get{return _hklb;}
		}
		[DataMember]
		public string RecordType
		{
			set{ _lx = value;}
			get{return _lx;}
		}
		[DataMember]
		public string VisitId
		{
			set{ _ycfid = value;}
			get{return _ycfid;}
		}
		[DataMember]
		public DateTime ServiceDate
		{
			set{ _fwrq = value;}
			get{return _fwrq;}
		}
		[DataMember]
		public string ServiceResult
		{
			set{ _fwyz = value;}
			get{return _fwyz;}
		}
		/// <summary>
		/// ServiceResult and ServiceResultCode are stored separately. Setting one never updates the
		/// other, so callers keep the text and the code in step themselves.
		/// </summary>
		[DataMember]
		public byte ServiceResultCode
		{
			set{ _fwyz2 = value;}
			get{return _fwyz2;}
		}
		[DataMember]
		public string ServiceReason
		{
			set{ _fwyy = value;}
			get{return _fwyy;}
		}
		[DataMember]
		public string ServiceReasonId
		{
			set{ _fwyyid = value;}
			get{return _fwyyid;}
		}
		[DataMember]
		public bool HealthEducationGiven
		{
			set{ _fnbj_jkjc = value;}
			get{return _fnbj_jkjc;}
		}
		[DataMember]
		public bool BloodRoutineChecked
		{
			set{ _fzjc_xcg = value;}
			get{return _fzjc_xcg;}
		}
		[DataMember]
		public bool UrineRoutineChecked
		{
			set{ _fzjc_ncg = value;}
			get{return _fzjc_ncg;}
		}
		[DataMember]
		public bool LiverFunctionChecked
		{
			set{ _fzjc_gg = value;}
			get{return _fzjc_gg;}
		}
		[DataMember]
		public bool KidneyFunctionChecked
		{
			set{ _fzjc_sg = value;}
			get{return _fzjc_sg;}
		}
		[DataMember]
		public bool HbvChecked
		{
			set{ _fzjc_hbv = value;}
			get{return _fzjc_hbv;}
		}
		[DataMember]
		public bool HivChecked
		{
			set{ _fzjc_hiv = value;}
			get{return _fzjc_hiv;}
		}
		[DataMember]
		public bool SyphilisChecked
		{
			set{ _fzjc_tp = value;}
			get{return _fzjc_tp;}
		}
		[DataMember]
		public bool BloodSugarChecked
		{
			set{ _fzjcj_xx = value;}
			get{return _fzjcj_xx;}
		}
		[DataMember]
		public bool GlucoseToleranceChecked
		{
			set{ _fzjc_ogtt = value;}
			get{return _fzjc_ogtt;}
		}
		[DataMember]
		public bool OtherExamChecked
		{
			set{ _fzjc_bc = value;}
			get{return _fzjc_bc;}
		}
		/// <summary>
		/// Kept independently of the exam flags above. For example, switching three flags to true
		/// leaves ExamCount at its previous value until a caller sets it to 3.
		/// </summary>
		[DataMember]
		public byte ExamCount
		{
			set{ _fzjc_sl = value;}
			get{return _fzjc_sl;}
		}
		/// <summary>
		/// IsSigned, SignedDate, SignedByName and SignedById are separate fields. Marking the
		/// notice signed does not stamp the date or the operator, so a caller sets them together.
		/// </summary>
		[DataMember]
		public bool IsSigned
		{
			set{ _sd = value;}
			get{return _sd;}
		}
		[DataMember]
		public DateTime SignedDate
		{
			set{ _sd_rq = value;}
			get{return _sd_rq;}
		}
		[DataMember]
		public string SignedByName
		{
			set{ _sd_czyxm = value;}
			get{return _sd_czyxm;}
		}
		[DataMember]
		public string SignedById
		{
			set{ _sd_czyid = value;}
			get{return _sd_czyid;}
		}
		[DataMember]
		public byte Status
		{
			set{ _zt = value;}
			get{return _zt;}
		}
		[DataMember]
		public DateTime CreatedDate
		{
			set{ _cjrq = value;}
			get{return _cjrq;}
		}
		[DataMember]
		public string CreatedByName
		{
			set{ _cjczyxm = value;}
			get{return _cjczyxm;}
		}
		[DataMember]
		public string CreatedById
		{
			set{ _cjczyid = value;}
			get{return _cjczyid;}
		}
		/// <summary>
		/// Changes only when a caller assigns it. No setter here updates it when other properties
		/// change.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			set{ _last_modified = value;}
			get{return _last_modified;}
		}
	}
}
