using System;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 数据契约实体类。
	/// </summary>
	[System.Runtime.Serialization.DataContract]
	public class rz_dm_xtgl_lasc_rws_mx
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

		/// <summary>
		/// TaskId is the only member that ties a detail row to its task record; nothing here checks
		/// that the task exists.
		/// </summary>
		private string _rwid=string.Empty;
		/// <summary>
		/// 获取或设置 rwid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string TaskId
		{
			get { return _rwid; }
			set { _rwid = value; }
		}

		private string _dqid=string.Empty;
		/// <summary>
		/// 获取或设置 dqid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string RegionId
		{
			get { return _dqid; }
			set { _dqid = value; }
		}

		/// <summary>
		/// TaskCount and CompletedCount are int; casting a long task total down to them can
		/// overflow.
		/// </summary>
		private int _rws=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// 获取或设置 rws 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int TaskCount
		{
			get { return _rws; }
			set { _rws = value; }
		}

		/// <summary>
		/// No check keeps CompletedCount within TaskCount, so a percentage such as 3 of 4 giving 75
		/// must handle a zero count.
		/// </summary>
		private int _wcs=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// 获取或设置 wcs 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int CompletedCount
		{
			get { return _wcs; }
			set { _wcs = value; }
		}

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
