/*
 * Holds one menu row as a serializable object: private fields store the column values, and each
 * [DataMember] property exposes one of them with no logic in between. The class is declared
 * partial, so any other declarations of MenuItem in the same assembly compile into this one type.
 * Values start at string.Empty, false or the eroStandComm.DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using System.Data.Common;
using System.Data.SqlClient;

using eroStandComm.DALManager;
namespace Database
{
	[DataContract]
    public partial class MenuItem
	{
        #region "表列定义"
        /// <summary>
        /// String fields begin as string.Empty only for objects made with new.
        /// DataContractSerializer skips initializers, so absent members deserialize as null.
        /// </summary>
        private string _yhid = string.Empty;    //yhid
        private string _cdid = string.Empty;    //cdid
        /// <summary>
        /// _cdid_f and _isParent are stored independently. Setting isParent to true does not
        /// require any item to name this one in cdid_f, and the reverse holds too.
        /// </summary>
        private string _cdid_f = string.Empty;    //cdid_f
        private bool _isParent= false;    //isParent
        private string _dm = string.Empty;    //dm
        private string _jc = string.Empty;    //jc
        private string _qc = string.Empty;    //qc
        private string _address = string.Empty;    //address
        private string _icon = string.Empty;    //icon
        private string _dxdm = string.Empty;    //dxdm
        private string _czfs = string.Empty;    //czfs
        private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;    //zt
        private string _url = string.Empty;    //url
        /// <summary>
        /// _mkid is an int here, while ModuleCode.ModuleId is a string, so matching the two needs a
        /// conversion such as int.Parse or ToString.
        /// </summary>
        private int _mkid = eroStandComm.DefaultValue.DefaultValueForInt;    //mkid
        private string _yycx = string.Empty;    //yycx
        private string _ksid = string.Empty;    //ksid
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;    //last_modified
        #endregion

		#region "属性相关定义"
		/// <summary>
		/// yhid
		/// </summary>
	    [DataMember]
        public string UserId
		{
			// Accessors store and return values unchanged, with no validation or notification.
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
			// cdid_f, isParent and address keep their column names as property names. They
			// serialize in that casing and, sorted ordinally, come after all the capitalized
			// members.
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
        public string FullName
		{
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
		/// zt
		/// </summary>
	    [DataMember]
        public Byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// url
        /// </summary>
        [DataMember]
        public string Url
        {
            get { return _url; }
            set { _url = value; }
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
        /// ksid
        /// </summary>
        [DataMember]
        public string DepartmentId
        {
            // DepartmentId exists here but not on dm_xtgl_cd_extend, which carries UnitId instead,
            // so copying between the two types drops this value.
            get { return _ksid; }
            set { _ksid = value; }
        }
        /// <summary>
        /// last_modified
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
		#endregion
	}
}
