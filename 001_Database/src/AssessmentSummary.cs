/*
 * Carries one assessment summary as a data contract. Private fields hold identifiers, dates, point
 * values and free text, and each public property passes its field through unchanged. Fields begin
 * at string.Empty or the shared eroStandComm defaults, and a newly constructed object reports
 * these until a caller sets values. No member derives one value from another, so whoever fills the
 * object must keep related fields consistent.
 */
using System; 
using System.Runtime.Serialization; 
using eroStandComm;

namespace Database
{
	/// <summary>
	/// Members have no Order, so the data contract serializer writes them in alphabetical order of
	/// their names, not in declaration order. A peer that expects a fixed order has to match that.
	/// </summary>
	[DataContract()]public class AssessmentSummary
	{
		
		private string _userId = string.Empty;
		private string _batchId = string.Empty;
		private string _evaluationId = string.Empty;
		private string _conditionId = string.Empty;
		/// <summary>
		/// Date fields start at eroStandComm's shared null-date default. Code that tests for an
		/// unset date compares against that value, but a deserialized object that lacks the member
		/// will not hold it.
		/// </summary>
		private DateTime _date = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Age is a byte, limited to 0 through 255, so a value from an int source needs an explicit
		/// cast.
		/// </summary>
		private byte _age = eroStandComm.DefaultValue.DefaultValueForByte;
		private int _value = eroStandComm.DefaultValue.DefaultValueForInt;
		private string _content = string.Empty;
		private int _ageIndexValue = eroStandComm.DefaultValue.DefaultValueForInt;
		private string _ageIndexContent = string.Empty;
		private string _batchCode = string.Empty;
		private string _batchName = string.Empty;
		/// <summary>
		/// The five Points fields and _totalPoints are independent. Setting PointsGeneral to 10 and
		/// PointsCommittee to 5 leaves TotalPoints at its initial default until a caller sets it,
		/// because nothing here adds them up.
		/// </summary>
		private int _pointsGeneral = eroStandComm.DefaultValue.DefaultValueForInt;
		private int _pointsCommittee = eroStandComm.DefaultValue.DefaultValueForInt;
		private int _pointsMobility = eroStandComm.DefaultValue.DefaultValueForInt;
		private int _pointsApplication = eroStandComm.DefaultValue.DefaultValueForInt;
		private int _pointsSupervision = eroStandComm.DefaultValue.DefaultValueForInt;
		private int _totalPoints = eroStandComm.DefaultValue.DefaultValueForInt;
		private string _batchResult = string.Empty;
		private string _finalOpinion = string.Empty;
		private string _batchUnitId = string.Empty;
		private string _batchUnit = string.Empty;
		private string _batchJudge = string.Empty;
		private DateTime _applyDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _applyOfficer = string.Empty;
		private string _remark = string.Empty;
		/// <summary>
		/// Status is a plain byte. The class gives its values no meaning and accepts any value from
		/// 0 to 255.
		/// </summary>
		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		private DateTime _versionDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _createdByName = string.Empty;
		private DateTime _modifiedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _modifiedByName = string.Empty;
		/// <summary>
		/// PeriodId is declared after the audit fields, but members are serialized by name, so its
		/// place in the class does not change the payload.
		/// </summary>
		private string _periodId = string.Empty;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The empty constructor only lets the field initializers run. Deserialized copies skip
        /// both, so members missing from the payload come back as null strings, zero numbers and
        /// DateTime.MinValue.
        /// </summary>
        public AssessmentSummary()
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

		[DataMember()] public string ConditionId
		{
			get{return _conditionId;}
			set{ _conditionId=value;}
		}

		[DataMember()] public DateTime Date
		{
			get{return _date;}
			set{ _date=value;}
		}

		[DataMember()] public byte Age
		{
			get{return _age;}
			set{ _age=value;}
		}

		[DataMember()] public int Value
		{
			get{return _value;}
			set{ _value=value;}
		}

		[DataMember()] public string Content
		{
			get{return _content;}
			set{ _content=value;}
		}

		[DataMember()] public int AgeIndexValue
		{
			get{return _ageIndexValue;}
			set{ _ageIndexValue=value;}
		}

		[DataMember()] public string AgeIndexContent
		{
			get{return _ageIndexContent;}
			set{ _ageIndexContent=value;}
		}

		[DataMember()] public string BatchCode
		{
			get{return _batchCode;}
			set{ _batchCode=value;}
		}

		[DataMember()] public string BatchName
		{
			get{return _batchName;}
			set{ _batchName=value;}
		}

		[DataMember()] public int PointsGeneral
		{
			get{return _pointsGeneral;}
			set{ _pointsGeneral=value;}
		}

		[DataMember()] public int PointsCommittee
		{
			get{return _pointsCommittee;}
			set{ _pointsCommittee=value;}
		}

		[DataMember()] public int PointsMobility
		{
			get{return _pointsMobility;}
			set{ _pointsMobility=value;}
		}

		[DataMember()] public int PointsApplication
		{
			get{return _pointsApplication;}
			set{ _pointsApplication=value;}
		}

		[DataMember()] public int PointsSupervision
		{
			get{return _pointsSupervision;}
			set{ _pointsSupervision=value;}
		}

		[DataMember()] public int TotalPoints
		{
			get{return _totalPoints;}
			set{ _totalPoints=value;}
		}

		[DataMember()] public string BatchResult
		{
			get{return _batchResult;}
			set{ _batchResult=value;}
		}

		[DataMember()] public string FinalOpinion
		{
			get{return _finalOpinion;}
			set{ _finalOpinion=value;}
		}

		[DataMember()] public string BatchUnitId
		{
			get{return _batchUnitId;}
			set{ _batchUnitId=value;}
		}

		[DataMember()] public string BatchUnit
		{
			get{return _batchUnit;}
			set{ _batchUnit=value;}
		}

		[DataMember()] public string BatchJudge
		{
			get{return _batchJudge;}
			set{ _batchJudge=value;}
		}

		[DataMember()] public DateTime ApplyDate
		{
			get{return _applyDate;}
			set{ _applyDate=value;}
		}

		[DataMember()] public string ApplyOfficer
		{
			get{return _applyOfficer;}
			set{ _applyOfficer=value;}
		}

		[DataMember()] public string Remark
		{
			get{return _remark;}
			set{ _remark=value;}
		}

		[DataMember()] public byte Status
		{
			get{return _status;}
			set{ _status=value;}
		}

		[DataMember()] public string UnitId
		{
			get{return _unitId;}
			set{ _unitId=value;}
		}

		[DataMember()] public DateTime VersionDate
		{
			get{return _versionDate;}
			set{ _versionDate=value;}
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

		[DataMember()] public string PeriodId
		{
			get{return _periodId;}
			set{ _periodId=value;}
		}

		/// <summary>
		/// The lower-case name becomes the serialized member name exactly as written, so peers must
		/// use last_modified.
		/// </summary>
		[DataMember()] public DateTime last_modified
		{
			get{return _last_modified;}
			set{  _last_modified=value;}
		}

	}
}
