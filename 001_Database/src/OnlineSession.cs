/*
 * Holds one session row for the data contract: each [DataMember] property reads or writes one
 * private field. Empty strings and eroStandComm DefaultValue constants are the starting values,
 * and there are no checks or links between properties.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 数据库sj_wkzx的数据模型
	/// </summary>
	[DataContract]
	public class OnlineSession
	{
		private string _zxid = string.Empty;
		private string _userid = string.Empty;
		private DateTime _in_time = DefaultValue.DefaultValueForNullDate;
		private string _in_clientid = string.Empty;
		private string _in_ip = string.Empty;
		private string _in_port = string.Empty;
		private string _in_type = string.Empty;
		private string _in_model = string.Empty;
		private string _in_add_mc = string.Empty;
		private DateTime _out_time = DefaultValue.DefaultValueForNullDate;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private string _scyy = string.Empty;
		private string _bz = string.Empty;

		public OnlineSession()
		{
		}
		[DataMember]
		public string SessionId
		{
			set{ _zxid = value;}
			get{return _zxid;}
		}
		[DataMember]
		public string userid
		{
			set{ _userid = value;}
			get{return _userid;}
		}
		[DataMember]
		public DateTime in_time
		{
			set{ _in_time = value;}
			get{return _in_time;}
		}
		[DataMember]
		public string in_clientid
		{
			set{ _in_clientid = value;}
			get{return _in_clientid;}
		}
		[DataMember]
		public string IpAddress
		{
			set{ _in_ip = value;}
			get{return _in_ip;}
		}
		/// <summary>
		/// The port is kept as text, so no numeric or range check applies to it.
		/// </summary>
		[DataMember]
		public string in_port
		{
			set{ _in_port = value;}
			get{return _in_port;}
		}
		[DataMember]
		public string in_type
		{
			set{ _in_type = value;}
			get{return _in_type;}
		}
		[DataMember]
		public string in_model
		{
			set{ _in_model = value;}
			get{return _in_model;}
		}
		[DataMember]
		public string in_add_mc
		{
			set{ _in_add_mc = value;}
			get{return _in_add_mc;}
		}
		/// <summary>
		/// Stays at DefaultValue.DefaultValueForNullDate until a caller sets it. Nothing checks
		/// that it falls after in_time.
		/// </summary>
		[DataMember]
		public DateTime out_time
		{
			set{ _out_time = value;}
			get{return _out_time;}
		}
		/// <summary>
		/// A raw byte with no validation. DeleteReason is stored separately and is neither cleared
		/// nor required by any Status value.
		/// </summary>
		[DataMember]
		public byte Status
		{
			set{ _zt = value;}
			get{return _zt;}
		}
		[DataMember]
		public string DeleteReason
		{
			set{ _scyy = value;}
			get{return _scyy;}
		}
		[DataMember]
		public string Remark
		{
			set{ _bz = value;}
			get{return _bz;}
		}
	}
}
