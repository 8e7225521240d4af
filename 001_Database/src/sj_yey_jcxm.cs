/*
 * Carries eight values, four strings, a string sjjd, an Int32 xh, a flag and a date, as a
 * serializable data contract. Each property simply stores or returns its private field, and each
 * is marked as a data member.
 */
using System;
using eroStandComm;

namespace Database
{
	using System.Runtime.Serialization;
	
	[DataContractAttribute]
	public class sj_yey_jcxm
	{
        public sj_yey_jcxm()
        {
        }
		
		#region 字段列表
		private string _sjid =string.Empty;
		private string _yeyid =string.Empty;
		private string _xmid =string.Empty;
		private string _xmmc =string.Empty;
		private string _sjjd =string.Empty;
		private Int32 _xh  =DefaultValue.DefaultValueForInt;
		/// <summary>
		/// zt is a Boolean here but a Byte in bz_dycs and the other classes of this namespace, so
		/// mapping code that copies zt between them must convert it.
		/// </summary>
		private Boolean _zt =false;
		private DateTime _tjsj  =DefaultValue.DefaultValueForNullDate;
		#endregion
		
		#region 属性列表
 	[DataMemberAttribute]
		public string sjid
		{
			set{ _sjid = value;}
			get{ return _sjid;}
		}
		
 	[DataMemberAttribute]
		public string yeyid
		{
			set{ _yeyid = value;}
			get{ return _yeyid;}
		}
		
 	[DataMemberAttribute]
		public string xmid
		{
			set{ _xmid = value;}
			get{ return _xmid;}
		}
		
 	[DataMemberAttribute]
		public string xmmc
		{
			set{ _xmmc = value;}
			get{ return _xmmc;}
		}
		
 	[DataMemberAttribute]
		public string sjjd
		{
			set{ _sjjd = value;}
			get{ return _sjjd;}
		}
		
 	[DataMemberAttribute]
		public Int32 xh
		{
			set{ _xh = value;}
			get{ return _xh;}
		}
		
 	[DataMemberAttribute]
		public Boolean zt
		{
			set{ _zt = value;}
			get{ return _zt;}
		}
		
 	[DataMemberAttribute]
		public DateTime tjsj
		{
			set{ _tjsj = value;}
			get{ return _tjsj;}
		}
		
		#endregion

	}
}
