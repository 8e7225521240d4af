/*
 * Stores one evaluation record as a serializable data contract: its judges, per-area scores,
 * ratings and comments, and audit stamps. Each property wraps one private field and returns or
 * stores it unchanged. The fields start at string.Empty or the eroStandComm defaults. The class
 * has no logic of its own: values enter through the setters or the serializer and leave through
 * the getters.
 */
using System; 
using System.Runtime.Serialization; 
using eroStandComm;

namespace Database
{
	/// <summary>
	/// The serializer creates instances without calling this constructor or the field initializers.
	/// A record read from data that omits a member holds null or zero there, not the defaults
	/// below.
	/// </summary>
	[DataContract()]public class EvaluationRecord3
	{
		
		private string _userId = string.Empty;
		private string _batchId = string.Empty;
		private string _evaluationId = string.Empty;
		private string _reportName = string.Empty;
		private string _batchUnitId = string.Empty;
		private string _batchUnitName = string.Empty;
		private string _chiefJudge = string.Empty;
		private string _entryJudge = string.Empty;
		/// <summary>
		/// BatchTime, ApplyDate and the audit dates start at the shared null-date default in
		/// objects built with new.
		/// </summary>
		private DateTime _batchTime = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The three counts are bytes, capped at 255. A count of 256 cast from an int in an
		/// unchecked context becomes 0. Nothing here relates the counts to each other or to any
		/// total.
		/// </summary>
		private byte _normalCount = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _excellentCount = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _poorCount = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _content = string.Empty;
		/// <summary>
		/// Language, operation and index each store a score, a rating and a comment side by side.
		/// The class does not compute a rating from a score, so callers must set both.
		/// </summary>
		private int _languageScore = eroStandComm.DefaultValue.DefaultValueForInt;
		private int _languageRating = eroStandComm.DefaultValue.DefaultValueForInt;
		private string _languageComment = string.Empty;
		private int _operationScore = eroStandComm.DefaultValue.DefaultValueForInt;
		private int _operationRating = eroStandComm.DefaultValue.DefaultValueForInt;
		private string _operationComment = string.Empty;
		private int _indexScore = eroStandComm.DefaultValue.DefaultValueForInt;
		private int _indexRating = eroStandComm.DefaultValue.DefaultValueForInt;
		private string _indexComment = string.Empty;
		/// <summary>
		/// NoteField, Content and the comment fields accept any string, and the setters also accept
		/// null.
		/// </summary>
		private string _noteField = string.Empty;
		private string _unitId = string.Empty;
		/// <summary>
		/// WeekDay is a separate string and is not derived from ApplyDate. Setting one leaves the
		/// other unchanged, so callers must keep them consistent.
		/// </summary>
		private DateTime _applyDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _weekDay = string.Empty;
		private string _applyOfficer = string.Empty;
		/// <summary>
		/// Status is an unrestricted byte, and this class gives its values no meaning.
		/// </summary>
		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
		private DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _createdByName = string.Empty;
		private DateTime _modifiedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _modifiedByName = string.Empty;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        public EvaluationRecord3()
		{
            
		}

		[DataMember()]public string UserId
		{
			get{return _userId;}
			set{ _userId=value;}
		}

		[DataMember()] public string BatchId
		{
			get{return _batchId;}
			set{ _batchId=value;}
		}

		[DataMember()] public string EvaluationId
		{
			get{return _evaluationId;}
			set{ _evaluationId=value;}
		}

		[DataMember()] public string ReportName
		{
			get{return _reportName;}
			set{ _reportName=value;}
		}

		[DataMember()] public string BatchUnitId
		{
			get{return _batchUnitId;}
			set{ _batchUnitId=value;}
		}

		[DataMember()] public string BatchUnitName
		{
			get{return _batchUnitName;}
			set{ _batchUnitName=value;}
		}

		[DataMember()] public string ChiefJudge
		{
			get{return _chiefJudge;}
			set{ _chiefJudge=value;}
		}

		[DataMember()] public string EntryJudge
		{
			get{return _entryJudge;}
			set{ _entryJudge=value;}
		}

		[DataMember()] public DateTime BatchTime
		{
			get{return _batchTime;}
			set{ _batchTime=value;}
		}

		[DataMember()] public byte NormalCount
		{
			get{return _normalCount;}
			set{ _normalCount=value;}
		}

		[DataMember()] public byte ExcellentCount
		{
			get{return _excellentCount;}
			set{ _excellentCount=value;}
		}

		[DataMember()] public byte PoorCount
		{
			get{return _poorCount;}
			set{ _poorCount=value;}
		}

		[DataMember()] public string Content
		{
			get{return _content;}
			set{ _content=value;}
		}

		[DataMember()] public int LanguageScore
		{
			get{return _languageScore;}
			set{ _languageScore=value;}
		}

		[DataMember()] public int LanguageRating
		{
			get{return _languageRating;}
			set{ _languageRating=value;}
		}

		[DataMember()] public string LanguageComment
		{
			get{return _languageComment;}
			set{ _languageComment=value;}
		}

		[DataMember()] public int OperationScore
		{
			get{return _operationScore;}
			set{ _operationScore=value;}
		}

		[DataMember()] public int OperationRating
		{
			get{return _operationRating;}
			set{ _operationRating=value;}
		}

		[DataMember()] public string OperationComment
		{
			get{return _operationComment;}
			set{ _operationComment=value;}
		}

		[DataMember()] public int IndexScore
		{
			get{return _indexScore;}
			set{ _indexScore=value;}
		}

		[DataMember()] public int IndexRating
		{
			get{return _indexRating;}
			set{ _indexRating=value;}
		}

		[DataMember()] public string IndexComment
		{
			get{return _indexComment;}
			set{ _indexComment=value;}
		}

		[DataMember()] public string NoteField
		{
			get{return _noteField;}
			set{ _noteField=value;}
		}

		[DataMember()] public string UnitId
		{
			get{return _unitId;}
			set{ _unitId=value;}
		}

		[DataMember()] public DateTime ApplyDate
		{
			get{return _applyDate;}
			set{ _applyDate=value;}
		}

		[DataMember()] public string WeekDay
		{
			get{return _weekDay;}
			set{ _weekDay=value;}
		}

		[DataMember()] public string ApplyOfficer
		{
			get{return _applyOfficer;}
			set{ _applyOfficer=value;}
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
		/// The serialized member name equals the property name. Peers see this lower-case name, and
		/// renaming any marked property changes the data contract.
		/// </summary>
		[DataMember()] public DateTime last_modified
		{
			get{return _last_modified;}
			set{  _last_modified=value;}
		}

	}
}
