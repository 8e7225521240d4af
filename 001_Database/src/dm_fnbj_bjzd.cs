/*
 * Carries ten values, including the string pair id and id_f, two flags, an Int32 xh and a date, as
 * a serializable data contract. The class has no behaviour: every setter stores what it is given
 * and every getter returns it unchanged. Renaming a property changes its serialized member name.
 */
using System;
using eroStandComm;

namespace Database
{
	using System.Runtime.Serialization;
	
	[DataContractAttribute]
	public class dm_fnbj_bjzd
	{
        public dm_fnbj_bjzd()
        {
        }
		
		#region 字段列表
		private string _id =string.Empty;
		private string _id_f =string.Empty;
		/// <summary>
		/// parent is stored on its own, like id_f: no setter ties it to id, id_f or syzt, so any
		/// consistency among them is left to the code that fills the object.
		/// </summary>
		private Boolean _parent =false;
		/// <summary>
		/// xh is a plain Int32; nothing here keeps values unique or in sequence across objects, so
		/// sorting by it can meet duplicates.
		/// </summary>
		private Int32 _xh  =DefaultValue.DefaultValueForInt;
		private string _mc =string.Empty;
		private string _dwid =string.Empty;
		private string _mkid =string.Empty;
		private Byte _zt  =DefaultValue.DefaultValueForByte;
		private Boolean _syzt =false;
		private DateTime _last_modified  =DefaultValue.DefaultValueForNullDate;
		#endregion
		
		#region 属性列表
 	[DataMemberAttribute]
		public string id
		{
			set{ _id = value;}
			get{ return _id;}
		}
		
 	[DataMemberAttribute]
		public string id_f
		{
			set{ _id_f = value;}
			get{ return _id_f;}
		}
		
 	[DataMemberAttribute]
		public Boolean parent
		{
			set{ _parent = value;}
			get{ return _parent;}
		}
		
 	[DataMemberAttribute]
		public Int32 xh
		{
			set{ _xh = value;}
			get{ return _xh;}
		}
		
 	[DataMemberAttribute]
		public string mc
		{
			set{ _mc = value;}
			get{ return _mc;}
		}
		
 	[DataMemberAttribute]
		public string dwid
		{
			set{ _dwid = value;}
			get{ return _dwid;}
		}
		
 	[DataMemberAttribute]
		public string mkid
		{
			set{ _mkid = value;}
			get{ return _mkid;}
		}
		
 	[DataMemberAttribute]
		public Byte zt
		{
			set{ _zt = value;}
			get{ return _zt;}
		}
		
 	[DataMemberAttribute]
		public Boolean syzt
		{
			set{ _syzt = value;}
			get{ return _syzt;}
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
