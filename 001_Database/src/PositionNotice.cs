/*
 * Holds one notice as a serializable data carrier. Each public property reads or writes exactly
 * one private field, with no checks or side effects. The fields fall into repeated groups, each
 * made of a flag, a confirmation flag, a time and three strings, plus one cancellation group. A
 * change to one group therefore usually has a matching change in its siblings. Properties can be
 * set in any order, and nothing keeps the flags, times and names consistent with each other.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only members marked DataMember are written by the data contract serializer. The fields are
    /// not on the wire, and each property's own name is its serialized name. Renaming a property,
    /// even one such as gl_shi_qr_dwid, breaks peers that still use the old name.
    /// </summary>
    [DataContract]
    public class PositionNotice
    {
        /// <summary>
        /// Does nothing itself, so every default comes from the field initializers.
        /// DataContractSerializer runs neither constructors nor initializers when deserializing.
        /// Any member missing from incoming data therefore comes back as null or its type's
        /// default, not string.Empty or the shared constants.
        /// </summary>
        public PositionNotice()
        {
        }
        #region 字段
		private string _yhid=string.Empty;
		private string _tzid=string.Empty;
		private string _gwycfid=string.Empty;
		private string _ycfid=string.Empty;
		private bool _tjbb=false;
		private bool _sfdj=false;
		private bool _gl_shi=false;
		private bool _gl_shi_qr=false;
		/// <summary>
		/// Dates are not nullable and start at eroStandComm.DefaultValue.DefaultValueForNullDate.
		/// Code testing whether a confirmation happened has to compare against that constant or
		/// look at the matching flag.
		/// </summary>
		private DateTime _gl_shi_qr_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _gl_shi_qr_dwid=string.Empty;
		private string _gl_shi_qr_qrr=string.Empty;
		private string _gl_shi_qr_qrrid=string.Empty;
		/// <summary>
		/// The _gl_xian and _gl_xiang groups repeat the six-field layout of the _gl_shi and _gl_cun
		/// groups. Unlike those, they keep their raw names as property names and serialize as
		/// gl_xian, gl_xiang_qr and so on.
		/// </summary>
		private bool _gl_xian=false;
		private bool _gl_xian_qr=false;
		private DateTime _gl_xian_qr_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _gl_xian_qr_dwid=string.Empty;
		private string _gl_xian_qr_qrr=string.Empty;
		private string _gl_xian_qr_qrrid=string.Empty;
		private bool _gl_xiang=false;
		private bool _gl_xiang_qr=false;
		private DateTime _gl_xiang_qr_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _gl_xiang_qr_dwid=string.Empty;
		private string _gl_xiang_qr_qrr=string.Empty;
		private string _gl_xiang_qr_qrrid=string.Empty;
		private bool _gl_cun=false;
		private bool _gl_cun_qr=false;
		private DateTime _gl_cun_qr_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _gl_cun_qr_dwid=string.Empty;
		private string _gl_cun_qr_qrr=string.Empty;
		private string _gl_cun_qr_qrrid=string.Empty;
		/// <summary>
		/// The _gl_zz group differs from the others. It has no confirmation flag, adds a free-text
		/// reason in _gl_zz_yy, and uses _gl_zz_zzr/_gl_zz_zzrid in place of the confirmer pair.
		/// </summary>
		private bool _gl_zz=false;
		private DateTime _gl_zz_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _gl_zz_yy=string.Empty;
		private string _gl_zz_dwid=string.Empty;
		private string _gl_zz_zzr=string.Empty;
		private string _gl_zz_zzrid=string.Empty;
		private string _dwid=string.Empty;
		/// <summary>
		/// Status is a single byte, so only values 0 to 255 fit. It starts at whatever
		/// DefaultValueForByte holds.
		/// </summary>
		private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        #endregion

        #region 属性
		/// <summary>
		/// Every setter stores the value as given. Assigning null replaces the string.Empty
		/// default, so readers cannot assume these properties return a non-null string.
		/// </summary>
		[DataMember]
		public string UserId
		{
			get{ return this._yhid; }
			set{ this._yhid = value; }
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
		public bool IsReported
		{
			get{ return this._tjbb; }
			set{ this._tjbb = value; }
		}
		[DataMember]
		public bool IsRegistered
		{
			get{ return this._sfdj; }
			set{ this._sfdj = value; }
		}
		[DataMember]
		public bool IsCityManaged
		{
			get{ return this._gl_shi; }
			set{ this._gl_shi = value; }
		}
		[DataMember]
		public bool IsCityConfirmed
		{
			get{ return this._gl_shi_qr; }
			set{ this._gl_shi_qr = value; }
		}
		[DataMember]
		public DateTime CityConfirmTime
		{
			get{ return this._gl_shi_qr_sj; }
			set{ this._gl_shi_qr_sj = value; }
		}
		[DataMember]
		public string gl_shi_qr_dwid
		{
			get{ return this._gl_shi_qr_dwid; }
			set{ this._gl_shi_qr_dwid = value; }
		}
		[DataMember]
		public string CityConfirmer
		{
			get{ return this._gl_shi_qr_qrr; }
			set{ this._gl_shi_qr_qrr = value; }
		}
		[DataMember]
		public string gl_shi_qr_qrrid
		{
			get{ return this._gl_shi_qr_qrrid; }
			set{ this._gl_shi_qr_qrrid = value; }
		}
		[DataMember]
		public bool gl_xian
		{
			get{ return this._gl_xian; }
			set{ this._gl_xian = value; }
		}
		[DataMember]
		public bool gl_xian_qr
		{
			get{ return this._gl_xian_qr; }
			set{ this._gl_xian_qr = value; }
		}
		[DataMember]
		public DateTime gl_xian_qr_sj
		{
			get{ return this._gl_xian_qr_sj; }
			set{ this._gl_xian_qr_sj = value; }
		}
		[DataMember]
		public string gl_xian_qr_dwid
		{
			get{ return this._gl_xian_qr_dwid; }
			set{ this._gl_xian_qr_dwid = value; }
		}
		[DataMember]
		public string gl_xian_qr_qrr
		{
			get{ return this._gl_xian_qr_qrr; }
			set{ this._gl_xian_qr_qrr = value; }
		}
		[DataMember]
		public string gl_xian_qr_qrrid
		{
			get{ return this._gl_xian_qr_qrrid; }
			set{ this._gl_xian_qr_qrrid = value; }
		}
		[DataMember]
		public bool gl_xiang
		{
			get{ return this._gl_xiang; }
			set{ this._gl_xiang = value; }
		}
		[DataMember]
		public bool gl_xiang_qr
		{
			get{ return this._gl_xiang_qr; }
			set{ this._gl_xiang_qr = value; }
		}
		[DataMember]
		public DateTime gl_xiang_qr_sj
		{
			get{ return this._gl_xiang_qr_sj; }
			set{ this._gl_xiang_qr_sj = value; }
		}
		[DataMember]
		public string gl_xiang_qr_dwid
		{
			get{ return this._gl_xiang_qr_dwid; }
			set{ this._gl_xiang_qr_dwid = value; }
		}
		[DataMember]
		public string gl_xiang_qr_qrr
		{
			get{ return this._gl_xiang_qr_qrr; }
			set{ this._gl_xiang_qr_qrr = value; }
		}
		[DataMember]
		public string gl_xiang_qr_qrrid
		{
			get{ return this._gl_xiang_qr_qrrid; }
			set{ this._gl_xiang_qr_qrrid = value; }
		}
		[DataMember]
		public bool IsVillageManaged
		{
			get{ return this._gl_cun; }
			set{ this._gl_cun = value; }
		}
		[DataMember]
		public bool IsVillageConfirmed
		{
			get{ return this._gl_cun_qr; }
			set{ this._gl_cun_qr = value; }
		}
		[DataMember]
		public DateTime VillageConfirmTime
		{
			get{ return this._gl_cun_qr_sj; }
			set{ this._gl_cun_qr_sj = value; }
		}
		[DataMember]
		public string gl_cun_qr_dwid
		{
			get{ return this._gl_cun_qr_dwid; }
			set{ this._gl_cun_qr_dwid = value; }
		}
		[DataMember]
		public string VillageConfirmer
		{
			get{ return this._gl_cun_qr_qrr; }
			set{ this._gl_cun_qr_qrr = value; }
		}
		[DataMember]
		public string gl_cun_qr_qrrid
		{
			get{ return this._gl_cun_qr_qrrid; }
			set{ this._gl_cun_qr_qrrid = value; }
		}
		/// <summary>
		/// IsCancelled and CancelTime are independent: setting the flag does not stamp a time, and
		/// a time can be present while the flag is false.
		/// </summary>
		[DataMember]
		public bool IsCancelled
		{
			get{ return this._gl_zz; }
			set{ this._gl_zz = value; }
		}
		[DataMember]
		public DateTime CancelTime
		{
			get{ return this._gl_zz_sj; }
			set{ this._gl_zz_sj = value; }
		}
		[DataMember]
		public string CancelReason
		{
			get{ return this._gl_zz_yy; }
			set{ this._gl_zz_yy = value; }
		}
		[DataMember]
		public string gl_zz_dwid
		{
			get{ return this._gl_zz_dwid; }
			set{ this._gl_zz_dwid = value; }
		}
		[DataMember]
		public string Canceller
		{
			get{ return this._gl_zz_zzr; }
			set{ this._gl_zz_zzr = value; }
		}
		[DataMember]
		public string gl_zz_zzrid
		{
			get{ return this._gl_zz_zzrid; }
			set{ this._gl_zz_zzrid = value; }
		}
		[DataMember]
		public string UnitId
		{
			get{ return this._dwid; }
			set{ this._dwid = value; }
		}
		[DataMember]
		public byte Status
		{
			get{ return this._zt; }
			set{ this._zt = value; }
		}
		/// <summary>
		/// Nothing in this class updates last_modified when other properties change. It holds only
		/// what a caller or the serializer puts there.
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
