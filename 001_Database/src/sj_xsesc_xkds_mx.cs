/*
 * Holds one detail row pairing a DispatchId with a LicenseId, plus UnitId, Status and
 * last_modified, as a data contract whose setters store values without checks.
 */
using System;
namespace Database
{
	/// <summary>
	/// sj_xsesc_xkds_mx
	/// </summary>
	[System.Runtime.Serialization.DataContractAttribute()]
	public class sj_xsesc_xkds_mx
	{
		string _yhid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UserId
		{
			get{return _yhid;}
			set{_yhid = value;}
		}

		/// <summary>
		/// DispatchId has the same name and type as in sj_xsesc_xkds. Nothing here checks that a
		/// matching dispatch exists, and nothing prevents duplicate DispatchId and LicenseId pairs.
		/// </summary>
		string _dsid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DispatchId
		{
			get{return _dsid;}
			set{_dsid = value;}
		}

		string _xkid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string LicenseId
		{
			get{return _xkid;}
			set{_xkid = value;}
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

		DateTime  _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  last_modified
		{
			get{return _last_modified;}
			set{_last_modified = value;}
		}

        

	}
}
