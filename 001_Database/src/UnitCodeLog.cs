/*
 * Holds one unit record together with the common header and a full set of audit fields as a single
 * data contract. Each of its forty-nine private fields backs one DataMember property. The class
 * does no work of its own: callers fill the properties, and DataContractSerializer writes them
 * under their C# names in alphabetical order. Defaults come only from field initializers, which
 * deserialization skips, so members absent from incoming data arrive as null, 0, false or
 * DateTime.MinValue.
 */
namespace Database
{
	using System;
	using System.Runtime.Serialization;

	using eroStandComm;

	///<summary>
	///CLASS UnitCodeLog
	///</summary>
	[DataContract]
	public class UnitCodeLog
	{
		/// <summary>
		/// _logId through _userId repeat the header shared by every class in this namespace. Their
		/// names and types must stay in step with the other classes.
		/// </summary>
		string _logId = string.Empty;
		string _operatorId = string.Empty;
		string _operatorName = string.Empty;
		DateTime _logDate = DefaultValue.DefaultValueForNullDate;
		string _status = string.Empty;
		string _logRemark = string.Empty;
		string _userId = string.Empty;
		/// <summary>
		/// UnitId and UnitCode are separate values, and nothing in the class ties one to the other.
		/// </summary>
		string _unitId = string.Empty;
		string _regionId = string.Empty;
		bool _isManaged = false;
		/// <summary>
		/// ManageLevel is a byte, so it holds 0 to 255, and ManageLevelName is stored beside it
		/// rather than looked up. A caller changing the number must set the name as well, or the
		/// two will disagree.
		/// </summary>
		byte _manageLevel = DefaultValue.DefaultValueForByte;
		string _manageLevelName = string.Empty;
		string _regionDistrictId = string.Empty;
		string _unitCode = string.Empty;
		string _unitName = string.Empty;
		string _pinyinCode = string.Empty;
		string _unitType = string.Empty;
		/// <summary>
		/// AdminLevel and AdminLevelName follow the same pattern as ManageLevel: a byte plus a
		/// separately stored name that is never derived from it.
		/// </summary>
		byte _adminLevel = DefaultValue.DefaultValueForByte;
		string _adminLevelName = string.Empty;
		string _serviceType = string.Empty;
		string _serviceGrade = string.Empty;
		string _ownershipType = string.Empty;
		string _orgCode = string.Empty;
		string _postalCode = string.Empty;
		string _phone = string.Empty;
		string _contact = string.Empty;
		string _legalRep = string.Empty;
		string _legalRepPhone = string.Empty;
		string _address = string.Empty;
		string _email = string.Empty;
		string _website = string.Empty;
		string _qqContact = string.Empty;
		/// <summary>
		/// RegionId, RegionDistrictId, AdminRegionId and AdminDistrictId are four independent
		/// strings. The class neither links them nor checks them against one another.
		/// </summary>
		string _adminRegionId = string.Empty;
		string _adminDistrictId = string.Empty;
		bool _isGovAgency = false;
		bool _isNonProfit = false;
		/// <summary>
		/// Only objects built with new start at DefaultValue.DefaultValueForInt; a deserialized
		/// object with no ReservedCount starts at 0.
		/// </summary>
		int _reservedCount = DefaultValue.DefaultValueForInt;
		string _remark = string.Empty;
		/// <summary>
		/// IsClosed, IsDisabled and StateCode are three independent status values. The class
		/// neither combines them nor keeps them consistent, so setting IsClosed leaves StateCode as
		/// it was.
		/// </summary>
		bool _isClosed = false;
		bool _isDisabled = false;
		byte _stateCode = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// The created, updated and deleted groups each pair a string id with a DateTime. Each half
		/// is set separately, and nothing checks that a date is filled whenever its id is, or the
		/// reverse.
		/// </summary>
		string _createdById = string.Empty;
		DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		string _updatedById = string.Empty;
		DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// _deletedDate is declared before _deletedById, the reverse of the created and updated
		/// pairs. Because the serializer orders members by name, this has no effect on the wire.
		/// </summary>
		DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
		string _deletedById = string.Empty;
		/// <summary>
		/// VersionDate and last_modified are plain values. The setters only assign, so neither is
		/// refreshed when another property changes; the caller must set them.
		/// </summary>
		DateTime _versionDate = DefaultValue.DefaultValueForNullDate;
		DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public UnitCodeLog()
		{
		}

		#region Property

