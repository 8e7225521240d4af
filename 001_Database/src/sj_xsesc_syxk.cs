/*
 * Holds one record of test results as a data contract. Each assay has a decimal value and a
 * separate text result, followed by a conclusion, a validity flag and review fields. Data moves
 * only through the DataMember properties. Setters store values as given, so nothing keeps a
 * numeric result and its text consistent, or IsValid and the review fields.
 */
using System;
namespace Database
{
	[System.Runtime.Serialization.DataContractAttribute()]
	public class sj_xsesc_syxk
	{
		string _yhid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UserId
		{
			get{return _yhid;}
			set{_yhid = value;}
		}

		string _syid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UsageId
		{
			get{return _syid;}
			set{_syid = value;}
		}

		string _xkid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string LicenseId
		{
			get{return _xkid;}
			set{_xkid = value;}
		}

		string _pch = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BatchNumber
		{
			get{return _pch;}
			set{_pch = value;}
		}

		string _bh = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string RecordNumber
		{
			get{return _bh;}
			set{_bh = value;}
		}

		string _ph = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string PlateNumber
		{
			get{return _ph;}
			set{_ph = value;}
		}

		/// <summary>
		/// The decimal results start at eroStandComm.DefaultValue.DefaultValueForDecimal. A result
		/// that was never set therefore cannot be told apart by its number from one explicitly set
		/// to that value.
		/// </summary>
		decimal _pku = eroStandComm.DefaultValue.DefaultValueForDecimal;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal PkuResult
		{
			get{return _pku;}
			set{_pku = value;}
		}

		/// <summary>
		/// The text result is stored separately from the number and is not derived from it;
		/// updating one leaves the other as it was.
		/// </summary>
		string _pku_jg = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string PkuResultText
		{
			get{return _pku_jg;}
			set{_pku_jg = value;}
		}

		decimal _ch = eroStandComm.DefaultValue.DefaultValueForDecimal;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal ChResult
		{
			get{return _ch;}
			set{_ch = value;}
		}

		string _ch_jg = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ChResultText
		{
			get{return _ch_jg;}
			set{_ch_jg = value;}
		}

		decimal _g6pd = eroStandComm.DefaultValue.DefaultValueForDecimal;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal G6pdResult
		{
			get{return _g6pd;}
			set{_g6pd = value;}
		}

		string _g6pd_jg = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string G6pdResultText
		{
			get{return _g6pd_jg;}
			set{_g6pd_jg = value;}
		}

		decimal _cah = eroStandComm.DefaultValue.DefaultValueForDecimal;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal CahResult
		{
			get{return _cah;}
			set{_cah = value;}
		}

		string _cah_jg = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string CahResultText
		{
			get{return _cah_jg;}
			set{_cah_jg = value;}
		}

		string _jcjl = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamConclusion
		{
			get{return _jcjl;}
			set{_jcjl = value;}
		}

		/// <summary>
		/// IsValid starts false, and it also reads false after deserialization when the member is
		/// absent. A record is therefore not valid until something sets this flag.
		/// </summary>
		bool _syyx = false;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool IsValid
		{
			get{return _syyx;}
			set{_syyx = value;}
		}

		string _shys = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ReviewerName
		{
			get{return _shys;}
			set{_shys = value;}
		}

		string _shysid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string shysid
		{
			get{return _shysid;}
			set{_shysid = value;}
		}

		DateTime  _shsj = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  ReviewTime
		{
			get{return _shsj;}
			set{_shsj = value;}
		}

		string _fszt = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string SendStatus
		{
			get{return _fszt;}
			set{_fszt = value;}
		}

		/// <summary>
		/// Status is a byte, so it holds 0 to 255. Its initial value comes from
		/// DefaultValueForByte, while a deserialized object lacking it holds 0, which may differ.
		/// </summary>
		byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public byte Status
		{
			get{return _zt;}
			set{_zt = value;}
		}

		string _dwid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UnitId
		{
			get{return _dwid;}
			set{_dwid = value;}
		}

		/// <summary>
		/// With no Order given, DataContractSerializer writes members in alphabetical order. Moving
		/// a property within the class does not change the serialized layout.
		/// </summary>
		DateTime  _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  last_modified
		{
			get{return _last_modified;}
			set{_last_modified = value;}
		}



	}
}
