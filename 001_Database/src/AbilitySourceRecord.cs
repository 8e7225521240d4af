/*
 * Carries one ability-source row, keyed by AbilitySourceId and carrying an AnalysisId, for callers
 * that serialize it. Each property is a bare pass-through to its private field, and all of them
 * are marked [DataMember], so the serialized form is exactly these properties. Nothing is
 * computed, validated or cross-checked. The audit fields (created, modified, deleted, device) are
 * only stored, never filled in by this class.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// With no Name or Namespace given, [DataContract] derives both from the class and its Database
	/// namespace. Renaming either makes data already serialized under the old contract stop
	/// matching.
	/// </summary>
	[DataContract]
	public class AbilitySourceRecord
	{
		private string _userId = string.Empty;
		private string _abilitySourceId = string.Empty;
		private string _analysisId = string.Empty;
		private string _code = string.Empty;
		private string _name = string.Empty;
		/// <summary>
		/// The double fields start at DefaultValue.DefaultValueForDouble rather than the language
		/// default. The setters accept any double unchanged, including NaN or negative values.
		/// </summary>
		private double _inputQuantity = DefaultValue.DefaultValueForDouble;
		private double _percentage = DefaultValue.DefaultValueForDouble;
		private double _statValue1 = DefaultValue.DefaultValueForDouble;
		private double _statValue2 = DefaultValue.DefaultValueForDouble;
		private string _rating = string.Empty;
		/// <summary>
		/// Status is a byte, so it holds only 0 to 255; this class does not decide what any value
		/// means.
		/// </summary>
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
		/// Deserialization through DataContractSerializer skips this constructor and the field
		/// initializers. The initial values above therefore apply only to records created with new.
		/// </summary>
		public AbilitySourceRecord()
		{
		}

		[DataMember]
		public string UserId
		{
			get { return _userId; }
			set { _userId = value; }
		}

		[DataMember]
		public string AbilitySourceId
		{
			get { return _abilitySourceId; }
			set { _abilitySourceId = value; }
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
		/// Serialized under the name last_modified as written. It is a separate field from
		/// ModifiedDate, and setting one never updates the other.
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
