/*
 * Holds one detail row for a standard field as plain serialized properties: its own DetailId, the
 * bzzdid it shares with StandardField, a sequence number and a field name.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	[DataContract]
	public class StandardFieldDetail
	{
		public StandardFieldDetail() {}
		
		#region Model
		private string _yhid = string.Empty;
		private string _bzzdmxid = string.Empty;
		private string _bzzdid = string.Empty;
		/// <summary>
		/// SequenceNo is an int here, whereas IndexLibrary uses a short for its SequenceNo.
		/// </summary>
		private int _xh = DefaultValue.DefaultValueForInt;
		/// <summary>
		/// FieldName starts as string.Empty, and the setter does not prevent it from being set to
		/// null.
		/// </summary>
		private string _zd = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 用户标识
		/// </summary>
		[DataMember]
		public string UserId
		{
			get{ return _yhid; }
			set{ _yhid = value;}
		}
		[DataMember]
		public string DetailId
		{
			get{ return _bzzdmxid; }
			set{ _bzzdmxid = value;}
		}
		[DataMember]
		public string bzzdid
		{
			get{ return _bzzdid; }
			set{ _bzzdid = value;}
		}
		/// <summary>
		/// 序号
		/// </summary>
		[DataMember]
		public int SequenceNo
		{
			get{ return _xh; }
			set{ _xh = value;}
		}
		[DataMember]
		public string FieldName
		{
			get{ return _zd; }
			set{ _zd = value;}
		}
		[DataMember]
		public DateTime last_modified
		{
			get{ return _last_modified; }
			set{ _last_modified = value;}
		}
		#endregion Model

	}
}
