using System;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 数据契约实体类。
	/// </summary>
	[System.Runtime.Serialization.DataContract]
	public class rz_dm_xtgl_lasc_rws
	{
		/// <summary>
		/// The first seven members repeat those of SystemLogEntry field for field, so a change to
		/// that shared header must be made in every record type here.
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

		private string _mkid=string.Empty;
		/// <summary>
		/// 获取或设置 mkid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string ModuleId
		{
			get { return _mkid; }
			set { _mkid = value; }
		}

		/// <summary>
		/// Year is an int that starts at DefaultValue.DefaultValueForInt, so an unset year cannot
		/// be told apart from a real year equal to that constant.
		/// </summary>
		private int _nf=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// 获取或设置 nf 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int Year
		{
			get { return _nf; }
			set { _nf = value; }
		}

		private string _rwmc=string.Empty;
		/// <summary>
		/// 获取或设置 rwmc 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string TaskName
		{
			get { return _rwmc; }
			set { _rwmc = value; }
		}

		private DateTime _rw_kssj=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 获取或设置 rw_kssj 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime StartTime
		{
			get { return _rw_kssj; }
			set { _rw_kssj = value; }
		}

		private DateTime _rw_jssj=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 获取或设置 rw_jssj 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime EndTime
		{
			get { return _rw_jssj; }
			set { _rw_jssj = value; }
		}

		/// <summary>
		/// TaskTotal and CompletedTotal are long, while the per-region TaskCount and CompletedCount
		/// are int, so totals summed from many regions can exceed int without overflowing here.
		/// </summary>
		private long _rwzs=DefaultValue.DefaultValueForInt64;
		/// <summary>
		/// 获取或设置 rwzs 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public long TaskTotal
		{
			get { return _rwzs; }
			set { _rwzs = value; }
		}

		/// <summary>
		/// A bool defaults to false, so a record deserialized without this member reads as not a
		/// batch task.
		/// </summary>
		private bool _rw_pqrw=false;
		/// <summary>
		/// 获取或设置 rw_pqrw 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public bool IsBatchTask
		{
			get { return _rw_pqrw; }
			set { _rw_pqrw = value; }
		}

		/// <summary>
		/// BatchLevel holds only 0 to 255, and BatchLevelName is a separate string that no code
		/// here keeps in step with it.
		/// </summary>
		private byte _rw_pq_xzjb=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// 获取或设置 rw_pq_xzjb 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public byte BatchLevel
		{
			get { return _rw_pq_xzjb; }
			set { _rw_pq_xzjb = value; }
		}

		private string _rw_pq_xzjbmc=string.Empty;
		/// <summary>
		/// 获取或设置 rw_pq_xzjbmc 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string BatchLevelName
		{
			get { return _rw_pq_xzjbmc; }
			set { _rw_pq_xzjbmc = value; }
		}

		/// <summary>
		/// Nothing here keeps CompletedTotal at or below TaskTotal, so a progress ratio must guard
		/// against a zero total, for example 0 of 0.
		/// </summary>
		private long _wczs=DefaultValue.DefaultValueForInt64;
		/// <summary>
		/// 获取或设置 wczs 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public long CompletedTotal
		{
			get { return _wczs; }
			set { _wczs = value; }
		}

		/// <summary>
		/// CreateDate belongs to the task and is separate from LogDate, which belongs to the log
		/// entry.
		/// </summary>
		private DateTime _rw_zdrq=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 获取或设置 rw_zdrq 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime CreateDate
		{
			get { return _rw_zdrq; }
			set { _rw_zdrq = value; }
		}

		private string _rw_zddwid=string.Empty;
		/// <summary>
		/// 获取或设置 rw_zddwid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string CreateUnitId
		{
			get { return _rw_zddwid; }
			set { _rw_zddwid = value; }
		}

		private string _rw_zddwmc=string.Empty;
		/// <summary>
		/// 获取或设置 rw_zddwmc 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string CreateUnitName
		{
			get { return _rw_zddwmc; }
			set { _rw_zddwmc = value; }
		}

		private string _rw_zdr=string.Empty;
		/// <summary>
		/// 获取或设置 rw_zdr 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string CreatorName
		{
			get { return _rw_zdr; }
			set { _rw_zdr = value; }
		}

		private string _rw_zdrid=string.Empty;
		/// <summary>
		/// 获取或设置 rw_zdrid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string rw_zdrid
		{
			get { return _rw_zdrid; }
			set { _rw_zdrid = value; }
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
