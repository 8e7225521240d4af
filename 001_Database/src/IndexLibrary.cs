/*
 * Describes one index library entry for a user and category, exchanged as a data contract. It
 * covers an age span, level, tier, capacity, sequence number and free-text info. All properties
 * simply read and write their backing fields, which start at string.Empty, false or DefaultValue
 * constants.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	[DataContract]
	public class IndexLibrary
	{
		public IndexLibrary() {}
		
		#region Model
		private string _yhid = string.Empty;
		private string _sjid = string.Empty;
		private string _lbid = string.Empty;
		/// <summary>
		/// AgeStart and AgeEnd are independent shorts, and nothing here requires AgeStart to be at
		/// most AgeEnd.
		/// </summary>
		private short _nl_s = DefaultValue.DefaultValueForInt16;
		private short _nl_y = DefaultValue.DefaultValueForInt16;
		private short _yl = DefaultValue.DefaultValueForInt16;
		private short _zl = DefaultValue.DefaultValueForInt16;
		/// <summary>
		/// Capacity is the only int among the numeric fields; the others are short or byte.
		/// </summary>
		private int _rl = DefaultValue.DefaultValueForInt;
		private short _xh = DefaultValue.DefaultValueForInt16;
		private string _xx = string.Empty;
		/// <summary>
		/// New entries start enabled because IsDisabled defaults to false.
		/// </summary>
		private bool _ty = false;
		private byte _zt = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// VersionNo holds a DateTime rather than a numeric version, and like last_modified it
		/// starts at DefaultValueForNullDate.
		/// </summary>
		private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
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
		/// <summary>
		/// 数据标识
		/// </summary>
		[DataMember]
		public string RecordId
		{
			get{ return _sjid; }
			set{ _sjid = value;}
		}
		/// <summary>
		/// 类别id
		/// </summary>
		[DataMember]
		public string CategoryId
		{
			get{ return _lbid; }
			set{ _lbid = value;}
		}
		[DataMember]
		public short AgeStart
		{
			get{ return _nl_s; }
			set{ _nl_s = value;}
		}
		[DataMember]
		public short AgeEnd
		{
			get{ return _nl_y; }
			set{ _nl_y = value;}
		}
		[DataMember]
		public short Level
		{
			get{ return _yl; }
			set{ _yl = value;}
		}
		[DataMember]
		public short Tier
		{
			get{ return _zl; }
			set{ _zl = value;}
		}
		[DataMember]
		public int Capacity
		{
			get{ return _rl; }
			set{ _rl = value;}
		}
		/// <summary>
		/// 序号
		/// </summary>
		[DataMember]
		public short SequenceNo
		{
			get{ return _xh; }
			set{ _xh = value;}
		}
		[DataMember]
		public string Info
		{
			get{ return _xx; }
			set{ _xx = value;}
		}
		/// <summary>
		/// 停用
		/// </summary>
		[DataMember]
		public bool IsDisabled
		{
			get{ return _ty; }
			set{ _ty = value;}
		}
		/// <summary>
		/// 状态
		/// </summary>
		[DataMember]
		public byte Status
		{
			get{ return _zt; }
			set{ _zt = value;}
		}
		/// <summary>
		/// 版本号
		/// </summary>
		[DataMember]
		public DateTime VersionNo
		{
			get{ return _bbh; }
			set{ _bbh = value;}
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
