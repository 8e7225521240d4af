/*
 * Describes one surgery as a serializable data contract. It links the surgery to a user, a case
 * and a check ID, and holds the surgery date, the anesthesia and surgery methods, names and IDs
 * for three staff roles, a process string, a status byte, a unit ID and a last-modified time. All
 * properties are plain pass-throughs over private fields that start at String.Empty or a
 * DefaultValue constant. The serialized element names are the property names.
 */
using System;
using System.Data.SqlClient;
using System.Data.SqlTypes;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	[DataContract]
	public class SurgeryRecord2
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
		private String _ckid = String.Empty;
		/// <summary>
		/// ckid
		/// </summary>
		
		[DataMember]
		public String CheckId
		{
			get{return _ckid;}
			set{_ckid = value;}
		}
		/// <summary>
		/// SurgeryDate starts at DefaultValue.DefaultValueForNullDate. Comparing against that
		/// constant is how an unassigned date can be detected.
		/// </summary>
		private DateTime _ssrq = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 手术日期
		/// </summary>
		
		[DataMember]
		public DateTime SurgeryDate
		{
			get{return _ssrq;}
			set{_ssrq = value;}
		}
		private String _mzfs = String.Empty;
		/// <summary>
		/// 麻醉方式
		/// </summary>
		
		[DataMember]
		public String AnesthesiaMethod
		{
			get{return _mzfs;}
			set{_mzfs = value;}
		}
		private String _ssfs = String.Empty;
		/// <summary>
		/// 手术方式
		/// </summary>
		
		[DataMember]
		public String SurgeryMethod
		{
			get{return _ssfs;}
			set{_ssfs = value;}
		}
		/// <summary>
		/// Each staff member's name and ID are separate fields. Assigning an ID does not look up or
		/// change the name, so the two can disagree unless the caller sets both.
		/// </summary>
		private String _ss_ys_xm = String.Empty;
		/// <summary>
		/// 手术医生姓名
		/// </summary>
		
		[DataMember]
		public String SurgeonName
		{
			get{return _ss_ys_xm;}
			set{_ss_ys_xm = value;}
		}
		private String _ss_ys_id = String.Empty;
		/// <summary>
		/// 手术医生ID
		/// </summary>
		
		[DataMember]
		public String SurgeonId
		{
			get{return _ss_ys_id;}
			set{_ss_ys_id = value;}
		}
		private String _mz_ys_xm = String.Empty;
		/// <summary>
		/// 麻醉医生姓名
		/// </summary>
		
		[DataMember]
		public String AnesthetistName
		{
			get{return _mz_ys_xm;}
			set{_mz_ys_xm = value;}
		}
		private String _mz_ys_id = String.Empty;
		/// <summary>
		/// 麻醉医生ID
		/// </summary>
		
		[DataMember]
		public String AnesthetistId
		{
			get{return _mz_ys_id;}
			set{_mz_ys_id = value;}
		}
		private String _xh_hs_xm = String.Empty;
		/// <summary>
		/// 巡回护士姓名
		/// </summary>
		
		[DataMember]
		public String CirculatingNurseName
		{
			get{return _xh_hs_xm;}
			set{_xh_hs_xm = value;}
		}
		private String _xh_hs_id = String.Empty;
		/// <summary>
		/// 巡回护士ID
		/// </summary>
		
		[DataMember]
		public String CirculatingNurseId
		{
			get{return _xh_hs_id;}
			set{_xh_hs_id = value;}
		}
		/// <summary>
		/// The lowercase property name is kept as the serialized element name, so renaming it
		/// changes the contract.
		/// </summary>
		private String _process = String.Empty;
		/// <summary>
		/// process
		/// </summary>
		
		[DataMember]
		public String process
		{
			get{return _process;}
			set{_process = value;}
		}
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
		/// No setter updates this automatically. The saving code must assign it, or it keeps
		/// DefaultValue.DefaultValueForNullDate.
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
