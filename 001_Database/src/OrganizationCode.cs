/*
 * Holds one organization record as a data contract, with province, city, county and town each
 * paired with a code, plus type, hospital type and hospital level pairs and a level byte. Each
 * property is a plain accessor over its private field, so every name and code pair is stored as
 * two unrelated strings and nothing keeps them matched. New objects start with empty strings and
 * DefaultValue constants for the two byte fields. DataContractSerializer bypasses those
 * initializers and leaves missing members null or zero.
 */
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContract]
	public class OrganizationCode
	{
		string _userId = string.Empty;
		string _orgId = string.Empty;
		string _orgName = string.Empty;
		string _orgCode = string.Empty;
		string _province = string.Empty;
		string _provinceCode = string.Empty;
		string _city = string.Empty;
		string _cityCode = string.Empty;
		string _county = string.Empty;
		string _countyCode = string.Empty;
		string _town = string.Empty;
		string _townCode = string.Empty;
		/// <summary>
		/// orgLevel is a byte kept apart from the region fields; the class does not derive it from
		/// which of province, city, county or town are filled, so callers must set it to match.
		/// </summary>
		byte _orgLevel = DefaultValue.DefaultValueForByte;
		string _belongZone = string.Empty;
		string _belongZoneName = string.Empty;
		string _orgType = string.Empty;
		string _orgTypeName = string.Empty;
		string _hospitalType = string.Empty;
		string _hospitalTypeName = string.Empty;
		string _hospitalLevel = string.Empty;
		string _hospitalLevelName = string.Empty;
		/// <summary>
		/// Status takes its start value from DefaultValue.DefaultValueForByte, so code testing for
		/// an unset status should compare with that constant rather than with a literal.
		/// </summary>
		byte _status = DefaultValue.DefaultValueForByte;

		[DataMember]
		public string UserId
		{
			get
			{
				return _userId;
			}

			set
			{
				_userId = value;
			}
		}
		[DataMember]
		public string OrgId
		{
			get
			{
				return _orgId;
			}

			set
			{
				_orgId = value;
			}
		}
		/// <summary>
		/// orgName, orgCode and the other lower-case properties serialize under exactly these
		/// names, since no DataMember sets Name, so renaming one changes the wire contract.
		/// </summary>
		[DataMember]
		public string orgName
		{
			get
			{
				return _orgName;
			}

			set
			{
				_orgName = value;
			}
		}
		[DataMember]
		public string orgCode
		{
			get
			{
				return _orgCode;
			}

			set
			{
				_orgCode = value;
			}
		}
		[DataMember]
		public string province
		{
			get
			{
				return _province;
			}

			set
			{
				_province = value;
			}
		}
		[DataMember]
		public string provinceCode
		{
			get
			{
				return _provinceCode;
			}

			set
			{
				_provinceCode = value;
			}
		}
		[DataMember]
		public string city
		{
			get
			{
				return _city;
			}

			set
			{
				_city = value;
			}
		}
		[DataMember]
		public string cityCode
		{
			get
			{
				return _cityCode;
			}

			set
			{
				_cityCode = value;
			}
		}
		[DataMember]
		public string county
		{
			get
			{
				return _county;
			}

			set
			{
				_county = value;
			}
		}
		[DataMember]
		public string countyCode
		{
			get
			{
				return _countyCode;
			}

			set
			{
				_countyCode = value;
			}
		}
		[DataMember]
		public string town
		{
			get
			{
				return _town;
			}

			set
			{
				_town = value;
			}
		}
		[DataMember]
		public string townCode
		{
			get
			{
				return _townCode;
			}

			set
			{
				_townCode = value;
			}
		}
		[DataMember]
		public byte orgLevel
		{
			get
			{
				return _orgLevel;
			}

			set
			{
				_orgLevel = value;
			}
		}
		[DataMember]
		public string belongZone
		{
			get
			{
				return _belongZone;
			}

			set
			{
				_belongZone = value;
			}
		}
		[DataMember]
		public string belongZoneName
		{
			get
			{
				return _belongZoneName;
			}

			set
			{
				_belongZoneName = value;
			}
		}
		[DataMember]
		public string orgType
		{
			get
			{
				return _orgType;
			}

			set
			{
				_orgType = value;
			}
		}
		[DataMember]
		public string orgTypeName
		{
			get
			{
				return _orgTypeName;
			}

			set
			{
				_orgTypeName = value;
			}
		}
		[DataMember]
		public string hospitalType
		{
			get
			{
				return _hospitalType;
			}

			set
			{
				_hospitalType = value;
			}
		}
		[DataMember]
		public string hospitalTypeName
		{
			get
			{
				return _hospitalTypeName;
			}

			set
			{
				_hospitalTypeName = value;
			}
		}
		[DataMember]
		public string hospitalLevel
		{
			get
			{
				return _hospitalLevel;
			}

			set
			{
				_hospitalLevel = value;
			}
		}
		[DataMember]
		public string hospitalLevelName
		{
			get
			{
				return _hospitalLevelName;
			}

			set
			{
				_hospitalLevelName = value;
			}
		}
		[DataMember]
		public byte Status
		{
			get
			{
				return _status;
			}

			set
			{
				_status = value;
			}
		}
	}
}
