/*
 * Holds one exam request record as a plain data carrier for DataContractSerializer. Each private
 * field backs one public property, and each property goes on the wire under the short name in its
 * DataMember attribute rather than its C# name. There is no logic or validation: setters store
 * whatever they receive and getters return it unchanged. Strings start empty, while numbers, dates
 * and the status byte start at shared constants from DefaultValue rather than at values chosen per
 * field.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database {
	/// <summary>
	/// The contract Name and Namespace identify this type in serialized XML, not the class name or
	/// its CLR namespace. Renaming the class therefore leaves the wire format alone, while editing
	/// either string breaks compatibility with any peer that expects them. No member sets Order, so
	/// the serializer writes members sorted by their Name values, not in the declaration order
	/// below.
	/// </summary>
	[DataContract(Name = "sj_jhsy_sqjc", Namespace = "http://schemas.datacontract.org/2004/07/db")]
	public class ExamRequestForm {

		/// <summary>
		/// The backing fields carry no DataMember attribute, so only the properties are serialized.
		/// String fields start empty rather than null, but each setter stores its value as given,
		/// so a null assigned later or read from a nil element is kept as null.
		/// </summary>
		private string _userId = string.Empty;
		private string _archiveId = string.Empty;
		private string _examId = string.Empty;
		private string _serviceType = string.Empty;
		/// <summary>
		/// Decimal, int and byte fields are seeded from DefaultValue constants rather than left at
		/// zero, so the initial reading of each measurement is whatever that shared class defines.
		/// </summary>
		private decimal _physicalTemperature = DefaultValue.DefaultValueForDecimal;
		private decimal _physicalPulse = DefaultValue.DefaultValueForDecimal;
		private int _bloodPressureHigh = DefaultValue.DefaultValueForInt;
		private int _bloodPressureLow = DefaultValue.DefaultValueForInt;
		private string _heart = string.Empty;
		private string _lungs = string.Empty;
		private string _liver = string.Empty;
		private string _spleen = string.Empty;
		private string _breast = string.Empty;
		private string _vulva = string.Empty;
		private string _vagina = string.Empty;
		private string _cervix = string.Empty;
		private string _uterus = string.Empty;
		private string _uterusSize = string.Empty;
		private string _appendages = string.Empty;
		private string _leftBreastGland = string.Empty;
		private string _leftNipple = string.Empty;
		private string _leftAxilla = string.Empty;
		private string _leftMass = string.Empty;
		private string _leftDischarge = string.Empty;
		private string _leftOther = string.Empty;
		private string _rightBreastGland = string.Empty;
		private string _rightNipple = string.Empty;
		private string _rightAxilla = string.Empty;
		private string _rightMass = string.Empty;
		private string _rightDischarge = string.Empty;
		private string _rightOther = string.Empty;
		private decimal _hemoglobin = DefaultValue.DefaultValueForDecimal;
		private decimal _bloodGlucose = DefaultValue.DefaultValueForDecimal;
		private decimal _bloodType = DefaultValue.DefaultValueForDecimal;
		private decimal _whiteCellCount = DefaultValue.DefaultValueForDecimal;
		private decimal _whiteCellDifferential = DefaultValue.DefaultValueForDecimal;
		private decimal _urinalysis = DefaultValue.DefaultValueForDecimal;
		private decimal _liverFunction = DefaultValue.DefaultValueForDecimal;
		private string _gestationalWeek = string.Empty;
		private string _remarks = string.Empty;
		private string _tuberculosisTest = string.Empty;
		private string _bloodGroup = string.Empty;
		/// <summary>
		/// DateTime cannot be null, so each date field starts at DefaultValueForNullDate instead. A
		/// date that was never set reads back as that constant rather than as a real date.
		/// </summary>
		private DateTime _createdAt = DefaultValue.DefaultValueForNullDate;
		private DateTime _entryTime = DefaultValue.DefaultValueForNullDate;
		private string _reportContent = string.Empty;
		private decimal _compensationAmount = DefaultValue.DefaultValueForDecimal;
		private string _testIndicators = string.Empty;
		private DateTime _approvalDate = DefaultValue.DefaultValueForNullDate;
		private string _applicationReason = string.Empty;
		private string _clinicalDiagnosis = string.Empty;
		private DateTime _diagnosisDate = DefaultValue.DefaultValueForNullDate;
		private string _doctor = string.Empty;
		private string _doctorId = string.Empty;
		private string _clinicNumber = string.Empty;
		private string _recordNumber = string.Empty;
		private string _unitId = string.Empty;
		private byte _status = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// DataContractSerializer runs neither constructors nor field initializers when it
		/// deserializes. Members missing from incoming XML therefore end up at CLR defaults (null
		/// strings, zero numbers, DateTime.MinValue) rather than at the empty strings and
		/// DefaultValue constants above. Only instances created with new get those initial values.
		/// </summary>
		public ExamRequestForm() {
		}

		/// <summary>
		/// Each DataMember Name is the element name on the wire. Changing one renames that element
		/// and stops data written under the old name from round-tripping, while renaming the C#
		/// property has no effect on the wire.
		/// </summary>
		[DataMember(Name = "yhid")]
		public string UserId {
			get { return _userId; }
			set { _userId = value; }
		}
		[DataMember(Name = "daid")]
		public string ArchiveId {
			get { return _archiveId; }
			set { _archiveId = value; }
		}
		[DataMember(Name = "tjid")]
		public string ExamId {
			get { return _examId; }
			set { _examId = value; }
		}
		[DataMember(Name = "fwlx")]
		public string ServiceType {
			get { return _serviceType; }
			set { _serviceType = value; }
		}
		/// <summary>
		/// Because members are written sorted by name, those sharing a prefix such as tgjc_, fkjc_,
		/// jbjc_ or fzjc_ end up grouped together in the XML, whatever their order here.
		/// </summary>
		[DataMember(Name = "tgjc_tw")]
		public decimal PhysicalTemperature {
			get { return _physicalTemperature; }
			set { _physicalTemperature = value; }
		}
		[DataMember(Name = "tgjc_mb")]
		public decimal PhysicalPulse {
			get { return _physicalPulse; }
			set { _physicalPulse = value; }
		}
		/// <summary>
		/// Both blood-pressure values are int, unlike the decimal temperature and pulse above, so
		/// they cannot hold fractional readings. A caller must convert before assigning.
		/// </summary>
		[DataMember(Name = "tgjc_xy1")]
		public int BloodPressureHigh {
			get { return _bloodPressureHigh; }
			set { _bloodPressureHigh = value; }
		}
		[DataMember(Name = "tgjc_xy2")]
		public int BloodPressureLow {
			get { return _bloodPressureLow; }
			set { _bloodPressureLow = value; }
		}
		[DataMember(Name = "tgjc_xin")]
		public string Heart {
			get { return _heart; }
			set { _heart = value; }
		}
		[DataMember(Name = "tgjc_fei")]
		public string Lungs {
			get { return _lungs; }
			set { _lungs = value; }
		}
		[DataMember(Name = "tgjc_gan")]
		public string Liver {
			get { return _liver; }
			set { _liver = value; }
		}
		[DataMember(Name = "tgjc_pi")]
		public string Spleen {
			get { return _spleen; }
			set { _spleen = value; }
		}
		[DataMember(Name = "tgjc_rf")]
		public string Breast {
			get { return _breast; }
			set { _breast = value; }
		}
		[DataMember(Name = "fkjc_wy")]
		public string Vulva {
			get { return _vulva; }
			set { _vulva = value; }
		}
		[DataMember(Name = "fkjc_yd")]
		public string Vagina {
			get { return _vagina; }
			set { _vagina = value; }
		}
		[DataMember(Name = "fkjc_gj")]
		public string Cervix {
			get { return _cervix; }
			set { _cervix = value; }
		}
		[DataMember(Name = "fkjc_zg")]
		public string Uterus {
			get { return _uterus; }
			set { _uterus = value; }
		}
		[DataMember(Name = "fkjc_zg_dx")]
		public string UterusSize {
			get { return _uterusSize; }
			set { _uterusSize = value; }
		}
		[DataMember(Name = "fkjc_fj")]
		public string Appendages {
			get { return _appendages; }
			set { _appendages = value; }
		}
		/// <summary>
		/// Sorting by name puts the right-side members before the left-side ones on the wire. For
		/// example, jbjc_you_fg sorts before jbjc_zuo_fg, even though the left side is declared
		/// first.
		/// </summary>
		[DataMember(Name = "jbjc_zuo_yl")]
		public string LeftBreastGland {
			get { return _leftBreastGland; }
			set { _leftBreastGland = value; }
		}
		[DataMember(Name = "jbjc_zuo_js")]
		public string LeftNipple {
			get { return _leftNipple; }
			set { _leftNipple = value; }
		}
		[DataMember(Name = "jbjc_zuo_sjg")]
		public string LeftAxilla {
			get { return _leftAxilla; }
			set { _leftAxilla = value; }
		}
		[DataMember(Name = "jbjc_zuo_gw")]
		public string LeftMass {
			get { return _leftMass; }
			set { _leftMass = value; }
		}
		[DataMember(Name = "jbjc_zuo_fg")]
		public string LeftDischarge {
			get { return _leftDischarge; }
			set { _leftDischarge = value; }
		}
		[DataMember(Name = "jbjc_zuo_qt")]
		public string LeftOther {
			get { return _leftOther; }
			set { _leftOther = value; }
		}
		[DataMember(Name = "jbjc_you_yl")]
		public string RightBreastGland {
			get { return _rightBreastGland; }
			set { _rightBreastGland = value; }
		}
		[DataMember(Name = "jbjc_you_js")]
		public string RightNipple {
			get { return _rightNipple; }
			set { _rightNipple = value; }
		}
		[DataMember(Name = "jbjc_you_sjg")]
		public string RightAxilla {
			get { return _rightAxilla; }
			set { _rightAxilla = value; }
		}
		[DataMember(Name = "jbjc_you_gw")]
		public string RightMass {
			get { return _rightMass; }
			set { _rightMass = value; }
		}
		[DataMember(Name = "jbjc_you_fg")]
		public string RightDischarge {
			get { return _rightDischarge; }
			set { _rightDischarge = value; }
		}
		[DataMember(Name = "jbjc_you_qt")]
		public string RightOther {
			get { return _rightOther; }
			set { _rightOther = value; }
		}
		[DataMember(Name = "fzjc_hxb")]
		public decimal Hemoglobin {
			get { return _hemoglobin; }
			set { _hemoglobin = value; }
		}
		[DataMember(Name = "fzjc_xhdb")]
		public decimal BloodGlucose {
			get { return _bloodGlucose; }
			set { _bloodGlucose = value; }
		}
		[DataMember(Name = "fzjc_xxb")]
		public decimal BloodType {
			get { return _bloodType; }
			set { _bloodType = value; }
		}
		[DataMember(Name = "fzjc_bxbjs")]
		public decimal WhiteCellCount {
			get { return _whiteCellCount; }
			set { _whiteCellCount = value; }
		}
		[DataMember(Name = "fzjc_bxbfljs")]
		public decimal WhiteCellDifferential {
			get { return _whiteCellDifferential; }
			set { _whiteCellDifferential = value; }
		}
		[DataMember(Name = "fzjc_dc")]
		public decimal Urinalysis {
			get { return _urinalysis; }
			set { _urinalysis = value; }
		}
		[DataMember(Name = "fzjc_nzj")]
		public decimal LiverFunction {
			get { return _liverFunction; }
			set { _liverFunction = value; }
		}
		[DataMember(Name = "fzjc_ydqjd")]
		public string GestationalWeek {
			get { return _gestationalWeek; }
			set { _gestationalWeek = value; }
		}
		[DataMember(Name = "fzjc_bc")]
		public string Remarks {
			get { return _remarks; }
			set { _remarks = value; }
		}
		[DataMember(Name = "fzjc_gjtp")]
		public string TuberculosisTest {
			get { return _tuberculosisTest; }
			set { _tuberculosisTest = value; }
		}
		[DataMember(Name = "fzjc_abo")]
		public string BloodGroup {
			get { return _bloodGroup; }
			set { _bloodGroup = value; }
		}
		/// <summary>
		/// These date members use fzjc_ names, so they are written inside that group. For example,
		/// fzjc_cxsj sorts after fzjc_bxbfljs and before fzjc_dc.
		/// </summary>
		[DataMember(Name = "fzjc_cxsj")]
		public DateTime CreatedAt {
			get { return _createdAt; }
			set { _createdAt = value; }
		}
		[DataMember(Name = "fzjc_nxsj")]
		public DateTime EntryTime {
			get { return _entryTime; }
			set { _entryTime = value; }
		}
		[DataMember(Name = "fzjc_nrs")]
		public string ReportContent {
			get { return _reportContent; }
			set { _reportContent = value; }
		}
		/// <summary>
		/// Like the other decimal members, this amount is written as an xs:decimal and keeps its
		/// exact value on the wire, with no floating-point rounding.
		/// </summary>
		[DataMember(Name = "fzjc_bcpnzj")]
		public decimal CompensationAmount {
			get { return _compensationAmount; }
			set { _compensationAmount = value; }
		}
		[DataMember(Name = "jyzz")]
		public string TestIndicators {
			get { return _testIndicators; }
			set { _testIndicators = value; }
		}
		[DataMember(Name = "mcyj")]
		public DateTime ApprovalDate {
			get { return _approvalDate; }
			set { _approvalDate = value; }
		}
		[DataMember(Name = "sqyy")]
		public string ApplicationReason {
			get { return _applicationReason; }
			set { _applicationReason = value; }
		}
		[DataMember(Name = "lczd")]
		public string ClinicalDiagnosis {
			get { return _clinicalDiagnosis; }
			set { _clinicalDiagnosis = value; }
		}
		[DataMember(Name = "zdrq")]
		public DateTime DiagnosisDate {
			get { return _diagnosisDate; }
			set { _diagnosisDate = value; }
		}
		[DataMember(Name = "zdys")]
		public string Doctor {
			get { return _doctor; }
			set { _doctor = value; }
		}
		[DataMember(Name = "zdysid")]
		public string DoctorId {
			get { return _doctorId; }
			set { _doctorId = value; }
		}
		[DataMember(Name = "mzh")]
		public string ClinicNumber {
			get { return _clinicNumber; }
			set { _clinicNumber = value; }
		}
		[DataMember(Name = "bh")]
		public string RecordNumber {
			get { return _recordNumber; }
			set { _recordNumber = value; }
		}
		[DataMember(Name = "dwid")]
		public string UnitId {
			get { return _unitId; }
			set { _unitId = value; }
		}
		/// <summary>
		/// Status is a byte, so it holds 0 through 255. The serializer maps it to xs:unsignedByte,
		/// and a larger value in incoming XML fails to deserialize rather than wrapping.
		/// </summary>
		[DataMember(Name = "zt")]
		public byte Status {
			get { return _status; }
			set { _status = value; }
		}
		/// <summary>
		/// Unlike every other member, this DataMember has no Name, so the element takes the
		/// property's own name, last_modified. Renaming this property therefore also renames its
		/// wire element.
		/// </summary>
		[DataMember]
		public DateTime last_modified {
			get { return _last_modified; }
			set { _last_modified = value; }
		}
	}
}
