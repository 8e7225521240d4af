/*
 * Holds one row as a data contract: each private field is exposed unchanged through a [DataMember]
 * property, and the type has no behavior beyond storage and serialization.
 */
using System;
using System.Runtime.Serialization;
using System.Data.Common;
using System.Data.SqlClient;

using eroStandComm.DALManager;
namespace Database
{
	/// <summary>
	/// Members serialize under their property names in ordinal order, from Description through
	/// UserId. The lowercase dybid, last_modified and title come after every capitalized member,
	/// and renaming any property changes the contract.
	/// </summary>
	[DataContract]
    public class dm_infolist
	{
		#region "表列定义"
		private string _yhid=string.Empty;    //yhid
		private string _sjid=string.Empty;    //sjid
		/// <summary>
		/// _dyb and _dybid are independent strings; the class does not require both to be set
		/// together.
		/// </summary>
		private string _dyb=string.Empty;    //dyb
		private string _dybid=string.Empty;    //dybid
		/// <summary>
		/// _xh starts at DefaultValueForInt, not necessarily 0. Sorting by SortOrder places
		/// unassigned rows wherever that constant falls.
		/// </summary>
		private int _xh=eroStandComm.DefaultValue.DefaultValueForInt;    //xh
		private string _title=string.Empty;    //title
		private string _sm=string.Empty;    //sm
		private string _bz=string.Empty;    //bz
		private Byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;    //zt
		private DateTime _last_modified=eroStandComm.DefaultValue.DefaultValueForNullDate;    //last_modified
		#endregion

		#region "属性相关定义"
		/// <summary>
		/// yhid
		/// </summary>
	    [DataMember]
        public string UserId
		{
			get { return _yhid; }
			set { _yhid = value; }
		}
		/// <summary>
		/// sjid
		/// </summary>
	    [DataMember]
        public string ParentId
		{
			get { return _sjid; }
			set { _sjid = value; }
		}
		/// <summary>
		/// dyb
		/// </summary>
	    [DataMember]
        public string TargetTable
		{
			get { return _dyb; }
			set { _dyb = value; }
		}
		/// <summary>
		/// dybid
		/// </summary>
	    [DataMember]
        public string dybid
		{
			get { return _dybid; }
			set { _dybid = value; }
		}
		/// <summary>
		/// xh
		/// </summary>
	    [DataMember]
        public int SortOrder
		{
			get { return _xh; }
			set { _xh = value; }
		}
		/// <summary>
		/// title
		/// </summary>
	    [DataMember]
        public string title
		{
			get { return _title; }
			set { _title = value; }
		}
		/// <summary>
		/// sm
		/// </summary>
	    [DataMember]
        public string Description
		{
			get { return _sm; }
			set { _sm = value; }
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
			get { return _last_modified; }
			set { _last_modified = value; }
		}
		#endregion
	}
}
