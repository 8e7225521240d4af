/*
 * Holds one row as a data contract: each private field is exposed unchanged through a [DataMember]
 * property, and the class does nothing beyond storage.
 */
using System;
using System.Runtime.Serialization;
using System.Data.Common;
using System.Data.SqlClient;

using eroStandComm.DALManager;
namespace Database
{
	/// <summary>
	/// No member sets Name or Order, so DataContractSerializer writes them in ordinal order: Code,
	/// CodeId, IdentityMark, ModuleId, Status, UserId, then last_modified.
	/// </summary>
	[DataContract]
    public class ModuleCode
	{
		#region "表列定义"
		private string _yhid=string.Empty;    //yhid
		private int _bid=eroStandComm.DefaultValue.DefaultValueForInt;    //bid
		private string _bm=string.Empty;    //bm
		private string _bsm=string.Empty;    //bsm
		/// <summary>
		/// _mkid is a string here, whereas MenuItem.ModuleId is an int, so joining the two needs a
		/// conversion.
		/// </summary>
		private string _mkid=string.Empty;    //mkid
		/// <summary>
		/// Status is a Byte holding 0–255; in unchecked code, (byte)256 becomes 0.
		/// </summary>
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
		/// bid
		/// </summary>
	    [DataMember]
        public int CodeId
		{
			get { return _bid; }
			set { _bid = value; }
		}
		/// <summary>
		/// bm
		/// </summary>
	    [DataMember]
        public string Code
		{
			get { return _bm; }
			set { _bm = value; }
		}
		/// <summary>
		/// bsm
		/// </summary>
	    [DataMember]
        public string IdentityMark
		{
			get { return _bsm; }
			set { _bsm = value; }
		}
		/// <summary>
		/// mkid
		/// </summary>
	    [DataMember]
        public string ModuleId
		{
			get { return _mkid; }
			set { _mkid = value; }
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
