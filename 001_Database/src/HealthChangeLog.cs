/*
 * Holds one logged change to a history item as a DataContract value object; every property only
 * reads or writes its own private field. The first seven members repeat the log header used by
 * ChildBasicInfoLog. The rest describe the logged entry: data and table ids, category, item code
 * and name, registration details, a state code, a unit id and a last-modified time.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only [DataMember] properties are serialized, named by property. Field initializers are
    /// skipped when DataContractSerializer deserializes.
    /// </summary>
    [DataContract]
    public class HealthChangeLog
	{
		private string _rzid = string.Empty;
		private string _czyid = string.Empty;
		private string _czyxm = string.Empty;
		private DateTime _rq = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _rzbz = string.Empty;
		private string _yhid = string.Empty;
		/// <summary>
		/// These identifiers are plain strings with no format check. Empty string is their starting
		/// value, not null.
		/// </summary>
		private string _sjid = string.Empty;
		private string _dyb = string.Empty;
		private string _dybid = string.Empty;
		private string _dl = string.Empty;
		private string _lbmc = string.Empty;
		private string _bsdm = string.Empty;
		private string _bsmc = string.Empty;
		private string _sm = string.Empty;
		private bool _zy = false;
		private DateTime _djsj = DefaultValue.DefaultValueForNullDate;
		private string _djys = string.Empty;
		private string _djyy = string.Empty;
		private string _bz = string.Empty;
		/// <summary>
		/// _zt is a byte, so StateCode holds 0 to 255 and starts at DefaultValueForByte.
		/// </summary>
		private byte _zt = DefaultValue.DefaultValueForByte;
		private string _dwid = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		///<summary>		
		///id
		///</summary>
		[DataMember]
		public string LogId
		{
			get { return _rzid;}
			set { _rzid = value;}
		}
		///<summary>		
		///操作员id
		///</summary>
		[DataMember]
		public string OperatorId
		{
			get { return _czyid;}
			set { _czyid = value;}
		}
		///<summary>		
		///操作员姓名
		///</summary>
		[DataMember]
		public string OperatorName
		{
			get { return _czyxm;}
			set { _czyxm = value;}
		}
		///<summary>		
		///日期
		///</summary>
		[DataMember]
		public DateTime LogDate
		{
			get { return _rq;}
			set { _rq = value;}
		}
		///<summary>		
		///状态
		///</summary>
		[DataMember]
		public string status
		{
			get { return _status;}
			set { _status = value;}
		}
		///<summary>		
		///日志备注
		///</summary>
		[DataMember]
		public string LogRemark
		{
			get { return _rzbz;}
			set { _rzbz = value;}
		}
		[DataMember]
		public string UserId
		{
			get { return _yhid;}
			set { _yhid = value;}
		}
		[DataMember]
		public string DataId
		{
			get { return _sjid;}
			set { _sjid = value;}
		}
		[DataMember]
		public string DataTable
		{
			get { return _dyb;}
			set { _dyb = value;}
		}
		/// <summary>
		/// The lower-case name dybid is kept as the serialized member name beside DataTable.
		/// </summary>
		[DataMember]
		public string dybid
		{
			get { return _dybid;}
			set { _dybid = value;}
		}
		[DataMember]
		public string Category
		{
			get { return _dl;}
			set { _dl = value;}
		}
		[DataMember]
		public string CategoryName
		{
			get { return _lbmc;}
			set { _lbmc = value;}
		}
		///<summary>		
		///病史代码
		///</summary>
		[DataMember]
		public string ItemCode
		{
			get { return _bsdm;}
			set { _bsdm = value;}
		}
		///<summary>		
		///病史名称
		///</summary>
		[DataMember]
		public string ItemName
		{
			get { return _bsmc;}
			set { _bsmc = value;}
		}
		///<summary>		
		///说明
		///</summary>
		[DataMember]
		public string Description
		{
			get { return _sm;}
			set { _sm = value;}
		}
		[DataMember]
		public bool IsSummary
		{
			get { return _zy;}
			set { _zy = value;}
		}
		///<summary>		
		///登记时间
		///</summary>
		[DataMember]
		public DateTime RegisterTime
		{
			get { return _djsj;}
			set { _djsj = value;}
		}
		///<summary>		
		///登记医师
		///</summary>
		[DataMember]
		public string RegisterOperator
		{
			get { return _djys;}
			set { _djys = value;}
		}
		[DataMember]
		public string RegisterReason
		{
			get { return _djyy;}
			set { _djyy = value;}
		}
		///<summary>		
		///备注
		///</summary>
		[DataMember]
		public string Remark
		{
			get { return _bz;}
			set { _bz = value;}
		}
		///<summary>		
		///状态
		///</summary>
		[DataMember]
		public byte StateCode
		{
			get { return _zt;}
			set { _zt = value;}
		}
		///<summary>		
		///单位ID
		///</summary>
		[DataMember]
		public string UnitId
		{
			get { return _dwid;}
			set { _dwid = value;}
		}
		///<summary>		
		///LastModified
		///</summary>
		[DataMember]
		public DateTime last_modified
		{
			// last_modified changes only when a caller assigns it. No setter here updates it
			// automatically.
			get { return _last_modified;}
			set { _last_modified = value;}
		}
	}
}
