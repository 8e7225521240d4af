using System;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 数据契约实体类。
	/// </summary>
	[System.Runtime.Serialization.DataContract]
	public class SystemLogEntry
	{
		/// <summary>
		/// Every string field starts as string.Empty, so a newly constructed record never returns
		/// null, but a setter or the serializer can still store null.
		/// </summary>
		private string _rzid=string.Empty;
		/// <summary>
		/// 获取或设置 rzid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string LogId
		{
			get { return _rzid; }
			set { _rzid = value; }
		}

		private string _czyid=string.Empty;
		/// <summary>
		/// 获取或设置 czyid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string OperatorId
		{
			get { return _czyid; }
			set { _czyid = value; }
		}

		private string _czyxm=string.Empty;
		/// <summary>
		/// 获取或设置 czyxm 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string OperatorName
		{
			get { return _czyxm; }
			set { _czyxm = value; }
		}

		/// <summary>
		/// Dates start at DefaultValue.DefaultValueForNullDate rather than default(DateTime), so
		/// code that tests for an unset date must compare against that constant.
		/// </summary>
		private DateTime _rq=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 获取或设置 rq 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime LogDate
		{
			get { return _rq; }
			set { _rq = value; }
		}

		private string _status=string.Empty;
		/// <summary>
		/// 获取或设置 status 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string status
		{
			get { return _status; }
			set { _status = value; }
		}

		private string _rzbz=string.Empty;
		/// <summary>
		/// 获取或设置 rzbz 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string LogRemark
		{
			get { return _rzbz; }
			set { _rzbz = value; }
		}

		private string _yhid=string.Empty;
		/// <summary>
		/// 获取或设置 yhid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value; }
		}

		private string _sjid=string.Empty;
		/// <summary>
		/// 获取或设置 sjid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string ParentId
		{
			get { return _sjid; }
			set { _sjid = value; }
		}

		private string _title=string.Empty;
		/// <summary>
		/// 获取或设置 title 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string title
		{
			get { return _title; }
			set { _title = value; }
		}

		private DateTime _cjrq=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 获取或设置 cjrq 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime CreatedDate
		{
			get { return _cjrq; }
			set { _cjrq = value; }
		}

		private string _cjr=string.Empty;
		/// <summary>
		/// 获取或设置 cjr 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string Creator
		{
			get { return _cjr; }
			set { _cjr = value; }
		}

		private string _cjrid=string.Empty;
		/// <summary>
		/// 获取或设置 cjrid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string cjrid
		{
			get { return _cjrid; }
			set { _cjrid = value; }
		}

		private string _type=string.Empty;
		/// <summary>
		/// 获取或设置 type 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string type
		{
			get { return _type; }
			set { _type = value; }
		}

		private string _httpurl=string.Empty;
		/// <summary>
		/// 获取或设置 httpurl 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string httpurl
		{
			get { return _httpurl; }
			set { _httpurl = value; }
		}

		private string _msg=string.Empty;
		/// <summary>
		/// 获取或设置 msg 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string msg
		{
			get { return _msg; }
			set { _msg = value; }
		}

		private string _dwid=string.Empty;
		/// <summary>
		/// 获取或设置 dwid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string UnitId
		{
			get { return _dwid; }
			set { _dwid = value; }
		}

		/// <summary>
		/// State is a byte, so it only holds 0 to 255 and starts at
		/// DefaultValue.DefaultValueForByte.
		/// </summary>
		private byte _zt=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// 获取或设置 zt 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public byte State
		{
			get { return _zt; }
			set { _zt = value; }
		}

		/// <summary>
		/// last_modified is serialized like every other member; nothing in this class updates it
		/// when a property changes.
		/// </summary>
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 获取或设置 last_modified 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}
	}
}
