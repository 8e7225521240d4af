/*
 * Represents one score entry as a data contract. Private fields start at string.Empty, false or
 * shared eroStandComm defaults and are exposed through get/set properties, which the data contract
 * serializer reads and writes by name. Nothing checks or derives values, so flags, weights and
 * scores are stored exactly as callers supply them.
 */
using System; 
using System.Runtime.Serialization; 
using eroStandComm;

namespace Database
{
	[DataContract()]public class ScoreRecord
	{
		
		private string _userId = string.Empty;
		private string _detailId = string.Empty;
		private string _dimensionId = string.Empty;
		private string _scoreId = string.Empty;
		/// <summary>
		/// Both flags start false in new objects. They also come back false when deserialized data
		/// omits them, because false is the default for bool.
		/// </summary>
		private bool _isPublished =false;
		private byte _grade = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _questionCode = string.Empty;
		/// <summary>
		/// Score, Weight, Rating and Grade are bytes, limited to 0 through 255. No weighted value
		/// is computed here: a Score of 8 with a Weight of 3 is stored as 8 and 3, not 24.
		/// </summary>
		private byte _score = eroStandComm.DefaultValue.DefaultValueForByte;
		private bool _isValid =false;
		private byte _weight = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _rating = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _title = string.Empty;
		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// New objects start their dates at the shared null-date default. Deserialized objects that
		/// lack a date hold DateTime.MinValue, because initializers do not run during
		/// deserialization.
		/// </summary>
		private DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _createdById = string.Empty;
		private string _createdByName = string.Empty;
		private DateTime _modifiedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _modifiedByName = string.Empty;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        public ScoreRecord()
		{
            
		}

		[DataMember()]public string UserId
		{
			get{return _userId;}
			set{ _userId=value;}
		}

		[DataMember()] public string DetailId
		{
			get{return _detailId;}
			set{ _detailId=value;}
		}

		[DataMember()] public string DimensionId
		{
			get{return _dimensionId;}
			set{ _dimensionId=value;}
		}

		[DataMember()] public string ScoreId
		{
			get{return _scoreId;}
			set{ _scoreId=value;}
		}

		[DataMember()] public bool IsPublished
		{
			get{return _isPublished;}
			set{ _isPublished=value;}
		}

		[DataMember()] public byte Grade
		{
			get{return _grade;}
			set{ _grade=value;}
		}

		[DataMember()] public string QuestionCode
		{
			get{return _questionCode;}
			set{ _questionCode=value;}
		}

		[DataMember()] public byte Score
		{
			get{return _score;}
			set{ _score=value;}
		}

		[DataMember()] public bool IsValid
		{
			get{return _isValid;}
			set{ _isValid=value;}
		}

		[DataMember()] public byte Weight
		{
			get{return _weight;}
			set{ _weight=value;}
		}

		[DataMember()] public byte Rating
		{
			get{return _rating;}
			set{ _rating=value;}
		}

		[DataMember()] public string Title
		{
			get{return _title;}
			set{ _title=value;}
		}

		[DataMember()] public byte Status
		{
			get{return _status;}
			set{ _status=value;}
		}

		[DataMember()] public DateTime CreatedDate
		{
			get{return _createdDate;}
			set{ _createdDate=value;}
		}

		[DataMember()] public string CreatedById
		{
			get{return _createdById;}
			set{ _createdById=value;}
		}

		[DataMember()] public string CreatedByName
		{
			get{return _createdByName;}
			set{ _createdByName=value;}
		}

		[DataMember()] public DateTime ModifiedDate
		{
			get{return _modifiedDate;}
			set{ _modifiedDate=value;}
		}

		[DataMember()] public string ModifiedByName
		{
			get{return _modifiedByName;}
			set{ _modifiedByName=value;}
		}

		/// <summary>
		/// The member name defaults to the property name, so last_modified keeps its lower-case
		/// spelling on the wire.
		/// </summary>
		[DataMember()] public DateTime last_modified
		{
			get{return _last_modified;}
			set{  _last_modified=value;}
		}

	}
}
