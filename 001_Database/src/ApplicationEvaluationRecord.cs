/*
 * Stores one application-evaluation row as a serializable data record with 26 private fields
 * behind get/set properties. Each setter writes its field directly and each getter returns it, so
 * a read gives back the last value set or the initializer's default. Every property is a
 * [DataMember], so the property set is the serialized shape. The class has no methods: Percentage
 * and Rating are not derived from ActualInput and StatInput here and must be filled in by whoever
 * builds the record.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// Only the [DataMember] properties form the contract; the private fields are not serialized on
	/// their own, and the names come from the class and Database namespace.
	/// </summary>
	[DataContract]
	public class ApplicationEvaluationRecord
	{
		private string _userId = string.Empty;
		private string _applicationEvaluationId = string.Empty;
		private string _analysisId = string.Empty;
		private string _code = string.Empty;
		private string _name = string.Empty;
		private string _unit = string.Empty;
		/// <summary>
		/// Both flags start false, so a new record reads as not evaluated and not in use until set;
		/// a deserialized record missing them also reads false.
		/// </summary>
		private bool _isEvaluated = false;
		/// <summary>
		/// ActualInput, StatInput and Percentage are independent doubles; setting one does not
		/// change the others.
		/// </summary>
		private double _actualInput = DefaultValue.DefaultValueForDouble;
		private double _statInput = DefaultValue.DefaultValueForDouble;
		private double _percentage = DefaultValue.DefaultValueForDouble;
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
		/// DataContractSerializer does not run this constructor or the initializers. Strings
		/// missing from deserialized data therefore come back null, not string.Empty.
		/// </summary>
		public ApplicationEvaluationRecord()
		{
		}

		[DataMember]
		public string UserId
		{
			get { return _userId; }
			set { _userId = value; }
		}

		[DataMember]
		public string ApplicationEvaluationId
		{
			get { return _applicationEvaluationId; }
			set { _applicationEvaluationId = value; }
		}

		[DataMember]
		public string AnalysisId
		{
			get { return _analysisId; }
			set { _analysisId = value; }
		}

		[DataMember]
		public string Code
		{
			get { return _code; }
			set { _code = value; }
		}

		[DataMember]
		public string Name
		{
			get { return _name; }
			set { _name = value; }
		}

		/// <summary>
		/// Unit is a text value separate from UnitId; each has its own field, and neither setter
		/// touches the other.
		/// </summary>
		[DataMember]
		public string Unit
		{
			get { return _unit; }
			set { _unit = value; }
		}

		[DataMember]
		public bool IsEvaluated
		{
			get { return _isEvaluated; }
			set { _isEvaluated = value; }
		}

		[DataMember]
		public double ActualInput
		{
			get { return _actualInput; }
			set { _actualInput = value; }
		}

		[DataMember]
		public double StatInput
		{
			get { return _statInput; }
			set { _statInput = value; }
		}

		[DataMember]
		public double Percentage
		{
			get { return _percentage; }
			set { _percentage = value; }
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
