/*
 * Carries twelve values, mostly strings plus a flag, a Byte and two dates, as a serializable data
 * contract with no logic. Every property is a plain pass-through to its private field, and each is
 * marked as a data member, so the property names become the serialized member names. Nothing
 * relates dm to dm_f or either of them to isparent; any rule joining them has to be kept by the
 * code that fills the object.
 */
using System;
using eroStandComm;

namespace Database
{
	using System.Runtime.Serialization;
	
	[DataContractAttribute]
	public class dm_cscz_zdyj
	{
        public dm_cscz_zdyj()
        {
        }
		
		#region 字段列表
		/// <summary>
		/// sjid is a string here while bz_dycs declares a member of the same name as Int32, so
		/// values cannot be moved between the two types without conversion.
		/// </summary>
		private string _sjid =string.Empty;
		private string _dm =string.Empty;
		private string _dm_f =string.Empty;
		private Boolean _isparent =false;
		private string _mc =string.Empty;
		private string _text =string.Empty;
		private string _dwid =string.Empty;
		private Byte _zt  =DefaultValue.DefaultValueForByte;
		/// <summary>
		/// cjrq and last_modified start at the shared null-date constant; code checking for an
		/// unset date should compare with DefaultValue.DefaultValueForNullDate, and allow for
		/// default(DateTime) on deserialized objects that lacked the member.
		/// </summary>
		private DateTime _cjrq  =DefaultValue.DefaultValueForNullDate;
		private string _cjczyid =string.Empty;
		private string _cjczyxm =string.Empty;
		private DateTime _last_modified  =DefaultValue.DefaultValueForNullDate;
		#endregion
		
		#region 属性列表
 	[DataMemberAttribute]
		public string sjid
		{
			set{ _sjid = value;}
			get{ return _sjid;}
		}
		
 	[DataMemberAttribute]
		public string dm
		{
			set{ _dm = value;}
			get{ return _dm;}
		}
		
 	[DataMemberAttribute]
		public string dm_f
		{
			set{ _dm_f = value;}
			get{ return _dm_f;}
		}
		
 	[DataMemberAttribute]
		public Boolean isparent
		{
			set{ _isparent = value;}
			get{ return _isparent;}
		}
		
 	[DataMemberAttribute]
		public string mc
		{
			set{ _mc = value;}
			get{ return _mc;}
		}
		
 	[DataMemberAttribute]
		public string text
		{
			set{ _text = value;}
			get{ return _text;}
		}
		
 	[DataMemberAttribute]
		public string dwid
		{
			set{ _dwid = value;}
			get{ return _dwid;}
		}
		
 	[DataMemberAttribute]
		public Byte zt
		{
			set{ _zt = value;}
			get{ return _zt;}
		}
		
 	[DataMemberAttribute]
		public DateTime cjrq
		{
			set{ _cjrq = value;}
			get{ return _cjrq;}
		}
		
 	[DataMemberAttribute]
		public string cjczyid
		{
			set{ _cjczyid = value;}
			get{ return _cjczyid;}
		}
		
 	[DataMemberAttribute]
		public string cjczyxm
		{
			set{ _cjczyxm = value;}
			get{ return _cjczyxm;}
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
