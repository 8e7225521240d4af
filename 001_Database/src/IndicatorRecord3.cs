/*
 * Holds one indicator row for an analysis and survey as a serializable record of 25 private fields
 * behind get/set properties. It carries dates, counts and free text (AbilityText, Picture)
 * alongside the same audit and device fields as the other records. All properties are [DataMember]
 * pass-throughs with no checks. Nothing here relates StartDate, EndDate and DayCount to each
 * other; each is stored exactly as given.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// Only [DataMember] properties are serialized. The contract name and namespace default from
	/// the class name and Database namespace, so renaming either changes the contract.
	/// </summary>
	[DataContract]
	public class IndicatorRecord3
	{
		private string _userId = string.Empty;
		private string _analysisId = string.Empty;
		private string _surveyId = string.Empty;
		/// <summary>
		/// The three date fields start at DefaultValue.DefaultValueForNullDate. Because a DateTime
		/// cannot be null, code testing for a missing date must compare against that constant.
		/// </summary>
		private DateTime _analysisDate = DefaultValue.DefaultValueForNullDate;
		private DateTime _startDate = DefaultValue.DefaultValueForNullDate;
		private DateTime _endDate = DefaultValue.DefaultValueForNullDate;
		private string _abilityText = string.Empty;
		/// <summary>
		/// The counts are int, so they span int.MinValue to int.MaxValue, and the setters accept
		/// negative values unchanged.
		/// </summary>
		private int _dayCount = DefaultValue.DefaultValueForInt;
		private int _personCount = DefaultValue.DefaultValueForInt;
		/// <summary>
		/// Picture is a plain string; whatever it holds is stored and serialized as-is, with no
		/// length limit in this class.
		/// </summary>
		private string _picture = string.Empty;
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
		/// DataContractSerializer creates instances without this constructor or the field
		/// initializers. A deserialized record missing a date therefore holds DateTime.MinValue
		/// rather than the DefaultValue constant.
		/// </summary>
		public IndicatorRecord3()
		{
		}

		[DataMember]
		public string UserId
		{
			get { return _userId; }
			set { _userId = value; }
		}

		[DataMember]
		public string AnalysisId
		{
			get { return _analysisId; }
			set { _analysisId = value; }
		}

		[DataMember]
		public string SurveyId
		{
			get { return _surveyId; }
			set { _surveyId = value; }
		}

		[DataMember]
		public DateTime AnalysisDate
		{
			get { return _analysisDate; }
			set { _analysisDate = value; }
		}

		[DataMember]
		public DateTime StartDate
		{
			get { return _startDate; }
			set { _startDate = value; }
		}

		[DataMember]
		public DateTime EndDate
		{
			get { return _endDate; }
			set { _endDate = value; }
		}

		[DataMember]
		public string AbilityText
		{
			get { return _abilityText; }
			set { _abilityText = value; }
		}

		[DataMember]
		public int DayCount
		{
			get { return _dayCount; }
			set { _dayCount = value; }
		}

		[DataMember]
		public int PersonCount
		{
			get { return _personCount; }
			set { _personCount = value; }
		}

		[DataMember]
		public string Picture
		{
			get { return _picture; }
			set { _picture = value; }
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