		[DataMember]
		public string LogId
		{
			get { return _logId; }
			set { _logId = value; }
		}
		[DataMember]
		public string OperatorId
		{
			get { return _operatorId; }
			set { _operatorId = value; }
		}
		[DataMember]
		public string OperatorName
		{
			get { return _operatorName; }
			set { _operatorName = value; }
		}
		[DataMember]
		public DateTime LogDate
		{
			get { return _logDate; }
			set { _logDate = value; }
		}
		/// <summary>
		/// The lowercase status is the wire name, because DataMember gives no Name.
		/// </summary>
		[DataMember]
		public string status
		{
			get { return _status; }
			set { _status = value; }
		}
		[DataMember]
		public string LogRemark
		{
			get { return _logRemark; }
			set { _logRemark = value; }
		}
		[DataMember]
		public string UserId
		{
			get { return _userId; }
			set { _userId = value; }
		}
		[DataMember]
		public string UnitId
		{
			get { return _unitId; }
			set { _unitId = value; }
		}
		[DataMember]
		public string RegionId
		{
			get { return _regionId; }
			set { _regionId = value; }
		}
		[DataMember]
		public bool IsManaged
		{
			get { return _isManaged; }
			set { _isManaged = value; }
		}
		[DataMember]
		public byte ManageLevel
		{
			get { return _manageLevel; }
			set { _manageLevel = value; }
		}
		[DataMember]
		public string ManageLevelName
		{
			get { return _manageLevelName; }
			set { _manageLevelName = value; }
		}
		[DataMember]
		public string RegionDistrictId
		{
			get { return _regionDistrictId; }
			set { _regionDistrictId = value; }
		}
		[DataMember]
		public string UnitCode
		{
			get { return _unitCode; }
			set { _unitCode = value; }
		}
		[DataMember]
		public string UnitName
		{
			get { return _unitName; }
			set { _unitName = value; }
		}
		[DataMember]
		public string PinyinCode
		{
			get { return _pinyinCode; }
			set { _pinyinCode = value; }
		}
		[DataMember]
		public string UnitType
		{
			get { return _unitType; }
			set { _unitType = value; }
		}
		[DataMember]
		public byte AdminLevel
		{
			get { return _adminLevel; }
			set { _adminLevel = value; }
		}
		[DataMember]
		public string AdminLevelName
		{
			get { return _adminLevelName; }
			set { _adminLevelName = value; }
		}
		[DataMember]
		public string ServiceType
		{
			get { return _serviceType; }
			set { _serviceType = value; }
		}
		[DataMember]
		public string ServiceGrade
		{
			get { return _serviceGrade; }
			set { _serviceGrade = value; }
		}
		[DataMember]
		public string OwnershipType
		{
			get { return _ownershipType; }
			set { _ownershipType = value; }
		}
		[DataMember]
		public string OrgCode
		{
			get { return _orgCode; }
			set { _orgCode = value; }
		}
		[DataMember]
		public string PostalCode
		{
			get { return _postalCode; }
			set { _postalCode = value; }
		}
		[DataMember]
		public string Phone
		{
			get { return _phone; }
			set { _phone = value; }
		}
		[DataMember]
		public string Contact
		{
			get { return _contact; }
			set { _contact = value; }
		}
		[DataMember]
		public string LegalRep
		{
			get { return _legalRep; }
			set { _legalRep = value; }
		}
		[DataMember]
		public string LegalRepPhone
		{
			get { return _legalRepPhone; }
			set { _legalRepPhone = value; }
		}
		[DataMember]
		public string Address
		{
			get { return _address; }
			set { _address = value; }
		}
		[DataMember]
		public string Email
		{
			get { return _email; }
			set { _email = value; }
		}
		[DataMember]
		public string Website
		{
			get { return _website; }
			set { _website = value; }
		}
		[DataMember]
		public string QqContact
		{
			get { return _qqContact; }
			set { _qqContact = value; }
		}
		[DataMember]
		public string AdminRegionId
		{
			get { return _adminRegionId; }
			set { _adminRegionId = value; }
		}
		[DataMember]
		public string AdminDistrictId
		{
			get { return _adminDistrictId; }
			set { _adminDistrictId = value; }
		}
		[DataMember]
		public bool IsGovAgency
		{
			get { return _isGovAgency; }
			set { _isGovAgency = value; }
		}
		[DataMember]
		public bool IsNonProfit
		{
			get { return _isNonProfit; }
			set { _isNonProfit = value; }
		}
		[DataMember]
		public int ReservedCount
		{
			get { return _reservedCount; }
			set { _reservedCount = value; }
		}
		[DataMember]
		public string Remark
		{
			get { return _remark; }
			set { _remark = value; }
		}
		[DataMember]
		public bool IsClosed
		{
			get { return _isClosed; }
			set { _isClosed = value; }
		}
		[DataMember]
		public bool IsDisabled
		{
			get { return _isDisabled; }
			set { _isDisabled = value; }
		}
		[DataMember]
		public byte StateCode
		{
			get { return _stateCode; }
			set { _stateCode = value; }
		}
		[DataMember]
		public string CreatedById
		{
			get { return _createdById; }
			set { _createdById = value; }
		}
		[DataMember]
		public DateTime CreatedDate
		{
			get { return _createdDate; }
			set { _createdDate = value; }
		}
		[DataMember]
		public string UpdatedById
		{
			get { return _updatedById; }
			set { _updatedById = value; }
		}
		[DataMember]
		public DateTime UpdatedDate
		{
			get { return _updatedDate; }
			set { _updatedDate = value; }
		}
		[DataMember]
		public DateTime DeletedDate
		{
			get { return _deletedDate; }
			set { _deletedDate = value; }
		}
		[DataMember]
		public string DeletedById
		{
			get { return _deletedById; }
			set { _deletedById = value; }
		}
		[DataMember]
		public DateTime VersionDate
		{
			get { return _versionDate; }
			set { _versionDate = value; }
		}
		/// <summary>
		/// The wire name is exactly last_modified, so renaming the property changes the contract.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}
		#endregion
	};
}
