/*
 * Holds one dispatch record between a sending and a receiving unit as a data contract. It has
 * sender fields with a ds_ prefix, receiver fields with a js_ prefix, and the common UserId,
 * UnitId, Status and last_modified members. The two sides are plain independent properties.
 * Setting IsReceived does not stamp ReceivedTime, fill the receiver fields or touch js_status.
 */
using System;
namespace Database
{
	[System.Runtime.Serialization.DataContractAttribute()]
	public class sj_xsesc_xkds
	{
		string _yhid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UserId
		{
			get{return _yhid;}
			set{_yhid = value;}
		}

		string _dsid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DispatchId
		{
			get{return _dsid;}
			set{_dsid = value;}
		}

		DateTime  _dsrq = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  DispatchDate
		{
			get{return _dsrq;}
			set{_dsrq = value;}
		}

		string _dslx = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DispatchType
		{
			get{return _dslx;}
			set{_dslx = value;}
		}

		/// <summary>
		/// ds_dwid and js_dwid are kept apart from UnitId, and nothing ties either of them to
		/// UnitId or to each other.
		/// </summary>
		string _ds_dwid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ds_dwid
		{
			get{return _ds_dwid;}
			set{_ds_dwid = value;}
		}

		string _ds_dwmc = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string SenderUnitName
		{
			get{return _ds_dwmc;}
			set{_ds_dwmc = value;}
		}

		string _ds_ys = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string SenderName
		{
			get{return _ds_ys;}
			set{_ds_ys = value;}
		}

		string _ds_ysid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ds_ysid
		{
			get{return _ds_ysid;}
			set{_ds_ysid = value;}
		}

		string _ds_ys_lxdh = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string SenderPhone
		{
			get{return _ds_ys_lxdh;}
			set{_ds_ys_lxdh = value;}
		}

		/// <summary>
		/// DispatchCount is a plain int that starts at DefaultValueForInt. It is not computed from
		/// any collection, so it can disagree with the number of sj_xsesc_xkds_mx rows that share
		/// this DispatchId.
		/// </summary>
		int _ds_xkzs = eroStandComm.DefaultValue.DefaultValueForInt;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public int DispatchCount
		{
			get{return _ds_xkzs;}
			set{_ds_xkzs = value;}
		}

		string _ds_dsdh = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DispatchNumber
		{
			get{return _ds_dsdh;}
			set{_ds_dsdh = value;}
		}

		string _js_dwid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string js_dwid
		{
			get{return _js_dwid;}
			set{_js_dwid = value;}
		}

		string _js_dwmc = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ReceiverUnitName
		{
			get{return _js_dwmc;}
			set{_js_dwmc = value;}
		}

		/// <summary>
		/// IsReceived starts false, and stays false after deserialization if absent. ReceivedTime
		/// keeps its null-date default until it is set separately, so the flag and the time can
		/// disagree.
		/// </summary>
		bool _js = false;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool IsReceived
		{
			get{return _js;}
			set{_js = value;}
		}

		string _js_ys = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ReceiverName
		{
			get{return _js_ys;}
			set{_js_ys = value;}
		}

		string _js_ysid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string js_ysid
		{
			get{return _js_ysid;}
			set{_js_ysid = value;}
		}

		DateTime  _js_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  ReceivedTime
		{
			get{return _js_sj;}
			set{_js_sj = value;}
		}

		/// <summary>
		/// js_status is a free string while Status is a byte. They are separate members, and
		/// setting one never updates the other.
		/// </summary>
		string _js_status = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string js_status
		{
			get{return _js_status;}
			set{_js_status = value;}
		}

		string _js_bzsm = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ReceiveRemark
		{
			get{return _js_bzsm;}
			set{_js_bzsm = value;}
		}

		/// <summary>
		/// Remark and ReceiveRemark are separate strings, each empty until set. A null appears only
		/// after deserialization of data that lacks the member.
		/// </summary>
		string _bzsm = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Remark
		{
			get{return _bzsm;}
			set{_bzsm = value;}
		}

		string _dwid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UnitId
		{
			get{return _dwid;}
			set{_dwid = value;}
		}

		byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public byte Status
		{
			get{return _zt;}
			set{_zt = value;}
		}

		/// <summary>
		/// No setter here touches last_modified; it changes only when assigned directly.
		/// </summary>
		DateTime  _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  last_modified
		{
			get{return _last_modified;}
			set{_last_modified = value;}
		}



	}
}
