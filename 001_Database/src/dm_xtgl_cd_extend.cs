/*
 * Holds one menu row with extra columns as a data contract. It repeats most of MenuItem's members
 * under the same property names, leaves out DepartmentId, and adds SortOrder, InUse and UnitId.
 * Each private field is exposed unchanged through a [DataMember] property. Nothing here converts
 * to or from MenuItem, so callers copy between the two member by member.
 */
using System;
using System.Runtime.Serialization;
using System.Data.Common;
using System.Data.SqlClient;

using eroStandComm.DALManager;
namespace Database
{
	/// <summary>
	/// No member sets Name or Order, so the wire format uses the property names in ordinal order.
	/// The shared members of MenuItem and this type serialize with identical element names, though
	/// each type keeps its own contract name taken from its class name.
	/// </summary>
	[DataContract]
    public class dm_xtgl_cd_extend
	{
        #region "表列定义"
        private string _yhid = string.Empty;    //yhid
        private string _cdid = string.Empty;    //cdid
        private string _cdid_f = string.Empty;    //cdid_f
        /// <summary>
        /// _isParent and _cdid_f are stored independently; no check ties one to the other.
        /// </summary>
        private bool _isParent = false;    //isParent
        private string _dm = string.Empty;    //dm
        private string _jc = string.Empty;    //jc
        private string _qc = string.Empty;    //qc
        private string _address = string.Empty;    //address
        private string _icon = string.Empty;    //icon
        private string _dxdm = string.Empty;    //dxdm
        private string _czfs = string.Empty;    //czfs
        private string _url = string.Empty;    //url
        /// <summary>
        /// _xh starts at DefaultValueForInt rather than a fixed 0, so rows never given a SortOrder
        /// sort wherever that constant lands.
        /// </summary>
        private int _xh = eroStandComm.DefaultValue.DefaultValueForInt;    //xh
        /// <summary>
        /// _syzt is a bool defaulting to false and is separate from the Byte _zt status, so
        /// changing one leaves the other as it was.
        /// </summary>
        private bool _syzt = false;    //syzt
        /// <summary>
        /// _mkid is an int, matching MenuItem.ModuleId but not the string ModuleCode.ModuleId.
        /// </summary>
        private int _mkid = eroStandComm.DefaultValue.DefaultValueForInt;    //mkid
        private string _yycx = string.Empty;    //yycx
        private string _dwid = string.Empty;    //dwid
        private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;    //zt
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;    //last_modified
        #endregion

		#region "属性相关定义"
		/// <summary>
		/// yhid
		/// </summary>
	    [DataMember]
        public string UserId
		{
			// Accessors store and return values as given. Null strings are accepted and override
			// the string.Empty defaults.
			get { return _yhid; }
			set { _yhid = value; }
		}
		/// <summary>
		/// cdid
		/// </summary>
	    [DataMember]
        public string MenuId
		{
			get { return _cdid; }
			set { _cdid = value; }
		}
		/// <summary>
		/// cdid_f
		/// </summary>
	    [DataMember]
        public string cdid_f
		{
			get { return _cdid_f; }
			set { _cdid_f = value; }
		}
		/// <summary>
		/// isParent
		/// </summary>
	    [DataMember]
        public bool isParent
		{
			get { return _isParent; }
			set { _isParent = value; }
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
        /// jc
        /// </summary>
        [DataMember]
        public string ShortName
        {
            get { return _jc; }
            set { _jc = value; }
        }
        /// <summary>
        /// qc
        /// </summary>
        [DataMember]
        public string FullName {
            get { return _qc; }
            set { _qc = value; }
        }
        /// <summary>
        /// address
        /// </summary>
        [DataMember]
        public string address {
            get { return _address; }
            set { _address = value; }
        }
        /// <summary>
        /// icon
        /// </summary>
        [DataMember]
        public string Icon {
            get { return _icon; }
            set { _icon = value; }
        }
        /// <summary>
        /// dxdm
        /// </summary>
        [DataMember]
        public string ObjectCode {
            get { return _dxdm; }
            set { _dxdm = value; }
        }
        /// <summary>
        /// czfs
        /// </summary>
        [DataMember]
        public string OperationMode {
            get { return _czfs; }
            set { _czfs = value; }
        }
        /// <summary>
        /// url
        /// </summary>
        [DataMember]
        public string Url {
            get { return _url; }
            set { _url = value; }
        }
        /// <summary>
        /// xh
        /// </summary>
        [DataMember]
        public int SortOrder {
            get { return _xh; }
            set { _xh = value; }
        }
        /// <summary>
        /// syzt
        /// </summary>
        [DataMember]
        public bool InUse {
            // InUse simply returns _syzt; nothing here updates Status or last_modified when it
            // changes.
            get { return _syzt; }
            set { _syzt = value; }
        }
		/// <summary>
		/// MkId
		/// </summary>
	    [DataMember]
        public int ModuleId
        {
            get { return _mkid; }
            set { _mkid = value; }
        }
        /// <summary>
        /// yycx
        /// </summary>
        [DataMember]
        public string AppProgram
        {
            get { return _yycx; }
            set { _yycx = value; }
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
        /// last_modified
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            // last_modified, like cdid_f, isParent and address, keeps a lowercase name, so these
            // members serialize after every capitalized member.
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion
    }
}
