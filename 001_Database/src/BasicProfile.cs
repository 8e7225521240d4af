/*
 * Holds one person's profile as a serializable record. Each value lives in a private field, and
 * only the public properties marked DataMember are serialized. Each property is a plain get and
 * set with no checks. Fields start at string.Empty, false or a DefaultValue constant, so a newly
 * built object has no null strings. Like the other record classes here, it carries UserId, UnitId,
 * Status and last_modified.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
 
namespace Database
{
	 /// <summary>
	 /// With DataContractSerializer, the contract names are the property names, and with no Order
	 /// set, members are written in alphabetical order. Renaming a property therefore changes what
	 /// callers send and receive. That serializer also skips constructors and field initializers,
	 /// so a member missing from an incoming payload stays null or zero instead of taking the
	 /// defaults below.
	 /// </summary>
	 [DataContract ]
	public class BasicProfile
	{
		#region 构造函数
		public BasicProfile()
		{
		}
		#endregion
		
		#region 公共属性
		private string _yhid  = string.Empty;//用户id
		private string _grid  = string.Empty;//个人ID
		private string _daid  = string.Empty;//档案ID
		private string _xm  = string.Empty;//姓名
		private string _xb  = string.Empty;//性别
		private string _lxdh  = string.Empty;//联系电话
		private string _zy  = string.Empty;//职业
		private string _gzdw  = string.Empty;//工作单位
		private string _yb  = string.Empty;//邮编
		/// <summary>
		/// Starts at false rather than a DefaultValue constant, so an unset value cannot be told
		/// apart from an explicit false.
		/// </summary>
		private bool _brq  = false;
		/// <summary>
		/// A byte holds 0 to 255. It starts at DefaultValue.DefaultValueForByte, so compare against
		/// that constant, not 0, to find an unset value.
		/// </summary>
		private byte _pxmz_nx  = DefaultValue.DefaultValueForByte;
		private byte _jyq_fz_nx  = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// Holds only the number; its unit is kept separately in _jyq_dw (ExposureUnit), so read
		/// the two together.
		/// </summary>
		private decimal _jyq_ws  = DefaultValue.DefaultValueForDecimal;
		private string _jyq_dw  = string.Empty;//单位
		/// <summary>
		/// Dates start at DefaultValue.DefaultValueForNullDate; compare against that constant to
		/// tell whether a date was ever set.
		/// </summary>
		private DateTime _mcyj  = DefaultValue.DefaultValueForNullDate;
		private string _ycs_mcrsjj  = string.Empty;
		private string _bs_bys  = string.Empty;
		private string _bs_gms  = string.Empty;//过敏
		private string _bs_jws  = string.Empty;
		private string _bs_jws_qt  = string.Empty;
		private DateTime _djrq  = DefaultValue.DefaultValueForNullDate;//登记日期
		private string _djr  = string.Empty;//登记人
		private string _djrid  = string.Empty;//登记人ID
		private string _dwid  = string.Empty;//单位ID
		private byte _zt  = DefaultValue.DefaultValueForByte;//状态
		private DateTime _last_modified  = DefaultValue.DefaultValueForNullDate;//最后修改时间
		#endregion
		
		#region 公共方法
		
		[DataMember]
		public string UserId
		{
		   get{return _yhid;}
		   set{_yhid = value;}
		}
		
		[DataMember]
		public string PersonId
		{
		   get{return _grid;}
		   set{_grid = value;}
		}
		
		[DataMember]
		public string ArchiveId
		{
		   get{return _daid;}
		   set{_daid = value;}
		}
		
		[DataMember]
		public string PersonName
		{
		   get{return _xm;}
		   set{_xm = value;}
		}
		
		[DataMember]
		public string Gender
		{
		   get{return _xb;}
		   set{_xb = value;}
		}
		
		[DataMember]
		public string PhoneNumber
		{
		   get{return _lxdh;}
		   set{_lxdh = value;}
		}
		
		[DataMember]
		public string Occupation
		{
		   get{return _zy;}
		   set{_zy = value;}
		}
		
		[DataMember]
		public string Employer
		{
		   get{return _gzdw;}
		   set{_gzdw = value;}
		}
		
		[DataMember]
		public string PostalCode
		{
		   get{return _yb;}
		   set{_yb = value;}
		}
		
		[DataMember]
		public bool IsPregnant
		{
		   get{return _brq;}
		   set{_brq = value;}
		}
		
		[DataMember]
		public byte VaccinationYears
		{
		   get{return _pxmz_nx;}
		   set{_pxmz_nx = value;}
		}
		
		[DataMember]
		public byte ExposureYears
		{
		   get{return _jyq_fz_nx;}
		   set{_jyq_fz_nx = value;}
		}
		
		[DataMember]
		public decimal ExposureAmount
		{
		   get{return _jyq_ws;}
		   set{_jyq_ws = value;}
		}
		
		[DataMember]
		public string ExposureUnit
		{
		   get{return _jyq_dw;}
		   set{_jyq_dw = value;}
		}
		
		[DataMember]
		public DateTime RecordDate
		{
		   get{return _mcyj;}
		   set{_mcyj = value;}
		}
		
		[DataMember]
		public string OtherSymptoms
		{
		   get{return _ycs_mcrsjj;}
		   set{_ycs_mcrsjj = value;}
		}
		
		[DataMember]
		public string PastSurgeries
		{
		   get{return _bs_bys;}
		   set{_bs_bys = value;}
		}
		
		[DataMember]
		public string PastAllergies
		{
		   get{return _bs_gms;}
		   set{_bs_gms = value;}
		}
		
		[DataMember]
		public string FamilyHistory
		{
		   get{return _bs_jws;}
		   set{_bs_jws = value;}
		}
		
		[DataMember]
		public string FamilyHistoryOther
		{
		   get{return _bs_jws_qt;}
		   set{_bs_jws_qt = value;}
		}
		
		[DataMember]
		public DateTime RegistrationDate
		{
		   get{return _djrq;}
		   set{_djrq = value;}
		}
		
		[DataMember]
		public string RegistrarName
		{
		   get{return _djr;}
		   set{_djr = value;}
		}
		
		/// <summary>
		/// The lowercase djrid is used on the wire exactly as written.
		/// </summary>
		[DataMember]
		public string djrid
		{
		   get{return _djrid;}
		   set{_djrid = value;}
		}
		
		[DataMember]
		public string UnitId
		{
		   get{return _dwid;}
		   set{_dwid = value;}
		}
		
		[DataMember]
		public byte Status
		{
		   get{return _zt;}
		   set{_zt = value;}
		}
		
		[DataMember]
		public DateTime last_modified
		{
		   get{return _last_modified;}
		   set{_last_modified = value;}
		}
		
		#endregion
	}
}
