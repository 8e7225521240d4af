/*
 * Carries one row of item data between layers as a data contract: private fields hold the column
 * values, and each is exposed through a [DataMember] property that the serializer reads and
 * writes. Related columns come in groups: four lb categories, decimal ranges in base, _et, _nv and
 * _nv_et variants, and create, update and delete audit columns. The class ties none of them
 * together, and every property is independent storage. Initial values come from string.Empty,
 * false and the eroStandComm.DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using System.Data.Common;
using System.Data.SqlClient;

using eroStandComm.DALManager;
namespace Database
{
	/// <summary>
	/// No [DataMember] sets Name or Order, so members are serialized under their property names in
	/// ordinal order. Capitalized names such as BusinessAttribute come before last_modified, and
	/// renaming any property changes the data contract.
	/// </summary>
	[DataContract]
    public class IndustryCheckItem
	{
		#region "表列定义"
		/// <summary>
		/// string.Empty applies only to objects built with new. DataContractSerializer bypasses
		/// field initializers, so strings absent from the payload arrive as null.
		/// </summary>
		private string _yhid=string.Empty;    //yhid
		private string _xmid=string.Empty;    //xmid
		private string _dm=string.Empty;    //dm
		private string _dm_f=string.Empty;    //dm_f
		/// <summary>
		/// The flags _flx, _dx and _ty default to false and are set only through their properties.
		/// None of them changes or clears any other field.
		/// </summary>
		private bool _flx=false;    //flx
		/// <summary>
		/// The four lb fields are separate strings, and no ordering or dependency between them is
		/// enforced. Until assigned, each holds string.Empty.
		/// </summary>
		private string _lb1=string.Empty;    //lb1
		private string _lb2=string.Empty;    //lb2
		private string _lb3=string.Empty;    //lb3
		private string _lb4=string.Empty;    //lb4
		private string _mc=string.Empty;    //mc
		/// <summary>
		/// _jb is a Byte, so it holds 0 to 255. Assigning from an int needs a cast that wraps
		/// silently outside that range unless checked; for example, (byte)300 gives 44.
		/// </summary>
		private Byte _jb=eroStandComm.DefaultValue.DefaultValueForByte;    //jb
		private string _ywsx=string.Empty;    //ywsx
		private string _pysx=string.Empty;    //pysx
		private bool _dx=false;    //dx
		private string _dx_bzz=string.Empty;    //dx_bzz
		/// <summary>
		/// The dl_bzzfw decimals are independent. No check relates them to each other or to the
		/// text _bzz, and both stay at DefaultValueForDecimal until assigned.
		/// </summary>
		private decimal _dl_bzzfw1=eroStandComm.DefaultValue.DefaultValueForDecimal;    //dl_bzzfw1
		private decimal _dl_bzzfw2=eroStandComm.DefaultValue.DefaultValueForDecimal;    //dl_bzzfw2
		private string _dw=string.Empty;    //dw
		private string _bzz=string.Empty;    //bzz
		private bool _ty=false;    //ty
		private string _bz=string.Empty;    //bz
		private string _lcyy=string.Empty;    //lcyy
		private string _dwid=string.Empty;    //dwid
		private Byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;    //zt
		private DateTime _cjrq=eroStandComm.DefaultValue.DefaultValueForNullDate;    //cjrq
		private string _cjczyid=string.Empty;    //cjczyid
		private string _cjczyxm=string.Empty;    //cjczyxm
		private DateTime _gxrq=eroStandComm.DefaultValue.DefaultValueForNullDate;    //gxrq
        /// <summary>
        /// The update group has only the operator name _gxczyxm beside _gxrq. The create and delete
        /// groups each keep both an id and a name.
        /// </summary>
        private string _gxczyxm = string.Empty;    //gxczyxm
        private DateTime _scrq=eroStandComm.DefaultValue.DefaultValueForNullDate;    //scrq
		private string _scczyid=string.Empty;    //scczyid
		private string _scczyxm=string.Empty;    //scczyxm
		private string _jqid=string.Empty;    //jqid
		private DateTime _last_modified=eroStandComm.DefaultValue.DefaultValueForNullDate;    //last_modified
		/// <summary>
		/// _zlx and _zfw are free-form strings; nothing here parses them or relates them to the
		/// decimal range fields.
		/// </summary>
		private string _zlx=string.Empty;    //zlx
		private string _zfw=string.Empty;    //zfw
		/// <summary>
		/// The _et decimals and _bzz_et form a second set beside the base ranges and _bzz. They are
		/// separate storage and take no value from dl_bzzfw1, dl_bzzfw2 or bzz.
		/// </summary>
		private decimal _dl_bzzfw1_et=eroStandComm.DefaultValue.DefaultValueForDecimal;    //dl_bzzfw1_et
		private decimal _dl_bzzfw2_et=eroStandComm.DefaultValue.DefaultValueForDecimal;    //dl_bzzfw2_et
		private string _bzz_et=string.Empty;    //bzz_et
        private string _ywmc = string.Empty;    //ywmc
        /// <summary>
        /// The _nv range fields add two more sets, plain and _et. Each again starts from
        /// DefaultValueForDecimal and is filled only by callers.
        /// </summary>
        private decimal _dl_nv_bzzfw1 = eroStandComm.DefaultValue.DefaultValueForDecimal;    //dl_nv_bzzfw1
        private decimal _dl_nv_bzzfw2 = eroStandComm.DefaultValue.DefaultValueForDecimal;    //dl_nv_bzzfw2
        private decimal _dl_nv_bzzfw1_et = eroStandComm.DefaultValue.DefaultValueForDecimal;    //dl_nv_bzzfw1_et
        private decimal _dl_nv_bzzfw2_et = eroStandComm.DefaultValue.DefaultValueForDecimal;    //dl_nv_bzzfw2_et
        private string _his_sfm = string.Empty;    //his_sfm
		#endregion

		#region "属性相关定义"
		/// <summary>
		/// yhid
		/// </summary>
	    [DataMember]
        public string UserId
        {
            // Accessors pass values straight through with no trimming, validation or change
            // notification, and every string setter accepts null.
            get { return _yhid; }
            set { _yhid = value; }
        }
		/// <summary>
		/// xmid
		/// </summary>
	    [DataMember]
        public string ItemId
        {
            get { return _xmid; }
            set { _xmid = value; }
        }
		/// <summary>
		/// dm
		/// </summary>
	    [DataMember]
        public string Code
        {
            get { return _dm; }
            set { _dm = value; }
        }
		/// <summary>
		/// dm_f
		/// </summary>
	    [DataMember]
        public string ParentCode
        {
            get { return _dm_f; }
            set { _dm_f = value; }
        }
		/// <summary>
		/// flx
		/// </summary>
	    [DataMember]
        public bool IsCategory
        {
            get { return _flx; }
            set { _flx = value; }
        }
		/// <summary>
		/// lb1
		/// </summary>
	    [DataMember]
        public string Category1
        {
            get { return _lb1; }
            set { _lb1 = value; }
        }
		/// <summary>
		/// lb2
		/// </summary>
	    [DataMember]
        public string Category2
        {
            get { return _lb2; }
            set { _lb2 = value; }
        }
		/// <summary>
		/// lb3
		/// </summary>
	    [DataMember]
        public string Category3
        {
            get { return _lb3; }
            set { _lb3 = value; }
        }
		/// <summary>
		/// lb4
		/// </summary>
	    [DataMember]
        public string Category4
        {
            get { return _lb4; }
            set { _lb4 = value; }
        }
		/// <summary>
		/// mc
		/// </summary>
	    [DataMember]
        public string Name
        {
            get { return _mc; }
            set { _mc = value; }
        }
		/// <summary>
		/// jb
		/// </summary>
	    [DataMember]
        public Byte Level
        {
            get { return _jb; }
            set { _jb = value; }
        }
		/// <summary>
		/// ywsx
		/// </summary>
	    [DataMember]
        public string BusinessAttribute
        {
            get { return _ywsx; }
            set { _ywsx = value; }
        }
		/// <summary>
		/// pysx
		/// </summary>
	    [DataMember]
        public string PinyinAttribute
        {
            get { return _pysx; }
            set { _pysx = value; }
        }
		/// <summary>
		/// dx
		/// </summary>
	    [DataMember]
        public bool IsSpecial
        {
            get { return _dx; }
            set { _dx = value; }
        }
		/// <summary>
		/// dx_bzz
		/// </summary>
	    [DataMember]
        public string SpecialStandard
        {
            get { return _dx_bzz; }
            set { _dx_bzz = value; }
        }
		/// <summary>
		/// dl_bzzfw1
		/// </summary>
	    [DataMember]
        public decimal LowerRange1
        {
            get { return _dl_bzzfw1; }
            set { _dl_bzzfw1 = value; }
        }
		/// <summary>
		/// dl_bzzfw2
		/// </summary>
	    [DataMember]
        public decimal LowerRange2
        {
            get { return _dl_bzzfw2; }
            set { _dl_bzzfw2 = value; }
        }
		/// <summary>
		/// dw
		/// </summary>
	    [DataMember]
        public string UnitName
        {
            get { return _dw; }
            set { _dw = value; }
        }
		/// <summary>
		/// bzz
		/// </summary>
	    [DataMember]
        public string Standard
        {
            get { return _bzz; }
            set { _bzz = value; }
        }
		/// <summary>
		/// ty
		/// </summary>
	    [DataMember]
        public bool IsDisabled
        {
            get { return _ty; }
            set { _ty = value; }
        }
		/// <summary>
		/// bz
		/// </summary>
	    [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz = value; }
        }
		/// <summary>
		/// lcyy
		/// </summary>
	    [DataMember]
        public string ClinicalMeaning
        {
            get { return _lcyy; }
            set { _lcyy = value; }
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
        /// gxczyxm
        /// </summary>
        [DataMember]
        public string UpdaterName
        {
            // UpdaterName is the only updater member this type serializes.
            get { return _gxczyxm; }
            set { _gxczyxm = value; }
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
            // DeleteDate, DeleterId and DeleterName record deletion only as data. The object stays
            // usable and serializable whatever they hold.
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
		/// jqid
		/// </summary>
	    [DataMember]
        public string ChargeId
        {
            get { return _jqid; }
            set { _jqid = value; }
        }
		/// <summary>
		/// last_modified
		/// </summary>
	    [DataMember]
        public DateTime last_modified
        {
            // last_modified keeps the raw column name as both its property and serialized name, so
            // it sorts after every capitalized member. Nothing here refreshes it when other
            // properties change.
            get { return _last_modified; }
            set { _last_modified = value; }
        }
		/// <summary>
		/// zlx
		/// </summary>
	    [DataMember]
        public string ValueType
        {
            get { return _zlx; }
            set { _zlx = value; }
        }
		/// <summary>
		/// zfw
		/// </summary>
	    [DataMember]
        public string Range
        {
            get { return _zfw; }
            set { _zfw = value; }
        }
		/// <summary>
		/// dl_bzzfw1_et
		/// </summary>
	    [DataMember]
        public decimal ExtendedLowerRange1
        {
            get { return _dl_bzzfw1_et; }
            set { _dl_bzzfw1_et = value; }
        }
		/// <summary>
		/// dl_bzzfw2_et
		/// </summary>
	    [DataMember]
        public decimal ExtendedLowerRange2
        {
            get { return _dl_bzzfw2_et; }
            set { _dl_bzzfw2_et = value; }
        }
		/// <summary>
		/// bzz_et
		/// </summary>
	    [DataMember]
        public string ExtendedStandard
        {
            get { return _bzz_et; }
            set { _bzz_et = value; }
        }
		/// <summary>
		/// ywmc
		/// </summary>
	    [DataMember]
        public string BusinessName
        {
            get { return _ywmc; }
            set { _ywmc = value; }
        }
        /// <summary>
        /// dl_nv_bzzfw1
        /// </summary>
        [DataMember]
        public decimal FemaleLowerRange1
        {
            // FemaleLowerRange1 and its neighbors return their stored values untouched. Nothing
            // falls back to the base LowerRange values when they are left at the default.
            get { return _dl_nv_bzzfw1; }
            set { _dl_nv_bzzfw1 = value; }
        }
        /// <summary>
        /// dl_nv_bzzfw2
        /// </summary>
        [DataMember]
        public decimal FemaleLowerRange2
        {
            get { return _dl_nv_bzzfw2; }
            set { _dl_nv_bzzfw2 = value; }
        }
        /// <summary>
        /// dl_nv_bzzfw1_et
        /// </summary>
        [DataMember]
        public decimal FemaleExtendedLowerRange1
        {
            get { return _dl_nv_bzzfw1_et; }
            set { _dl_nv_bzzfw1_et = value; }
        }
        /// <summary>
        /// dl_nv_bzzfw2_et
        /// </summary>
        [DataMember]
        public decimal FemaleExtendedLowerRange2
        {
            get { return _dl_nv_bzzfw2_et; }
            set { _dl_nv_bzzfw2_et = value; }
        }
        /// <summary>
        /// his_sfm
        /// </summary>
        [DataMember]
        public string HisBillingCode
        {
            // HisBillingCode is a plain string that joins the contract under its property name.
            // Adding or renaming members like it alters what serializing clients see.
            get { return _his_sfm; }
            set { _his_sfm = value; }
        }
        #endregion
    }
}
