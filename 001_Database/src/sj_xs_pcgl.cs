/*
 * Carries ten values, two string identifiers, a string dwid, four Int32 counts or numbers, a
 * string pczt, a string cjczyxm and a date, as a serializable data contract. Each public property
 * only stores or returns its private field and is marked as a data member, so nothing here checks
 * one value against another.
 */
using System;
using eroStandComm;

namespace Database
{
	using System.Runtime.Serialization;
	
	[DataContractAttribute]
	public class sj_xs_pcgl
	{
        public sj_xs_pcgl()
        {
        }
		
		#region 字段列表
		private string _pcid =string.Empty;
		private string _pch =string.Empty;
		private string _dwid =string.Empty;
		/// <summary>
		/// sl, qsh, zzh and sjsl are four independent Int32 fields: no setter compares one with
		/// another or rejects negative values, so any relation between them must be enforced by
		/// callers.
		/// </summary>
		private Int32 _sl  =DefaultValue.DefaultValueForInt;
		private Int32 _qsh  =DefaultValue.DefaultValueForInt;
		private Int32 _zzh  =DefaultValue.DefaultValueForInt;
		private Int32 _sjsl  =DefaultValue.DefaultValueForInt;
		/// <summary>
		/// pczt is free text, not an enum; any string, including null, is accepted.
		/// </summary>
		private string _pczt =string.Empty;
		private string _cjczyxm =string.Empty;
		/// <summary>
		/// cjsj starts at the shared null-date constant until a caller assigns it.
		/// </summary>
		private DateTime _cjsj  =DefaultValue.DefaultValueForNullDate;
		#endregion
		
		#region 属性列表
 	[DataMemberAttribute]
		public string pcid
		{
			set{ _pcid = value;}
			get{ return _pcid;}
		}
		
 	[DataMemberAttribute]
		public string pch
		{
			set{ _pch = value;}
			get{ return _pch;}
		}
		
 	[DataMemberAttribute]
		public string dwid
		{
			set{ _dwid = value;}
			get{ return _dwid;}
		}
		
 	[DataMemberAttribute]
		public Int32 sl
		{
			set{ _sl = value;}
			get{ return _sl;}
		}
		
 	[DataMemberAttribute]
		public Int32 qsh
		{
			set{ _qsh = value;}
			get{ return _qsh;}
		}
		
 	[DataMemberAttribute]
		public Int32 zzh
		{
			set{ _zzh = value;}
			get{ return _zzh;}
		}
		
 	[DataMemberAttribute]
		public Int32 sjsl
		{
			set{ _sjsl = value;}
			get{ return _sjsl;}
		}
		
 	[DataMemberAttribute]
		public string pczt
		{
			set{ _pczt = value;}
			get{ return _pczt;}
		}
		
 	[DataMemberAttribute]
		public string cjczyxm
		{
			set{ _cjczyxm = value;}
			get{ return _cjczyxm;}
		}
		
 	[DataMemberAttribute]
		public DateTime cjsj
		{
			set{ _cjsj = value;}
			get{ return _cjsj;}
		}
		
		#endregion

	}
}
