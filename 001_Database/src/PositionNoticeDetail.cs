/*
 * Holds one detail entry as a serializable carrier, with one private field behind each plain
 * get/set property and no checks. Its NoticeId, RecordId and SourceId properties mirror those on
 * PositionNotice. The fields split into an outgoing group (_sq_fc_*) and an incoming group
 * (_sq_js_*), and nothing keeps the two in step.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Property names are the serialized names. So sq_fc_dwid and sq_js_dwid travel under those raw
    /// names while their neighbours use English ones.
    /// </summary>
    [DataContract]
    public class PositionNoticeDetail
    {
        public PositionNoticeDetail()
        {
        }

        #region 字段
		private string _yhid=string.Empty;
		private string _sjid=string.Empty;
		private string _tzid=string.Empty;
		private string _gwycfid=string.Empty;
		private string _ycfid=string.Empty;
		/// <summary>
		/// ApplicationType is free text, not an enum, so any string is accepted, including the
		/// empty default.
		/// </summary>
		private string _sqlx=string.Empty;
		private string _sq_fc_dwid=string.Empty;
		private string _sq_fc_dwmc=string.Empty;
		private string _sq_fc_ys=string.Empty;
		private string _sq_fc_ysid=string.Empty;
		private DateTime _sq_fc_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _sq_fc_yy=string.Empty;
		private string _sq_js_dwid=string.Empty;
		private string _sq_js_dwmc=string.Empty;
		/// <summary>
		/// _sq_js is a flag separate from the incoming date and names. Setting IsIncoming does not
		/// fill them, and they may be set while it stays false.
		/// </summary>
		private bool _sq_js=false;
		private string _sq_js_ys=string.Empty;
		private DateTime _sq_js_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _sq_js_sm=string.Empty;
		private bool _yd=false;
		/// <summary>
		/// _zt comes before _dwid here but after it in PositionNotice. DataContractSerializer
		/// orders members without an explicit Order alphabetically by name, so field order does not
		/// affect the payload.
		/// </summary>
		private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _dwid=string.Empty;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        #endregion

        #region 属性
		[DataMember]
		public string UserId
		{
			get{ return this._yhid; }
			set{ this._yhid = value; }
		}
		[DataMember]
		public string DetailId
		{
			get{ return this._sjid; }
			set{ this._sjid = value; }
		}
		[DataMember]
		public string NoticeId
		{
			get{ return this._tzid; }
			set{ this._tzid = value; }
		}
		[DataMember]
		public string RecordId
		{
			get{ return this._gwycfid; }
			set{ this._gwycfid = value; }
		}
		[DataMember]
		public string SourceId
		{
			get{ return this._ycfid; }
			set{ this._ycfid = value; }
		}
		[DataMember]
		public string ApplicationType
		{
			get{ return this._sqlx; }
			set{ this._sqlx = value; }
		}
		[DataMember]
		public string sq_fc_dwid
		{
			get{ return this._sq_fc_dwid; }
			set{ this._sq_fc_dwid = value; }
		}
		[DataMember]
		public string OutgoingUnitName
		{
			get{ return this._sq_fc_dwmc; }
			set{ this._sq_fc_dwmc = value; }
		}
		[DataMember]
		public string OutgoingStaff
		{
			get{ return this._sq_fc_ys; }
			set{ this._sq_fc_ys = value; }
		}
		[DataMember]
		public string sq_fc_ysid
		{
			get{ return this._sq_fc_ysid; }
			set{ this._sq_fc_ysid = value; }
		}
		[DataMember]
		public DateTime OutgoingDate
		{
			get{ return this._sq_fc_rq; }
			set{ this._sq_fc_rq = value; }
		}
		[DataMember]
		public string OutgoingReason
		{
			get{ return this._sq_fc_yy; }
			set{ this._sq_fc_yy = value; }
		}
		[DataMember]
		public string sq_js_dwid
		{
			get{ return this._sq_js_dwid; }
			set{ this._sq_js_dwid = value; }
		}
		[DataMember]
		public string IncomingUnitName
		{
			get{ return this._sq_js_dwmc; }
			set{ this._sq_js_dwmc = value; }
		}
		[DataMember]
		public bool IsIncoming
		{
			get{ return this._sq_js; }
			set{ this._sq_js = value; }
		}
		[DataMember]
		public string IncomingStaff
		{
			get{ return this._sq_js_ys; }
			set{ this._sq_js_ys = value; }
		}
		[DataMember]
		public DateTime IncomingDate
		{
			get{ return this._sq_js_rq; }
			set{ this._sq_js_rq = value; }
		}
		[DataMember]
		public string IncomingRemark
		{
			get{ return this._sq_js_sm; }
			set{ this._sq_js_sm = value; }
		}
		[DataMember]
		public bool IsMoved
		{
			get{ return this._yd; }
			set{ this._yd = value; }
		}
		[DataMember]
		public byte Status
		{
			get{ return this._zt; }
			set{ this._zt = value; }
		}
		[DataMember]
		public string UnitId
		{
			get{ return this._dwid; }
			set{ this._dwid = value; }
		}
		/// <summary>
		/// Carries no timestamping logic; it changes only when something assigns it.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get{ return this._last_modified; }
			set{ this._last_modified = value; }
		}
		#endregion
    }
}
