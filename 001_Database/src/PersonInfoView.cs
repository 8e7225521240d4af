/*
 * Presents a person's details, with family link, identity document, and household and residence
 * locations, as one flat [DataContract] object. Each member is a private field exposed through a
 * get/set property that stores and returns the value unchanged, with no checks and no member
 * depending on another. Strings start empty, while BirthDate, Status and last_modified start from
 * brinoDorComm.DefaultValue constants. All members are [DataMember], so the whole set is
 * serialized under the property names.
 */
namespace Database {
	using System;
	using System.Runtime.Serialization;
	[DataContract()]
	public class PersonInfoView {
		public PersonInfoView() {
		}
		string _userId = string.Empty;
		/// <summary>
		/// fn_grid is serialized under this exact name; renaming the property changes the contract
		/// seen by every consumer.
		/// </summary>
		string _fn_grid = string.Empty;
		string _familyRelation = string.Empty;
		string _personId = string.Empty;
		string _name = string.Empty;
		string _gender = string.Empty;
		string _idType = string.Empty;
		string _idNumber = string.Empty;
		/// <summary>
		/// BirthDate starts at the shared null-date constant. A value equal to that constant means
		/// nothing was assigned since construction, while a deserialized object missing the member
		/// holds DateTime.MinValue instead.
		/// </summary>
		DateTime _birthDate = brinoDorComm.DefaultValue.DefaultValueForNullDate;
		string _residenceCategory = string.Empty;
		string _rentalCategory = string.Empty;
		string _householdCategory = string.Empty;
		string _ethnicity = string.Empty;
		string _education = string.Empty;
		string _nationality = string.Empty;
		/// <summary>
		/// Household and residence locations come as two parallel groups of region id, area id,
		/// region name and address. Nothing in the class copies or checks one group against the
		/// other, so updating residence leaves household untouched.
		/// </summary>
		string _householdRegionId = string.Empty;
		string _householdAreaId = string.Empty;
		string _householdRegionName = string.Empty;
		string _householdAddress = string.Empty;
		string _residenceRegionId = string.Empty;
		string _residenceAreaId = string.Empty;
		string _residenceRegionName = string.Empty;
		string _residenceAddress = string.Empty;
		string _affiliation = string.Empty;
		string _doorplateNo = string.Empty;
		string _residenceName = string.Empty;
		string _remark = string.Empty;
		/// <summary>
		/// Status and UnitId are declared here in the reverse order of the other record classes.
		/// Without an Order on [DataMember], DataContractSerializer writes members alphabetically,
		/// so declaration order does not change the XML.
		/// </summary>
		byte _status = brinoDorComm.DefaultValue.DefaultValueForByte;
		string _unitId = string.Empty;
		DateTime _last_modified = brinoDorComm.DefaultValue.DefaultValueForNullDate;
		[DataMember()]
		public string UserId {
			get {
				return _userId;
			}
			set {
				_userId = value;
			}
		}
		[DataMember()]
		public string fn_grid {
			get {
				return _fn_grid;
			}
			set {
				_fn_grid = value;
			}
		}
		[DataMember()]
		public string FamilyRelation {
			get {
				return _familyRelation;
			}
			set {
				_familyRelation = value;
			}
		}
		[DataMember()]
		public string PersonId {
			get {
				return _personId;
			}
			set {
				_personId = value;
			}
		}
		[DataMember()]
		public string Name {
			get {
				return _name;
			}
			set {
				_name = value;
			}
		}
		[DataMember()]
		public string Gender {
			get {
				return _gender;
			}
			set {
				_gender = value;
			}
		}
		[DataMember()]
		public string IdType {
			get {
				return _idType;
			}
			set {
				_idType = value;
			}
		}
		/// <summary>
		/// IdNumber is kept as text exactly as given; no format, length or type-specific check is
		/// made against IdType.
		/// </summary>
		[DataMember()]
		public string IdNumber {
			get {
				return _idNumber;
			}
			set {
				_idNumber = value;
			}
		}
		[DataMember()]
		public DateTime BirthDate {
			get {
				return _birthDate;
			}
			set {
				_birthDate = value;
			}
		}
		[DataMember()]
		public string ResidenceCategory {
			get {
				return _residenceCategory;
			}
			set {
				_residenceCategory = value;
			}
		}
		[DataMember()]
		public string RentalCategory {
			get {
				return _rentalCategory;
			}
			set {
				_rentalCategory = value;
			}
		}
		[DataMember()]
		public string HouseholdCategory {
			get {
				return _householdCategory;
			}
			set {
				_householdCategory = value;
			}
		}
		[DataMember()]
		public string Ethnicity {
			get {
				return _ethnicity;
			}
			set {
				_ethnicity = value;
			}
		}
		[DataMember()]
		public string Education {
			get {
				return _education;
			}
			set {
				_education = value;
			}
		}
		[DataMember()]
		public string Nationality {
			get {
				return _nationality;
			}
			set {
				_nationality = value;
			}
		}
		[DataMember()]
		public string HouseholdRegionId {
			get {
				return _householdRegionId;
			}
			set {
				_householdRegionId = value;
			}
		}
		[DataMember()]
		public string HouseholdAreaId {
			get {
				return _householdAreaId;
			}
			set {
				_householdAreaId = value;
			}
		}
		[DataMember()]
		public string HouseholdRegionName {
			get {
				return _householdRegionName;
			}
			set {
				_householdRegionName = value;
			}
		}
		[DataMember()]
		public string HouseholdAddress {
			get {
				return _householdAddress;
			}
			set {
				_householdAddress = value;
			}
		}
		[DataMember()]
		public string ResidenceRegionId {
			get {
				return _residenceRegionId;
			}
			set {
				_residenceRegionId = value;
			}
		}
		[DataMember()]
		public string ResidenceAreaId {
			get {
				return _residenceAreaId;
			}
			set {
				_residenceAreaId = value;
			}
		}
		[DataMember()]
		public string ResidenceRegionName {
			get {
				return _residenceRegionName;
			}
			set {
				_residenceRegionName = value;
			}
		}
		[DataMember()]
		public string ResidenceAddress {
			get {
				return _residenceAddress;
			}
			set {
				_residenceAddress = value;
			}
		}
		[DataMember()]
		public string Affiliation {
			get {
				return _affiliation;
			}
			set {
				_affiliation = value;
			}
		}
		[DataMember()]
		public string DoorplateNo {
			get {
				return _doorplateNo;
			}
			set {
				_doorplateNo = value;
			}
		}
		[DataMember()]
		public string ResidenceName {
			get {
				return _residenceName;
			}
			set {
				_residenceName = value;
			}
		}
		[DataMember()]
		public string Remark {
			get {
				return _remark;
			}
			set {
				_remark = value;
			}
		}
		[DataMember()]
		public byte Status {
			get {
				return _status;
			}
			set {
				_status = value;
			}
		}
		[DataMember()]
		public string UnitId {
			get {
				return _unitId;
			}
			set {
				_unitId = value;
			}
		}
		/// <summary>
		/// Deserialization does not run field initializers, so a payload lacking last_modified
		/// leaves DateTime.MinValue here rather than the shared null-date value.
		/// </summary>
		[DataMember()]
		public DateTime last_modified {
			get {
				return _last_modified;
			}
			set {
				_last_modified = value;
			}
		}
	}
}
