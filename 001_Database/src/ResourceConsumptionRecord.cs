/*
 * Holds one resource-consumption row as a serializable record with 23 private fields, each given a
 * default, behind get/set properties marked [DataMember]. It stores a Category with Weight,
 * Volume, Capacity and Percentage as separate doubles, plus the shared audit and device fields. No
 * property computes anything. Percentage is not derived from the other measures in this class; it
 * is only the value last assigned.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// [DataContract] limits serialization to the [DataMember] properties. Names default from the
	/// class and Database namespace, so renaming either breaks matching with existing serialized
	/// data.
	/// </summary>
	[DataContract]
	public class ResourceConsumptionRecord
	{
		private string _userId = string.Empty;
		private string _resourceConsumptionId = string.Empty;
		private string _analysisId = string.Empty;
		private string _category = string.Empty;
		/// <summary>
		/// The four measures start at DefaultValue.DefaultValueForDouble and are stored without
		/// unit conversion or range checks.
		/// </summary>
		private double _weight = DefaultValue.DefaultValueForDouble;
		private double _volume = DefaultValue.DefaultValueForDouble;
		private double _capacity = DefaultValue.DefaultValueForDouble;
		private double _percentage = DefaultValue.DefaultValueForDouble;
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
		/// <summary>
		/// IsInUse starts false for new instances. Deserialized instances missing this member also
		/// read false, since that is bool's default.
		/// </summary>
		private bool _isInUse = false;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		private string _createdDeviceId = string.Empty;
		private string _deviceId = string.Empty;

		/// <summary>
		/// DataContractSerializer skips this constructor and the field initializers, so defaults
		/// above hold only for records made with new.
		/// </summary>
		public ResourceConsumptionRecord()
		{
		}

		[DataMember]
		public string UserId
		{
			get { return _userId; }
			set { _userId = value; }
		}

		[DataMember]
		public string ResourceConsumptionId
		{
			get { return _resourceConsumptionId; }
			set { _resourceConsumptionId = value; }
		}

		[DataMember]
		public string AnalysisId
		{
			get { return _analysisId; }
			set { _analysisId = value; }
		}

		[DataMember]
		public string Category
		{
			get { return _category; }
			set { _category = value; }
		}

		[DataMember]
		public double Weight
		{
			get { return _weight; }
			set { _weight = value; }
		}

		[DataMember]
		public double Volume
		{
			get { return _volume; }
			set { _volume = value; }
		}

		[DataMember]
		public double Capacity
		{
			get { return _capacity; }
			set { _capacity = value; }
		}

		[DataMember]
		public double Percentage
		{
			get { return _percentage; }
			set { _percentage = value; }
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
		/// Serialized under the exact name last_modified; it is kept apart from ModifiedDate, and
		/// neither setter changes the other.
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
