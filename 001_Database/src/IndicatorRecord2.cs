/*
 * Holds one indicator row as a serializable object: each private field keeps one column value, and
 * each public property, marked [DataMember], exposes that field to the data contract serializer,
 * so the properties travel across the wire and the fields do not. No method reads, writes or
 * validates the values, so callers fill and read the properties in any order. Fields start from
 * string.Empty, false or the eroStandComm.DefaultValue constants, so an object built with new
 * holds no null strings until a caller assigns one.
 */
using System;
using System.Runtime.Serialization;

using System.Data.Common;
using System.Data.SqlClient;

using eroStandComm.DALManager;
namespace Database
{
	/// <summary>
	/// [DataContract] makes serialization opt-in, so only members tagged [DataMember] are included.
	/// No Name or Order is given, so each member is written under its property name in ordinal
	/// order. Renaming a property such as zb_jgid or last_modified therefore changes the contract
	/// that clients see.
	/// </summary>
	[DataContract]
    public class IndicatorRecord2
	{
		#region "表列定义"
		/// <summary>
		/// The string fields start as string.Empty only for objects built with new.
		/// DataContractSerializer skips constructors and field initializers when it deserializes,
		/// so a column missing from the payload arrives as null, not empty.
		/// </summary>
		private string _yhid=string.Empty;    //yhid
		/// <summary>
		/// The DefaultValue constants give typed defaults for the int, Byte, decimal and DateTime
		/// columns. Their values are not fixed here, so code that tests for an unset value has to
		/// compare against the same constant, not against 0 or DateTime.MinValue.
		/// </summary>
		private int _zb_nf=eroStandComm.DefaultValue.DefaultValueForInt;    //zb_nf
		/// <summary>
		/// Byte limits the month column to 0–255. An int month needs an explicit cast, and in an
		/// unchecked context (byte)256 wraps to 0, so range checking falls to the caller.
		/// </summary>
		private Byte _zb_yf=eroStandComm.DefaultValue.DefaultValueForByte;    //zb_yf
		private string _zbid=string.Empty;    //zbid
		private string _zbid_f=string.Empty;    //zbid_f
		private string _zblb=string.Empty;    //zblb
		private string _zblb_mc=string.Empty;    //zblb_mc
		private string _zbxl=string.Empty;    //zbxl
        private Byte _zbjb = eroStandComm.DefaultValue.DefaultValueForByte;    //zbjb
        private string _zb_rqlx=string.Empty;    //zb_rqlx
        private string _zb_jglx=string.Empty;    //zb_jglx
        private string _zb_jgmc=string.Empty;    //zb_jgmc
        private string _zb_jgid=string.Empty;    //zb_jgid
        private string _zb_dm=string.Empty;    //zb_dm
        private string _zb_mc=string.Empty;    //zb_mc
        /// <summary>
        /// decimal keeps base-10 digits exactly, so 0.1m + 0.2m equals 0.3m, unlike with double.
        /// </summary>
        private decimal _zb=eroStandComm.DefaultValue.DefaultValueForDecimal;    //zb
        private string _zb_lj=string.Empty;    //zb_lj
        private string _zb_lx=string.Empty;    //zb_lx
        private string _zb_view=string.Empty;    //zb_view
        private string _zb_dw=string.Empty;    //zb_dw
        private string _dwid=string.Empty;    //dwid
        /// <summary>
        /// _sd, _sd_rq, _sd_czyid and _sd_czyxm are independent fields. Nothing here sets the date
        /// or operator when IsLocked changes, so callers keep the four in step themselves.
        /// </summary>
        private bool _sd=false;    //sd
        private DateTime _sd_rq=eroStandComm.DefaultValue.DefaultValueForNullDate;    //sd_rq
        private string _sd_czyid=string.Empty;    //sd_czyid
        private string _sd_czyxm=string.Empty;    //sd_czyxm
        private Byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;    //zt
        /// <summary>
        /// The create, update and delete audit columns are plain storage, and no setter stamps a
        /// date, so an unassigned date keeps DefaultValueForNullDate. The update group carries only
        /// the operator id _gxczyid and has no name member.
        /// </summary>
        private DateTime _cjrq=eroStandComm.DefaultValue.DefaultValueForNullDate;    //cjrq
        private string _cjczyid=string.Empty;    //cjczyid
        private string _cjczyxm=string.Empty;    //cjczyxm
        private DateTime _gxrq=eroStandComm.DefaultValue.DefaultValueForNullDate;    //gxrq
        private string _gxczyid=string.Empty;    //gxczyid
        private DateTime _scrq=eroStandComm.DefaultValue.DefaultValueForNullDate;    //scrq
        private string _scczyid=string.Empty;    //scczyid
        private string _scczyxm=string.Empty;    //scczyxm
        private DateTime _last_modified=eroStandComm.DefaultValue.DefaultValueForNullDate;    //last_modified
		#endregion

