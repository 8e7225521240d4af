/*
 * Holds one fee record as a plain serializable data contract. Each private field sits behind a
 * public property marked DataMember, and DataContractSerializer writes and reads only those
 * properties. The class has no logic: every setter stores what it is given without checks, and no
 * property depends on another.
 */
using System;
namespace Database
{
	[System.Runtime.Serialization.DataContractAttribute()]
	public class sj_xsesc_sfdj
	{
		/// <summary>
		/// Strings start empty rather than null. DataContractSerializer builds objects without
		/// running field initializers, so a string absent from incoming data deserializes as null.
		/// </summary>
		string _yhid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UserId
		{
			get{return _yhid;}
			set{_yhid = value;}
		}

		string _sfid = string.Empty;

		/// <summary>
		/// The serialized member name is the property name. Renaming FeeId, or any other DataMember
		/// property, changes the contract, and data written under the old name no longer maps onto
		/// it.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string FeeId
		{
			get{return _sfid;}
			set{_sfid = value;}
		}

		string _xkid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string LicenseId
		{
			get{return _xkid;}
			set{_xkid = value;}
		}

		string _sflx = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string FeeType
		{
			get{return _sflx;}
			set{_sflx = value;}
		}

		string _sffs = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string PaymentMethod
		{
			get{return _sffs;}
			set{_sffs = value;}
		}

		string _sfqk = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string PaymentState
		{
			get{return _sfqk;}
			set{_sfqk = value;}
		}

		string _sfsm = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string FeeNote
		{
			get{return _sfsm;}
			set{_sfsm = value;}
		}

		string _bzsm = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Remark
		{
			get{return _bzsm;}
			set{_bzsm = value;}
		}

		/// <summary>
		/// FeeDate starts at eroStandComm.DefaultValue.DefaultValueForNullDate, so a date that was
		/// never set must be tested against that same value. A deserialized object that lacks this
		/// member holds default(DateTime) instead, because initializers are skipped.
		/// </summary>
		DateTime  _sfrq = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  FeeDate
		{
			get{return _sfrq;}
			set{_sfrq = value;}
		}

		string _sfyy = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string FeeReason
		{
			get{return _sfyy;}
			set{_sfyy = value;}
		}

		string _sfyyid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string FeeReasonId
		{
			get{return _sfyyid;}
			set{_sfyyid = value;}
		}

		string _sfys = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string FeeCollector
		{
			get{return _sfys;}
			set{_sfys = value;}
		}

		string _sfysid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string sfysid
		{
			get{return _sfysid;}
			set{_sfysid = value;}
		}

		DateTime  _yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  AppointmentDate
		{
			get{return _yyrq;}
			set{_yyrq = value;}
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
