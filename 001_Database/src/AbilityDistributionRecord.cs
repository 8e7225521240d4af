/*
 * Holds one ability-distribution row as a plain serializable record. It has two dozen private
 * fields, each with a default, behind get/set properties that store and return values unchanged.
 * Every property carries [DataMember], so DataContractSerializer reads and writes the properties
 * rather than the fields. No member checks or links values. Keys such as UserId,
 * AbilityDistributionId and AnalysisId are plain strings, and any rule tying them together lives
 * in the code that fills the record.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// Because the class opts in with [DataContract], only the [DataMember] properties are
	/// serialized. With no Name or Namespace given, the contract name and namespace come from the
	/// class name and the Database namespace, so renaming either changes the serialized contract.
	/// </summary>
	[DataContract]
	public class AbilityDistributionRecord
	{
		/// <summary>
		/// String fields start as string.Empty, and numeric and date fields take the DefaultValue
		/// constants, so a record built with new has no null strings. The setters do not enforce
		/// this: assigning null stores null.
		/// </summary>
		private string _userId = string.Empty;
		private string _abilityDistributionId = string.Empty;
		private string _analysisId = string.Empty;
		private string _cost = string.Empty;
		private double _inputQuantity = DefaultValue.DefaultValueForDouble;
		private double _percentage = DefaultValue.DefaultValueForDouble;
		private double _statValue1 = DefaultValue.DefaultValueForDouble;
		private double _statValue2 = DefaultValue.DefaultValueForDouble;
		private string _rating = string.Empty;
		private byte _status = DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		private DateTime _versionNo = DefaultValue.DefaultValueForNullDate;
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		private string _createdById = string.Empty;
		private string _createdByName = string.Empty;
		private DateTime _modifiedDate = DefaultValue.DefaultValueForNullDate;
		private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
		private string _deletedById = string.Empty;
		private string _deletedByName = string.Empty;
		private string _deleteNote = string.Empty;
		private bool _isInUse = false;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		private string _createdDeviceId = string.Empty;
		private string _deviceId = string.Empty;

		/// <summary>
		/// DataContractSerializer builds instances without calling this constructor or running the
		/// field initializers. A member missing from the incoming data is therefore left at null,
		/// 0, false or DateTime.MinValue instead of the defaults above.
		/// </summary>
		public AbilityDistributionRecord()
		{
		}

		[DataMember]
		public string UserId
		{
			get { return _userId; }
			set { _userId = value; }
		}

		[DataMember]
		public string AbilityDistributionId
		{
			get { return _abilityDistributionId; }
			set { _abilityDistributionId = value; }
		}

		[DataMember]
		public string AnalysisId
		{
			get { return _analysisId; }
			set { _analysisId = value; }
		}

		/// <summary>
		/// Cost is kept as text, unlike the double quantities, so no numeric parsing or rounding
		/// happens in this class.
		/// </summary>
		[DataMember]
		public string Cost
		{
			get { return _cost; }
			set { _cost = value; }
		}

		[DataMember]
		public double InputQuantity
		{
			get { return _inputQuantity; }
			set { _inputQuantity = value; }
		}

		[DataMember]
		public double Percentage
		{
			get { return _percentage; }
			set { _percentage = value; }
		}

		[DataMember]
		public double StatValue1
		{
			get { return _statValue1; }
			set { _statValue1 = value; }
		}

		[DataMember]
		public double StatValue2
		{
			get { return _statValue2; }
			set { _statValue2 = value; }
		}

		[DataMember]
		public string Rating
		{
			get { return _rating; }
			set { _rating = value; }
		}

		[DataMember]
		public byte Status
		{
			get { return _status; }
			set { _status = value; }
		}

		[DataMember]
		public string UnitId
		{
			get { return _unitId; }
			set { _unitId = value; }
		}

		[DataMember]
		public DateTime VersionNo
		{
			get { return _versionNo; }
			set { _versionNo = value; }
		}

		[DataMember]
		public DateTime CreatedDate
		{
			get { return _createdDate; }
			set { _createdDate = value; }
		}

		[DataMember]
		public string CreatedById
		{
			get { return _createdById; }
			set { _createdById = value; }
		}

		[DataMember]
		public string CreatedByName
		{
			get { return _createdByName; }
			set { _createdByName = value; }
		}

		[DataMember]
		public DateTime ModifiedDate
		{
			get { return _modifiedDate; }
			set { _modifiedDate = value; }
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
		public string DeletedByName
		{
			get { return _deletedByName; }
			set { _deletedByName = value; }
		}

		[DataMember]
		public string DeleteNote
		{
			get { return _deleteNote; }
			set { _deleteNote = value; }
		}

		[DataMember]
		public bool IsInUse
		{
			get { return _isInUse; }
			set { _isInUse = value; }
		}

		/// <summary>
		/// The serialized member name is the property name exactly as written, lowercase with an
		/// underscore, so anything matching on it must use this spelling; it is a separate value
		/// from ModifiedDate.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}

		[DataMember]
		public string CreatedDeviceId
		{
			get { return _createdDeviceId; }
			set { _createdDeviceId = value; }
		}

		[DataMember]
		public string DeviceId
		{
			get { return _deviceId; }
			set { _deviceId = value; }
		}
	}
}
