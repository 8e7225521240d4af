/*
 * Carries twenty-one values, two Int32 identifiers, an Int32 xh, many strings, a flag, a Byte and
 * two dates, as a serializable data contract. Each private field starts at a default and is
 * reached only through its public property, which is marked as a data member and does no checking.
 * Because no member declares an Order, DataContractSerializer writes them alphabetically rather
 * than in the order shown, which matters to any producer that builds the XML itself.
 */
using System;
using eroStandComm;

namespace Database
{
	using System.Runtime.Serialization;
	
	[DataContractAttribute]
	public class dm_icd10_xm
	{
        public dm_icd10_xm()
        {
        }
		
		#region 字段列表
		/// <summary>
		/// icdid and flid are Int32 while most other members are strings; a deserialized payload
		/// without them leaves 0, which need not equal DefaultValue.DefaultValueForInt.
		/// </summary>
		private Int32 _icdid  =DefaultValue.DefaultValueForInt;
		private Int32 _flid  =DefaultValue.DefaultValueForInt;
		private string _bm =string.Empty;
		private Int32 _xh  =DefaultValue.DefaultValueForInt;
		private string _fm =string.Empty;
		private string _mc =string.Empty;
		private string _zjm =string.Empty;
		private string _tjbm =string.Empty;
		private string _szbm =string.Empty;
		private string _zdybm =string.Empty;
		private string _sm =string.Empty;
		private string _xbxz =string.Empty;
		private string _lxxz =string.Empty;
		private string _lb =string.Empty;
		private Boolean _xtbs =false;
		/// <summary>
		/// tsm and tsm_pybm are separate strings; setting one does not update the other, so callers
		/// must set both together.
		/// </summary>
		private string _tsm =string.Empty;
		private string _tsm_pybm =string.Empty;
		private string _xgyy =string.Empty;
		private Byte _zt  =DefaultValue.DefaultValueForByte;
		/// <summary>
		/// bbh and last_modified share the same null-date default, so until a setter runs an unset
		/// bbh cannot be told from an unset last_modified.
		/// </summary>
		private DateTime _bbh  =DefaultValue.DefaultValueForNullDate;
		private DateTime _last_modified  =DefaultValue.DefaultValueForNullDate;
		#endregion
		
		#region 属性列表
 	/// <summary>
 	/// On reading XML, DataContractSerializer skips elements that arrive out of the alphabetical
 	/// member order, so a hand-built payload must list bm before flid before icdid, and so on, or
 	/// those values stay at their uninitialised defaults.
 	/// </summary>
 	[DataMemberAttribute]
		public Int32 icdid
		{
			set{ _icdid = value;}
			get{ return _icdid;}
		}
		
 	[DataMemberAttribute]
		public Int32 flid
		{
			set{ _flid = value;}
			get{ return _flid;}
		}
		
 	[DataMemberAttribute]
		public string bm
		{
			set{ _bm = value;}
			get{ return _bm;}
		}
		
 	[DataMemberAttribute]
		public Int32 xh
		{
			set{ _xh = value;}
			get{ return _xh;}
		}
		
 	[DataMemberAttribute]
		public string fm
		{
			set{ _fm = value;}
			get{ return _fm;}
		}
		
 	[DataMemberAttribute]
		public string mc
		{
			set{ _mc = value;}
			get{ return _mc;}
		}
		
 	[DataMemberAttribute]
		public string zjm
		{
			set{ _zjm = value;}
			get{ return _zjm;}
		}
		
 	[DataMemberAttribute]
		public string tjbm
		{
			set{ _tjbm = value;}
			get{ return _tjbm;}
		}
		
 	[DataMemberAttribute]
		public string szbm
		{
			set{ _szbm = value;}
			get{ return _szbm;}
		}
		
 	[DataMemberAttribute]
		public string zdybm
		{
			set{ _zdybm = value;}
			get{ return _zdybm;}
		}
		
 	[DataMemberAttribute]
		public string sm
		{
			set{ _sm = value;}
			get{ return _sm;}
		}
		
 	[DataMemberAttribute]
		public string xbxz
		{
			set{ _xbxz = value;}
			get{ return _xbxz;}
		}
		
 	[DataMemberAttribute]
		public string lxxz
		{
			set{ _lxxz = value;}
			get{ return _lxxz;}
		}
		
 	[DataMemberAttribute]
		public string lb
		{
			set{ _lb = value;}
			get{ return _lb;}
		}
		
 	[DataMemberAttribute]
		public Boolean xtbs
		{
			set{ _xtbs = value;}
			get{ return _xtbs;}
		}
		
 	[DataMemberAttribute]
		public string tsm
		{
			set{ _tsm = value;}
			get{ return _tsm;}
		}
		
 	[DataMemberAttribute]
		public string tsm_pybm
		{
			set{ _tsm_pybm = value;}
			get{ return _tsm_pybm;}
		}
		
 	[DataMemberAttribute]
		public string xgyy
		{
			set{ _xgyy = value;}
			get{ return _xgyy;}
		}
		
 	[DataMemberAttribute]
		public Byte zt
		{
			set{ _zt = value;}
			get{ return _zt;}
		}
		
 	[DataMemberAttribute]
		public DateTime bbh
		{
			set{ _bbh = value;}
			get{ return _bbh;}
		}
		
 	[DataMemberAttribute]
		public DateTime last_modified
		{
			set{ _last_modified = value;}
			get{ return _last_modified;}
		}
		
		#endregion

	}
}