		#region "属性相关定义"
		/// <summary>
		/// yhid
		/// </summary>
	    [DataMember]
        public string UserId
		{
			// Getters and setters pass values straight through with no validation or change
			// notification. A null assigned here replaces the string.Empty default and is
			// serialized as null.
			get { return _yhid; }
			set { _yhid = value; }
		}
		/// <summary>
		/// zb_nf
		/// </summary>
	    [DataMember]
        public int IndicatorYear
		{
			get { return _zb_nf; }
			set { _zb_nf = value; }
		}
		/// <summary>
		/// zb_yf
		/// </summary>
	    [DataMember]
        public Byte IndicatorMonth
		{
			get { return _zb_yf; }
			set { _zb_yf = value; }
		}
		/// <summary>
		/// zbid
		/// </summary>
	    [DataMember]
        public string IndicatorId
		{
			get { return _zbid; }
			set { _zbid = value; }
		}
		/// <summary>
		/// zbid_f
		/// </summary>
	    [DataMember]
        public string ParentIndicatorId
		{
			get { return _zbid_f; }
			set { _zbid_f = value; }
		}
		/// <summary>
		/// zblb
		/// </summary>
	    [DataMember]
        public string IndicatorCategory
		{
			get { return _zblb; }
			set { _zblb = value; }
		}
		/// <summary>
		/// zblb_mc
		/// </summary>
	    [DataMember]
        public string IndicatorCategoryName
		{
			get { return _zblb_mc; }
			set { _zblb_mc = value; }
		}
		/// <summary>
		/// zbxl
		/// </summary>
	    [DataMember]
        public string IndicatorSeries
		{
			get { return _zbxl; }
			set { _zbxl = value; }
		}
		/// <summary>
		/// zbjb
		/// </summary>
	    [DataMember]
        public Byte IndicatorLevel
		{
			get { return _zbjb; }
			set { _zbjb = value; }
		}
		/// <summary>
		/// zb_rqlx
		/// </summary>
	    [DataMember]
        public string IndicatorDateType
		{
			get { return _zb_rqlx; }
			set { _zb_rqlx = value; }
		}
		/// <summary>
		/// zb_jglx
		/// </summary>
	    [DataMember]
        public string OrgType
		{
			get { return _zb_jglx; }
			set { _zb_jglx = value; }
		}
		/// <summary>
		/// zb_jgmc
		/// </summary>
	    [DataMember]
        public string OrgName
		{
			get { return _zb_jgmc; }
			set { _zb_jgmc = value; }
		}
		/// <summary>
		/// zb_jgid
		/// </summary>
	    [DataMember]
        public string zb_jgid
		{
			// zb_jgid and zb_view keep their column names as property names. They appear on the
			// wire in that exact casing and, under ordinal ordering, after all the capitalized
			// members.
			get { return _zb_jgid; }
			set { _zb_jgid = value; }
		}
		/// <summary>
		/// zb_dm
		/// </summary>
	    [DataMember]
        public string IndicatorCode
		{
			get { return _zb_dm; }
			set { _zb_dm = value; }
		}
		/// <summary>
		/// zb_mc
		/// </summary>
	    [DataMember]
        public string IndicatorName
		{
			get { return _zb_mc; }
			set { _zb_mc = value; }
		}
		/// <summary>
		/// zb
		/// </summary>
	    [DataMember]
        public decimal IndicatorValue
		{
			get { return _zb; }
			set { _zb = value; }
		}
		/// <summary>
		/// zb_lj
		/// </summary>
	    [DataMember]
        public string IndicatorPath
		{
			get { return _zb_lj; }
			set { _zb_lj = value; }
		}
		/// <summary>
		/// zb_lx
		/// </summary>
	    [DataMember]
        public string IndicatorType
		{
			get { return _zb_lx; }
			set { _zb_lx = value; }
		}
		/// <summary>
		/// zb_view
		/// </summary>
	    [DataMember]
        public string zb_view
		{
			get { return _zb_view; }
			set { _zb_view = value; }
		}
		/// <summary>
		/// zb_dw
		/// </summary>
	    [DataMember]
        public string IndicatorUnit
		{
			get { return _zb_dw; }
			set { _zb_dw = value; }
		}
		/// <summary>
		/// dwid
		/// </summary>
	    [DataMember]
        public string UnitId
		{
			get { return _dwid; }
			set { _dwid = value; }
		}
		/// <summary>
		/// sd
		/// </summary>
	    [DataMember]
        public bool IsLocked
		{
			get { return _sd; }
			set { _sd = value; }
		}
		/// <summary>
		/// sd_rq
		/// </summary>
	    [DataMember]
        public DateTime LockDate
		{
			get { return _sd_rq; }
			set { _sd_rq = value; }
		}
		/// <summary>
		/// sd_czyid
		/// </summary>
	    [DataMember]
        public string LockOperatorId
		{
			get { return _sd_czyid; }
			set { _sd_czyid = value; }
		}
		/// <summary>
		/// sd_czyxm
		/// </summary>
	    [DataMember]
        public string LockOperatorName
		{
			get { return _sd_czyxm; }
			set { _sd_czyxm = value; }
		}
		/// <summary>
		/// zt
		/// </summary>
	    [DataMember]
        public Byte Status
		{
			get { return _zt; }
			set { _zt = value; }
		}
		/// <summary>
		/// cjrq
		/// </summary>
	    [DataMember]
        public DateTime CreateDate
		{
			get { return _cjrq; }
			set { _cjrq = value; }
		}
		/// <summary>
		/// cjczyid
		/// </summary>
	    [DataMember]
        public string CreatorId
		{
			get { return _cjczyid; }
			set { _cjczyid = value; }
		}
		/// <summary>
		/// cjczyxm
		/// </summary>
	    [DataMember]
        public string CreatorName
		{
			get { return _cjczyxm; }
			set { _cjczyxm = value; }
		}
		/// <summary>
		/// gxrq
		/// </summary>
	    [DataMember]
        public DateTime UpdateDate
		{
			get { return _gxrq; }
			set { _gxrq = value; }
		}
		/// <summary>
		/// gxczyid
		/// </summary>
	    [DataMember]
        public string UpdaterId
		{
			get { return _gxczyid; }
			set { _gxczyid = value; }
		}
		/// <summary>
		/// scrq
		/// </summary>
	    [DataMember]
        public DateTime DeleteDate
		{
			get { return _scrq; }
			set { _scrq = value; }
		}
		/// <summary>
		/// scczyid
		/// </summary>
	    [DataMember]
        public string DeleterId
		{
			get { return _scczyid; }
			set { _scczyid = value; }
		}
		/// <summary>
		/// scczyxm
		/// </summary>
	    [DataMember]
        public string DeleterName
		{
			get { return _scczyxm; }
			set { _scczyxm = value; }
		}
		/// <summary>
		/// last_modified
		/// </summary>
	    [DataMember]
        public DateTime last_modified
		{
			// Nothing in this class refreshes last_modified when another property changes; it
			// holds whatever was last assigned.
			get { return _last_modified; }
			set { _last_modified = value; }
		}
		#endregion
	}
}
