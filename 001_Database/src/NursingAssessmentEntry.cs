/*
 * Holds one nursing assessment as a flat data contract: private fields with starting values, each
 * exposed through a public get/set property marked [DataMember] so the data contract serializer
 * reads and writes it. Properties only store and return values. None of them validates, converts
 * or derives one value from another, so related pairs such as Height, Weight and Bmi, or a finding
 * and its abnormal detail, stay consistent only if callers keep them so. The leading log members
 * (LogId to LogRemark) and the trailing UnitId, State and last_modified have the same shape as in
 * NursingRecordEntry.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 数据层 护理评估
    /// </summary>
    [DataContractAttribute]
    public class NursingAssessmentEntry
    {
        /// <summary>
        /// Every string field starts as string.Empty, so an instance made with new never returns
        /// null from a string property until a caller assigns null. The data contract serializer
        /// does not run field initializers when it deserializes, so a string member missing from
        /// the incoming data comes back as null instead.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// Date fields start at eroStandComm.DefaultValue.DefaultValueForNullDate rather than
        /// default(DateTime). Code that tells an unset date from a real one must compare with that
        /// same constant, since its value is not fixed in this class. After deserialization, a
        /// missing date member is default(DateTime), not this constant.
        /// </summary>
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _pgid = string.Empty;
        private string _ckid = string.Empty;
        private string _grid = string.Empty;
        private string _sz = string.Empty;
        private string _bq = string.Empty;
        private string _qxzt = string.Empty;
        private string _sl = string.Empty;
        private string _sl_ycqk = string.Empty;
        private string _tl = string.Empty;
        private string _tl_ycqk = string.Empty;
        private string _gtnl = string.Empty;
        private string _ljnl = string.Empty;
        private string _kq_nm = string.Empty;
        private string _kq_yc = string.Empty;
        private string _pf = string.Empty;
        private string _pf_yc = string.Empty;
        private string _pf_yc_bw = string.Empty;
        private string _pf_yc_fw = string.Empty;
        private string _px_xb = string.Empty;
        private string _px_db = string.Empty;
        /// <summary>
        /// The only int field. It starts at eroStandComm.DefaultValue.DefaultValueForInt, so a
        /// check for an unscored assessment must compare with that constant and not assume zero.
        /// </summary>
        private int _px_db_fx = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _tx = string.Empty;
        private string _ysxg = string.Empty;
        private string _ysxg_jj = string.Empty;
        private string _ysxg_yc = string.Empty;
        private string _shxg_xy = string.Empty;
        private string _shxg_yj = string.Empty;
        private string _shxg_sm = string.Empty;
        /// <summary>
        /// Decimal measurements start at the shared decimal default, so an unrecorded value and a
        /// recorded one equal to that default cannot be told apart from the field alone.
        /// </summary>
        private decimal _shxg_sm_xs = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _shxg_sm_yw = string.Empty;
        private string _shxg_sm_yw_sm = string.Empty;
        private string _jstd = string.Empty;
        private string _zjxy = string.Empty;
        private string _zjxy_sm = string.Empty;
        private decimal _sc = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _tz = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _bmi = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _xy1 = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _xy2 = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _mb = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _tw = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _xl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _ryxj = string.Empty;
        private string _hljb = string.Empty;
        private string _pgysid = string.Empty;
        private string _pgys = string.Empty;
        private DateTime _pgrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _pgsd = string.Empty;
        private string _pgksid = string.Empty;
        private string _pgksmc = string.Empty;
        private string _bzsm = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// A byte, so it holds only 0 to 255. It starts at the shared byte default.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Starts at the null-date default and changes only when a caller assigns last_modified; no
        /// setter in this class stamps it.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// LogId
        /// </summary>
        [DataMember]
        public string LogId
        {
            // Every property follows this pattern: the setter stores the value as given, with no
            // null, range or format check, and the getter returns it unchanged, so any validation
            // must happen before assignment.
            set { _rzid = value; }
            get { return _rzid; }
        }
        /// <summary>
        /// [DataMember] with no Name uses the property name as the serialized member name, so
        /// renaming a property changes the contract and breaks data written under the old name.
        /// Members with no Order are written alphabetically, so moving declarations here does not
        /// change the serialized order.
        /// </summary>
        [DataMember]
        /// <summary>
        /// OperatorId
        /// </summary>
        public string OperatorId
        {
            set { _czyid = value; }
            get { return _czyid; }
        }
        [DataMember]
        /// <summary>
        /// OperatorName
        /// </summary>
        public string OperatorName
        {
            set { _czyxm = value; }
            get { return _czyxm; }
        }
        /// <summary>
        /// RecordDate is separate from AssessmentDate and last_modified; setting one leaves the
        /// others unchanged.
        /// </summary>
        [DataMember]
        /// <summary>
        /// RecordDate
        /// </summary>
        public DateTime RecordDate
        {
            set { _rq = value; }
            get { return _rq; }
        }
        /// <summary>
        /// Serialized under the lower-case name status. This string is separate from the byte State
        /// property near the end, and setting either one leaves the other unchanged.
        /// </summary>
        [DataMember]
        /// <summary>
        /// status
        /// </summary>
        public string status
        {
            set { _status = value; }
            get { return _status; }
        }
        [DataMember]
        /// <summary>
        /// LogRemark
        /// </summary>
        public string LogRemark
        {
            set { _rzbz = value; }
            get { return _rzbz; }
        }
        /// <summary>
        /// PatientId is stored as free text with no format check. An empty string here may simply
        /// be the starting value, not an assigned one.
        /// </summary>
        [DataMember]
        /// <summary>
        /// PatientId
        /// </summary>
        public string PatientId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        /// <summary>
        /// AssessmentId is a plain string, so its uniqueness and format are not enforced here, and
        /// two instances may carry the same id.
        /// </summary>
        [DataMember]
        /// <summary>
        /// AssessmentId
        /// </summary>
        public string AssessmentId
        {
            set { _pgid = value; }
            get { return _pgid; }
        }
        [DataMember]
        /// <summary>
        /// CheckId
        /// </summary>
        public string CheckId
        {
            set { _ckid = value; }
            get { return _ckid; }
        }
        [DataMember]
        /// <summary>
        /// RiskGroupId
        /// </summary>
        public string RiskGroupId
        {
            set { _grid = value; }
            get { return _grid; }
        }
        [DataMember]
        /// <summary>
        /// BodyPosition
        /// </summary>
        public string BodyPosition
        {
            set { _sz = value; }
            get { return _sz; }
        }
        [DataMember]
        /// <summary>
        /// Condition
        /// </summary>
        public string Condition
        {
            set { _bq = value; }
            get { return _bq; }
        }
        [DataMember]
        /// <summary>
        /// ConsciousState
        /// </summary>
        public string ConsciousState
        {
            set { _qxzt = value; }
            get { return _qxzt; }
        }
        /// <summary>
        /// Quantity and QuantityAbnormal are independent fields: clearing or changing Quantity
        /// leaves the abnormal detail as it was, so callers must reset both when the finding
        /// changes. The same holds for the Fluid, OralCare, SkinCare and Diet pairs below.
        /// </summary>
        [DataMember]
        /// <summary>
        /// Quantity
        /// </summary>
        public string Quantity
        {
            set { _sl = value; }
            get { return _sl; }
        }
        [DataMember]
        /// <summary>
        /// QuantityAbnormal
        /// </summary>
        public string QuantityAbnormal
        {
            set { _sl_ycqk = value; }
            get { return _sl_ycqk; }
        }
        [DataMember]
        /// <summary>
        /// Fluid
        /// </summary>
        public string Fluid
        {
            set { _tl = value; }
            get { return _tl; }
        }
        [DataMember]
        /// <summary>
        /// FluidAbnormal
        /// </summary>
        public string FluidAbnormal
        {
            set { _tl_ycqk = value; }
            get { return _tl_ycqk; }
        }
        [DataMember]
        /// <summary>
        /// MobilityAbility
        /// </summary>
        public string MobilityAbility
        {
            set { _gtnl = value; }
            get { return _gtnl; }
        }
        [DataMember]
        /// <summary>
        /// SelfCareAbility
        /// </summary>
        public string SelfCareAbility
        {
            set { _ljnl = value; }
            get { return _ljnl; }
        }
        [DataMember]
        /// <summary>
        /// OralCare
        /// </summary>
        public string OralCare
        {
            set { _kq_nm = value; }
            get { return _kq_nm; }
        }
        [DataMember]
        /// <summary>
        /// OralCareAbnormal
        /// </summary>
        public string OralCareAbnormal
        {
            set { _kq_yc = value; }
            get { return _kq_yc; }
        }
        [DataMember]
        /// <summary>
        /// SkinCare
        /// </summary>
        public string SkinCare
        {
            set { _pf = value; }
            get { return _pf; }
        }
        [DataMember]
        /// <summary>
        /// SkinAbnormal
        /// </summary>
        public string SkinAbnormal
        {
            set { _pf_yc = value; }
            get { return _pf_yc; }
        }
        /// <summary>
        /// The site and range of a skin finding are kept apart from SkinAbnormal, and nothing here
        /// requires them to be empty when SkinAbnormal is empty.
        /// </summary>
        [DataMember]
        /// <summary>
        /// SkinAbnormalSite
        /// </summary>
        public string SkinAbnormalSite
        {
            set { _pf_yc_bw = value; }
            get { return _pf_yc_bw; }
        }
        [DataMember]
        /// <summary>
        /// SkinAbnormalRange
        /// </summary>
        public string SkinAbnormalRange
        {
            set { _pf_yc_fw = value; }
            get { return _pf_yc_fw; }
        }
        [DataMember]
        /// <summary>
        /// FallRiskCause
        /// </summary>
        public string FallRiskCause
        {
            set { _px_xb = value; }
            get { return _px_xb; }
        }
        [DataMember]
        /// <summary>
        /// FallRiskLevel
        /// </summary>
        public string FallRiskLevel
        {
            set { _px_db = value; }
            get { return _px_db; }
        }
        /// <summary>
        /// FallRiskScore is an int while FallRiskLevel is a string, and no code here derives the
        /// level from the score, so a caller that updates one must update the other.
        /// </summary>
        [DataMember]
        /// <summary>
        /// FallRiskScore
        /// </summary>
        public int FallRiskScore
        {
            set { _px_db_fx = value; }
            get { return _px_db_fx; }
        }
        [DataMember]
        /// <summary>
        /// Pain
        /// </summary>
        public string Pain
        {
            set { _tx = value; }
            get { return _tx; }
        }
        [DataMember]
        /// <summary>
        /// Diet
        /// </summary>
        public string Diet
        {
            set { _ysxg = value; }
            get { return _ysxg; }
        }
        [DataMember]
        /// <summary>
        /// DietBasic
        /// </summary>
        public string DietBasic
        {
            set { _ysxg_jj = value; }
            get { return _ysxg_jj; }
        }
        [DataMember]
        /// <summary>
        /// DietAbnormal
        /// </summary>
        public string DietAbnormal
        {
            set { _ysxg_yc = value; }
            get { return _ysxg_yc; }
        }
        [DataMember]
        /// <summary>
        /// HabitDetail
        /// </summary>
        public string HabitDetail
        {
            set { _shxg_xy = value; }
            get { return _shxg_xy; }
        }
        [DataMember]
        /// <summary>
        /// HabitDrinking
        /// </summary>
        public string HabitDrinking
        {
            set { _shxg_yj = value; }
            get { return _shxg_yj; }
        }
        [DataMember]
        /// <summary>
        /// HabitSleep
        /// </summary>
        public string HabitSleep
        {
            set { _shxg_sm = value; }
            get { return _shxg_sm; }
        }
        /// <summary>
        /// SleepDuration is a decimal, so fractional values are kept exactly as assigned. No range
        /// is enforced, and negative values are accepted.
        /// </summary>
        [DataMember]
        /// <summary>
        /// SleepDuration
        /// </summary>
        public decimal SleepDuration
        {
            set { _shxg_sm_xs = value; }
            get { return _shxg_sm_xs; }
        }
        [DataMember]
        /// <summary>
        /// SleepMedication
        /// </summary>
        public string SleepMedication
        {
            // SleepMedication and SleepMedicationName are stored separately, so a name can remain
            // after SleepMedication is changed.
            set { _shxg_sm_yw = value; }
            get { return _shxg_sm_yw; }
        }
        [DataMember]
        /// <summary>
        /// SleepMedicationName
        /// </summary>
        public string SleepMedicationName
        {
            set { _shxg_sm_yw_sm = value; }
            get { return _shxg_sm_yw_sm; }
        }
        [DataMember]
        /// <summary>
        /// NursingDemand
        /// </summary>
        public string NursingDemand
        {
            set { _jstd = value; }
            get { return _jstd; }
        }
        [DataMember]
        /// <summary>
        /// CareProblem
        /// </summary>
        public string CareProblem
        {
            set { _zjxy = value; }
            get { return _zjxy; }
        }
        [DataMember]
        /// <summary>
        /// CareProblemDetail
        /// </summary>
        public string CareProblemDetail
        {
            set { _zjxy_sm = value; }
            get { return _zjxy_sm; }
        }
        /// <summary>
        /// Height, Weight and Bmi are three independent decimals. Setting Height or Weight does not
        /// recompute Bmi, and Bmi is never checked against them, so a caller that changes either
        /// measurement must also assign Bmi.
        /// </summary>
        [DataMember]
        /// <summary>
        /// Height
        /// </summary>
        public decimal Height
        {
            set { _sc = value; }
            get { return _sc; }
        }
        [DataMember]
        /// <summary>
        /// Weight
        /// </summary>
        public decimal Weight
        {
            set { _tz = value; }
            get { return _tz; }
        }
        [DataMember]
        /// <summary>
        /// Bmi
        /// </summary>
        public decimal Bmi
        {
            set { _bmi = value; }
            get { return _bmi; }
        }
        /// <summary>
        /// SystolicPressure and DiastolicPressure are separate decimals, and no check relates one
        /// to the other.
        /// </summary>
        [DataMember]
        /// <summary>
        /// SystolicPressure
        /// </summary>
        public decimal SystolicPressure
        {
            set { _xy1 = value; }
            get { return _xy1; }
        }
        [DataMember]
        /// <summary>
        /// DiastolicPressure
        /// </summary>
        public decimal DiastolicPressure
        {
            set { _xy2 = value; }
            get { return _xy2; }
        }
        /// <summary>
        /// Pulse and HeartRate are stored in two fields; neither setter copies its value into the
        /// other.
        /// </summary>
        [DataMember]
        /// <summary>
        /// Pulse
        /// </summary>
        public decimal Pulse
        {
            set { _mb = value; }
            get { return _mb; }
        }
        [DataMember]
        /// <summary>
        /// BodyTemperature
        /// </summary>
        public decimal BodyTemperature
        {
            set { _tw = value; }
            get { return _tw; }
        }
        [DataMember]
        /// <summary>
        /// HeartRate
        /// </summary>
        public decimal HeartRate
        {
            set { _xl = value; }
            get { return _xl; }
        }
        [DataMember]
        /// <summary>
        /// AdmissionStatus
        /// </summary>
        public string AdmissionStatus
        {
            set { _ryxj = value; }
            get { return _ryxj; }
        }
        [DataMember]
        /// <summary>
        /// NursingLevel
        /// </summary>
        public string NursingLevel
        {
            set { _hljb = value; }
            get { return _hljb; }
        }
        /// <summary>
        /// pgysid is an id kept apart from the Assessor name, and nothing here checks that the two
        /// refer to the same person.
        /// </summary>
        [DataMember]
        /// <summary>
        /// pgysid
        /// </summary>
        public string pgysid
        {
            set { _pgysid = value; }
            get { return _pgysid; }
        }
        [DataMember]
        /// <summary>
        /// Assessor
        /// </summary>
        public string Assessor
        {
            set { _pgys = value; }
            get { return _pgys; }
        }
        /// <summary>
        /// AssessmentDate is a DateTime while AssessmentTime below is a string. The two are never
        /// combined here, so a caller that needs a full timestamp must merge them itself.
        /// </summary>
        [DataMember]
        /// <summary>
        /// AssessmentDate
        /// </summary>
        public DateTime AssessmentDate
        {
            set { _pgrq = value; }
            get { return _pgrq; }
        }
        [DataMember]
        /// <summary>
        /// AssessmentTime
        /// </summary>
        public string AssessmentTime
        {
            set { _pgsd = value; }
            get { return _pgsd; }
        }
        /// <summary>
        /// Department id and name are stored separately and are not looked up against each other.
        /// </summary>
        [DataMember]
        /// <summary>
        /// AssessmentDepartmentId
        /// </summary>
        public string AssessmentDepartmentId
        {
            set { _pgksid = value; }
            get { return _pgksid; }
        }
        [DataMember]
        /// <summary>
        /// AssessmentDepartmentName
        /// </summary>
        public string AssessmentDepartmentName
        {
            set { _pgksmc = value; }
            get { return _pgksmc; }
        }
        [DataMember]
        /// <summary>
        /// Remark
        /// </summary>
        public string Remark
        {
            set { _bzsm = value; }
            get { return _bzsm; }
        }
        /// <summary>
        /// UnitId is a plain string that also appears on NursingRecordEntry; this class neither
        /// filters nor checks it.
        /// </summary>
        [DataMember]
        /// <summary>
        /// UnitId
        /// </summary>
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// Assigning an int to State needs a cast. In an unchecked context (byte)256 becomes 0, and
        /// in a checked context the same cast throws OverflowException.
        /// </summary>
        [DataMember]
        /// <summary>
        /// State
        /// </summary>
        public byte State
        {
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// Serialized under the lower-case name last_modified. Because no setter updates it, the
        /// caller that saves a change must set it explicitly if it is meant to track that change.
        /// </summary>
        [DataMember]
        /// <summary>
        /// last_modified
        /// </summary>
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
    }
}
