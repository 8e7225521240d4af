using System;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 数据契约实体类。
	/// </summary>
	[System.Runtime.Serialization.DataContract]
	public class rz_dm_xtgl_linkserver
	{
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

		private string _server=string.Empty;
		/// <summary>
		/// 获取或设置 server 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string server
		{
			get { return _server; }
			set { _server = value; }
		}

		private string _ProviderName=string.Empty;
		/// <summary>
		/// 获取或设置 ProviderName 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string ProviderName
		{
			get { return _ProviderName; }
			set { _ProviderName = value; }
		}

		/// <summary>
		/// MaxPollSize defaults to DefaultValue.DefaultValueForInt, so treat that value as not set
		/// rather than as a pool limit.
		/// </summary>
		private int _MaxPollSize=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// 获取或设置 MaxPollSize 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int MaxPollSize
		{
			get { return _MaxPollSize; }
			set { _MaxPollSize = value; }
		}

		/// <summary>
		/// userid is the database login, separate from UserId, which comes from the shared header;
		/// the two differ only in case.
		/// </summary>
		private string _userid=string.Empty;
		/// <summary>
		/// 获取或设置 userid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string userid
		{
			get { return _userid; }
			set { _userid = value; }
		}

		/// <summary>
		/// Password is a DataMember, so it is included whenever this record is serialized.
		/// </summary>
		private string _psw=string.Empty;
		/// <summary>
		/// 获取或设置 psw 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string Password
		{
			get { return _psw; }
			set { _psw = value; }
		}

		private string _bzsm=string.Empty;
		/// <summary>
		/// 获取或设置 bzsm 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string Description
		{
			get { return _bzsm; }
			set { _bzsm = value; }
		}

		/// <summary>
		/// State holds 0 to 255 and is independent of the string status member.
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
