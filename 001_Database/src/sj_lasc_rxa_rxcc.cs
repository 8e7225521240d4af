/*
 * Holds one record of left- and right-side measurement and control values plus report, inspection,
 * unit and status fields, so it can be passed between layers or services through WCF data-contract
 * serialization. Every field is backed by a public get/set property marked as a data member, and
 * nothing checks or derives values. The type keeps no state beyond its own fields, and no call
 * order is needed. Callers fill it field by field before sending, and read it back after the
 * serializer rebuilds it on the other side.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// The contract name and namespace come from the class name and its CLR namespace, so renaming
	/// the class or moving it to another namespace changes the wire contract. Any peer built
	/// against the old shape would then stop matching it.
	/// </summary>
	[DataContract()]
	public class sj_lasc_rxa_rxcc
	{
		/// <summary>
		/// The empty constructor serves code that builds records by hand. DataContractSerializer
		/// does not call it when deserializing, and it skips the field initializers below as well.
		/// A member missing from an incoming payload therefore stays at the CLR default (null
		/// string, 0, DateTime.MinValue), not at the values set here.
		/// </summary>
		public sj_lasc_rxa_rxcc()
		{}
			
		/// <summary>
		/// String fields start as string.Empty, so a new instance returns no null from a string
		/// property until a caller assigns one. The setters accept null like any other value.
		/// </summary>
		string _userId = string.Empty;
		string _registrationId = string.Empty;
		/// <summary>
		/// The left group of fields runs from here through the accessory field, and the right group
		/// mirrors it name for name and type for type. A column added to one side needs its partner
		/// added on the other, or the two sides stop being symmetric.
		/// </summary>
		string _leftMeasurement = string.Empty;
		string _leftMeasurementScore = string.Empty;
		string _leftMeasurementRawReading = string.Empty;
		string _leftMeasurementInner = string.Empty;
		string _leftControlItem = string.Empty;
		string _leftControlBodyPart = string.Empty;
		string _leftControlDetail = string.Empty;
		/// <summary>
		/// Byte range is 0 to 255, so a level above 255 cannot be stored here. The starting value
		/// comes from the shared DefaultValue helper and not from a literal.
		/// </summary>
		byte _leftControlLevel = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// Kept as a decimal next to the byte level. The shown code sets no link between the two,
		/// so each must be assigned on its own.
		/// </summary>
		decimal _leftControlLevelRecord = DefaultValue.DefaultValueForDecimal;
		string _leftControlType = string.Empty;
		string _leftControlStyle = string.Empty;
		string _leftControlDirection = string.Empty;
		string _leftControlNote = string.Empty;
		string _leftControlLensType = string.Empty;
		string _leftControlLensFeature = string.Empty;
		string _leftControlDistribution = string.Empty;
		string _leftControlDiseaseFeature = string.Empty;
		string _leftControlCode = string.Empty;
		string _leftControlTissue = string.Empty;
		string _leftControlSpecialCase = string.Empty;
		string _leftControlNightFlag = string.Empty;
		string _leftControlAccessory = string.Empty;
		/// <summary>
		/// Right-side counterparts of the left fields above, in the same order and with the same
		/// types.
		/// </summary>
		string _rightMeasurement = string.Empty;
		string _rightMeasurementScore = string.Empty;
		string _rightMeasurementRawReading = string.Empty;
		string _rightMeasurementInner = string.Empty;
		string _rightControlItem = string.Empty;
		string _rightControlBodyPart = string.Empty;
		string _rightControlDetail = string.Empty;
		byte _rightControlLevel = DefaultValue.DefaultValueForByte;
		decimal _rightControlLevelRecord = DefaultValue.DefaultValueForDecimal;
		string _rightControlType = string.Empty;
		string _rightControlStyle = string.Empty;
		string _rightControlDirection = string.Empty;
		string _rightControlNote = string.Empty;
		string _rightControlLensType = string.Empty;
		string _rightControlLensFeature = string.Empty;
		string _rightControlDistribution = string.Empty;
		string _rightControlDiseaseFeature = string.Empty;
		string _rightControlCode = string.Empty;
		string _rightControlTissue = string.Empty;
		string _rightControlSpecialCase = string.Empty;
		string _rightControlNightFlag = string.Empty;
		string _rightControlAccessory = string.Empty;
		/// <summary>
		/// These fields belong to the whole record and not to one side.
		/// </summary>
		string _reportNumber = string.Empty;
		string _inspectionPart = string.Empty;
		string _inspectionResult = string.Empty;
		string _inspectionResultDescription = string.Empty;
		string _treatmentAdvice = string.Empty;
		/// <summary>
		/// DateTime cannot be null, so "no date" is shown by the shared DefaultValue sentinel. Code
		/// that reads the date should compare against that sentinel, not against null.
		/// </summary>
		DateTime _inspectionDate = DefaultValue.DefaultValueForNullDate;
		string _inspector = string.Empty;
		string _jcysid = string.Empty;
		string _inspectionUnitId = string.Empty;
		string _inspectionUnitName = string.Empty;
		string _remark = string.Empty;
		string _unitId = string.Empty;
		/// <summary>
		/// Status is a byte, so it is limited to 0 to 255, and it starts at the shared byte
		/// default.
		/// </summary>
		byte _status = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// Starts at the same null-date sentinel as the inspection date. Nothing in this class
		/// updates it when another property changes, so callers must set it themselves.
		/// </summary>
		DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// A DataMember with no Name uses the property name as the element name. With no Order set,
		/// members are written in alphabetical order and not in declaration order. For example,
		/// LeftControlAccessory is written before LeftControlBodyPart even though it is declared
		/// later.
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
		public string LeftMeasurement
		{
			get {return _leftMeasurement;}
			set {_leftMeasurement=value;}
		}

		[DataMember()]
		public string LeftMeasurementScore
		{
			get {return _leftMeasurementScore;}
			set {_leftMeasurementScore=value;}
		}

		[DataMember()]
		public string LeftMeasurementRawReading
		{
			get {return _leftMeasurementRawReading;}
			set {_leftMeasurementRawReading=value;}
		}

		[DataMember()]
		public string LeftMeasurementInner
		{
			get {return _leftMeasurementInner;}
			set {_leftMeasurementInner=value;}
		}

		[DataMember()]
		public string LeftControlItem
		{
			get {return _leftControlItem;}
			set {_leftControlItem=value;}
		}

		[DataMember()]
		public string LeftControlBodyPart
		{
			get {return _leftControlBodyPart;}
			set {_leftControlBodyPart=value;}
		}

		[DataMember()]
		public string LeftControlDetail
		{
			get {return _leftControlDetail;}
			set {_leftControlDetail=value;}
		}

		/// <summary>
		/// Exposes the byte-typed level. A value outside 0 to 255 must be range-checked by the
		/// caller before the cast, because this setter stores whatever byte it receives.
		/// </summary>
		[DataMember()]
		public byte LeftControlLevel
		{
			get {return _leftControlLevel;}
			set {_leftControlLevel=value;}
		}

		/// <summary>
		/// Passes the decimal level value through unchanged, with no rounding or scaling.
		/// </summary>
		[DataMember()]
		public decimal LeftControlLevelRecord
		{
			get {return _leftControlLevelRecord;}
			set {_leftControlLevelRecord=value;}
		}

		[DataMember()]
		public string LeftControlType
		{
			get {return _leftControlType;}
			set {_leftControlType=value;}
		}

		[DataMember()]
		public string LeftControlStyle
		{
			get {return _leftControlStyle;}
			set {_leftControlStyle=value;}
		}

		[DataMember()]
		public string LeftControlDirection
		{
			get {return _leftControlDirection;}
			set {_leftControlDirection=value;}
		}

		[DataMember()]
		public string LeftControlNote
		{
			get {return _leftControlNote;}
			set {_leftControlNote=value;}
		}

		[DataMember()]
		public string LeftControlLensType
		{
			get {return _leftControlLensType;}
			set {_leftControlLensType=value;}
		}

		[DataMember()]
		public string LeftControlLensFeature
		{
			get {return _leftControlLensFeature;}
			set {_leftControlLensFeature=value;}
		}

		[DataMember()]
		public string LeftControlDistribution
		{
			get {return _leftControlDistribution;}
			set {_leftControlDistribution=value;}
		}

		[DataMember()]
		public string LeftControlDiseaseFeature
		{
			get {return _leftControlDiseaseFeature;}
			set {_leftControlDiseaseFeature=value;}
		}

		[DataMember()]
		public string LeftControlCode
		{
			get {return _leftControlCode;}
			set {_leftControlCode=value;}
		}

		[DataMember()]
		public string LeftControlTissue
		{
			get {return _leftControlTissue;}
			set {_leftControlTissue=value;}
		}

		[DataMember()]
		public string LeftControlSpecialCase
		{
			get {return _leftControlSpecialCase;}
			set {_leftControlSpecialCase=value;}
		}

		[DataMember()]
		public string LeftControlNightFlag
		{
			get {return _leftControlNightFlag;}
			set {_leftControlNightFlag=value;}
		}

		[DataMember()]
		public string LeftControlAccessory
		{
			get {return _leftControlAccessory;}
			set {_leftControlAccessory=value;}
		}

		[DataMember()]
		public string RightMeasurement
		{
			get {return _rightMeasurement;}
			set {_rightMeasurement=value;}
		}

		[DataMember()]
		public string RightMeasurementScore
		{
			get {return _rightMeasurementScore;}
			set {_rightMeasurementScore=value;}
		}

		[DataMember()]
		public string RightMeasurementRawReading
		{
			get {return _rightMeasurementRawReading;}
			set {_rightMeasurementRawReading=value;}
		}

		[DataMember()]
		public string RightMeasurementInner
		{
			get {return _rightMeasurementInner;}
			set {_rightMeasurementInner=value;}
		}

		[DataMember()]
		public string RightControlItem
		{
			get {return _rightControlItem;}
			set {_rightControlItem=value;}
		}

		[DataMember()]
		public string RightControlBodyPart
		{
			get {return _rightControlBodyPart;}
			set {_rightControlBodyPart=value;}
		}

		[DataMember()]
		public string RightControlDetail
		{
			get {return _rightControlDetail;}
			set {_rightControlDetail=value;}
		}

		[DataMember()]
		public byte RightControlLevel
		{
			get {return _rightControlLevel;}
			set {_rightControlLevel=value;}
		}

		[DataMember()]
		public decimal RightControlLevelRecord
		{
			get {return _rightControlLevelRecord;}
			set {_rightControlLevelRecord=value;}
		}

		[DataMember()]
		public string RightControlType
		{
			get {return _rightControlType;}
			set {_rightControlType=value;}
		}

		[DataMember()]
		public string RightControlStyle
		{
			get {return _rightControlStyle;}
			set {_rightControlStyle=value;}
		}

		[DataMember()]
		public string RightControlDirection
		{
			get {return _rightControlDirection;}
			set {_rightControlDirection=value;}
		}

		[DataMember()]
		public string RightControlNote
		{
			get {return _rightControlNote;}
			set {_rightControlNote=value;}
		}

		[DataMember()]
		public string RightControlLensType
		{
			get {return _rightControlLensType;}
			set {_rightControlLensType=value;}
		}

		[DataMember()]
		public string RightControlLensFeature
		{
			get {return _rightControlLensFeature;}
			set {_rightControlLensFeature=value;}
		}

		[DataMember()]
		public string RightControlDistribution
		{
			get {return _rightControlDistribution;}
			set {_rightControlDistribution=value;}
		}

		[DataMember()]
		public string RightControlDiseaseFeature
		{
			get {return _rightControlDiseaseFeature;}
			set {_rightControlDiseaseFeature=value;}
		}

		[DataMember()]
		public string RightControlCode
		{
			get {return _rightControlCode;}
			set {_rightControlCode=value;}
		}

		[DataMember()]
		public string RightControlTissue
		{
			get {return _rightControlTissue;}
			set {_rightControlTissue=value;}
		}

		[DataMember()]
		public string RightControlSpecialCase
		{
			get {return _rightControlSpecialCase;}
			set {_rightControlSpecialCase=value;}
		}

		[DataMember()]
		public string RightControlNightFlag
		{
			get {return _rightControlNightFlag;}
			set {_rightControlNightFlag=value;}
		}

		[DataMember()]
		public string RightControlAccessory
		{
			get {return _rightControlAccessory;}
			set {_rightControlAccessory=value;}
		}

		[DataMember()]
		public string ReportNumber
		{
			get {return _reportNumber;}
			set {_reportNumber=value;}
		}

		[DataMember()]
		public string InspectionPart
		{
			get {return _inspectionPart;}
			set {_inspectionPart=value;}
		}

		[DataMember()]
		public string InspectionResult
		{
			get {return _inspectionResult;}
			set {_inspectionResult=value;}
		}

		[DataMember()]
		public string InspectionResultDescription
		{
			get {return _inspectionResultDescription;}
			set {_inspectionResultDescription=value;}
		}

		[DataMember()]
		public string TreatmentAdvice
		{
			get {return _treatmentAdvice;}
			set {_treatmentAdvice=value;}
		}

		/// <summary>
		/// Returns the sentinel from DefaultValue until it is assigned. After deserialization, a
		/// payload with no date gives DateTime.MinValue instead, because initializers are skipped.
		/// </summary>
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

		/// <summary>
		/// The lowercase name is used as given for the serialized element name, so it must not be
		/// renamed without updating every peer of the contract.
		/// </summary>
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
		/// A plain byte with no checks. Whatever meaning each value has is decided outside this
		/// class.
		/// </summary>
		[DataMember()]
		public byte Status
		{
			get {return _status;}
			set {_status=value;}
		}

		/// <summary>
		/// The underscore name also serves as the element name. Like the other DateTime members, it
		/// cannot be null on the wire.
		/// </summary>
		[DataMember()]
		public DateTime last_modified
		{
			get {return _last_modified;}
			set {_last_modified=value;}
		}

	}
}
