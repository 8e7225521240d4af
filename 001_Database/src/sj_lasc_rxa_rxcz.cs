/*
 * Holds one record of left- and right-side diagnosis, score, grade, observation and follow-up
 * values, plus shared diagnosis, inspection and unit fields, for WCF data-contract serialization.
 * Each field is reached only through a public get/set property marked as a data member, and there
 * is no validation or derived value.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// The contract name and namespace come from the class and its CLR namespace, so renaming
	/// either changes what peers must match.
	/// </summary>
	[DataContract()]
	public class sj_lasc_rxa_rxcz
	{
		/// <summary>
		/// Used for hand-built instances only. On deserialization DataContractSerializer skips both
		/// this constructor and the field initializers, so absent members come back as null, 0 or
		/// DateTime.MinValue.
		/// </summary>
		public sj_lasc_rxa_rxcz()
		{}
			
		/// <summary>
		/// Strings start empty instead of null for records built in code. A caller can still set
		/// any of them to null through the setters.
		/// </summary>
		string _userId = string.Empty;
		string _registrationId = string.Empty;
		/// <summary>
		/// The left group runs to the surgery flag field, and the right group repeats it with the
		/// same names and types. Both groups must be changed together to keep the sides aligned.
		/// </summary>
		string _leftDiagnosisTitle = string.Empty;
		string _leftScore = string.Empty;
		string _leftGrade = string.Empty;
		string _leftReason = string.Empty;
		string _leftCondition = string.Empty;
		string _leftObservation = string.Empty;
		string _leftObservationType = string.Empty;
		string _leftObservationStyle = string.Empty;
		string _leftObservationDegree = string.Empty;
		string _leftObservationAnomaly = string.Empty;
		string _leftObservationSite = string.Empty;
		string _leftObservationFocus = string.Empty;
		string _leftFollowUp = string.Empty;
		string _leftMedicalFlag = string.Empty;
		string _leftSurgeryFlag = string.Empty;
		/// <summary>
		/// Mirror of the left group, in the same order.
		/// </summary>
		string _rightDiagnosisTitle = string.Empty;
		string _rightScore = string.Empty;
		string _rightGrade = string.Empty;
		string _rightReason = string.Empty;
		string _rightCondition = string.Empty;
		string _rightObservation = string.Empty;
		string _rightObservationType = string.Empty;
		string _rightObservationStyle = string.Empty;
		string _rightObservationDegree = string.Empty;
		string _rightObservationAnomaly = string.Empty;
		string _rightObservationSite = string.Empty;
		string _rightObservationFocus = string.Empty;
		string _rightFollowUp = string.Empty;
		string _rightMedicalFlag = string.Empty;
		string _rightSurgeryFlag = string.Empty;
		/// <summary>
		/// Record-level fields shared by both sides.
		/// </summary>
		string _diagnosis = string.Empty;
		string _diagnosisDescription = string.Empty;
		string _jc_next = string.Empty;
		/// <summary>
		/// A DateTime cannot hold null, so an unset date is the DefaultValue sentinel. Compare
		/// against that sentinel to detect "no date".
		/// </summary>
		DateTime _inspectionDate = DefaultValue.DefaultValueForNullDate;
		string _inspector = string.Empty;
		string _jcysid = string.Empty;
		string _inspectionUnitId = string.Empty;
		string _inspectionUnitName = string.Empty;
		string _remark = string.Empty;
		string _unitId = string.Empty;
		byte _status = DefaultValue.DefaultValueForByte;
		DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// With no Name or Order set, each member is serialized under its property name in
		/// alphabetical order. For example, Diagnosis is written before DiagnosisDescription, and
		/// LeftCondition before LeftDiagnosisTitle.
		/// </summary>
		[DataMember()]
		public string UserId
		{
			get {return _userId;}
			set {_userId=value;}
		}

		[DataMember()]
		public string RegistrationId
		{
			get {return _registrationId;}
			set {_registrationId=value;}
		}

		[DataMember()]
		public string LeftDiagnosisTitle
		{
			get {return _leftDiagnosisTitle;}
			set {_leftDiagnosisTitle=value;}
		}

		[DataMember()]
		public string LeftScore
		{
			get {return _leftScore;}
			set {_leftScore=value;}
		}

		[DataMember()]
		public string LeftGrade
		{
			get {return _leftGrade;}
			set {_leftGrade=value;}
		}

		[DataMember()]
		public string LeftReason
		{
			get {return _leftReason;}
			set {_leftReason=value;}
		}

		[DataMember()]
		public string LeftCondition
		{
			get {return _leftCondition;}
			set {_leftCondition=value;}
		}

		[DataMember()]
		public string LeftObservation
		{
			get {return _leftObservation;}
			set {_leftObservation=value;}
		}

		[DataMember()]
		public string LeftObservationType
		{
			get {return _leftObservationType;}
			set {_leftObservationType=value;}
		}

		[DataMember()]
		public string LeftObservationStyle
		{
			get {return _leftObservationStyle;}
			set {_leftObservationStyle=value;}
		}

		[DataMember()]
		public string LeftObservationDegree
		{
			get {return _leftObservationDegree;}
			set {_leftObservationDegree=value;}
		}

		[DataMember()]
		public string LeftObservationAnomaly
		{
			get {return _leftObservationAnomaly;}
			set {_leftObservationAnomaly=value;}
		}

		[DataMember()]
		public string LeftObservationSite
		{
			get {return _leftObservationSite;}
			set {_leftObservationSite=value;}
		}

		[DataMember()]
		public string LeftObservationFocus
		{
			get {return _leftObservationFocus;}
			set {_leftObservationFocus=value;}
		}

		[DataMember()]
		public string LeftFollowUp
		{
			get {return _leftFollowUp;}
			set {_leftFollowUp=value;}
		}

		[DataMember()]
		public string LeftMedicalFlag
		{
			get {return _leftMedicalFlag;}
			set {_leftMedicalFlag=value;}
		}

		[DataMember()]
		public string LeftSurgeryFlag
		{
			get {return _leftSurgeryFlag;}
			set {_leftSurgeryFlag=value;}
		}

		[DataMember()]
		public string RightDiagnosisTitle
		{
			get {return _rightDiagnosisTitle;}
			set {_rightDiagnosisTitle=value;}
		}

		[DataMember()]
		public string RightScore
		{
			get {return _rightScore;}
			set {_rightScore=value;}
		}

		[DataMember()]
		public string RightGrade
		{
			get {return _rightGrade;}
			set {_rightGrade=value;}
		}

		[DataMember()]
		public string RightReason
		{
			get {return _rightReason;}
			set {_rightReason=value;}
		}

		[DataMember()]
		public string RightCondition
		{
			get {return _rightCondition;}
			set {_rightCondition=value;}
		}

		[DataMember()]
		public string RightObservation
		{
			get {return _rightObservation;}
			set {_rightObservation=value;}
		}

		[DataMember()]
		public string RightObservationType
		{
			get {return _rightObservationType;}
			set {_rightObservationType=value;}
		}

		[DataMember()]
		public string RightObservationStyle
		{
			get {return _rightObservationStyle;}
			set {_rightObservationStyle=value;}
		}

		[DataMember()]
		public string RightObservationDegree
		{
			get {return _rightObservationDegree;}
			set {_rightObservationDegree=value;}
		}

		[DataMember()]
		public string RightObservationAnomaly
		{
			get {return _rightObservationAnomaly;}
			set {_rightObservationAnomaly=value;}
		}

		[DataMember()]
		public string RightObservationSite
		{
			get {return _rightObservationSite;}
			set {_rightObservationSite=value;}
		}

		[DataMember()]
		public string RightObservationFocus
		{
			get {return _rightObservationFocus;}
			set {_rightObservationFocus=value;}
		}

		[DataMember()]
		public string RightFollowUp
		{
			get {return _rightFollowUp;}
			set {_rightFollowUp=value;}
		}

		[DataMember()]
		public string RightMedicalFlag
		{
			get {return _rightMedicalFlag;}
			set {_rightMedicalFlag=value;}
		}

		[DataMember()]
		public string RightSurgeryFlag
		{
			get {return _rightSurgeryFlag;}
			set {_rightSurgeryFlag=value;}
		}

		[DataMember()]
		public string Diagnosis
		{
			get {return _diagnosis;}
			set {_diagnosis=value;}
		}

		[DataMember()]
		public string DiagnosisDescription
		{
			get {return _diagnosisDescription;}
			set {_diagnosisDescription=value;}
		}

		/// <summary>
		/// The lowercase underscore name is also the serialized element name, so changing it breaks
		/// existing peers.
		/// </summary>
		[DataMember()]
		public string jc_next
		{
			get {return _jc_next;}
			set {_jc_next=value;}
		}

		[DataMember()]
		public DateTime InspectionDate
		{
			get {return _inspectionDate;}
			set {_inspectionDate=value;}
		}

		[DataMember()]
		public string Inspector
		{
			get {return _inspector;}
			set {_inspector=value;}
		}

		[DataMember()]
		public string jcysid
		{
			get {return _jcysid;}
			set {_jcysid=value;}
		}

		[DataMember()]
		public string InspectionUnitId
		{
			get {return _inspectionUnitId;}
			set {_inspectionUnitId=value;}
		}

		[DataMember()]
		public string InspectionUnitName
		{
			get {return _inspectionUnitName;}
			set {_inspectionUnitName=value;}
		}

		[DataMember()]
		public string Remark
		{
			get {return _remark;}
			set {_remark=value;}
		}

		[DataMember()]
		public string UnitId
		{
			get {return _unitId;}
			set {_unitId=value;}
		}

		/// <summary>
		/// A byte, so it is limited to 0 to 255, with no check on assignment.
		/// </summary>
		[DataMember()]
		public byte Status
		{
			get {return _status;}
			set {_status=value;}
		}

		/// <summary>
		/// Nothing in the class refreshes this value when other properties change, so callers must
		/// set it before saving or sending.
		/// </summary>
		[DataMember()]
		public DateTime last_modified
		{
			get {return _last_modified;}
			set {_last_modified=value;}
		}

	}
}
