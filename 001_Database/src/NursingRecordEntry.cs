/*
 * Holds one nursing record as a data contract whose private fields are exposed through public
 * get/set properties marked [DataMember], so the data contract serializer reads and writes them by
 * property name. Properties only store and return values; no member validates input, converts
 * units or links one value to another. The leading log members and the trailing UnitId, State and
 * last_modified match NursingAssessmentEntry. The body holds vital signs and symptoms, plus
 * respiratory, safety, care and excretion entries, as strings, decimals and bytes.
 */
using System;
using System.Runtime.Serialization;
namespace Database
{
    /// <summary>
    /// 护理记录
    /// </summary>
    [DataContractAttribute]
    public  class NursingRecordEntry
    {
        /// <summary>
        /// The empty public constructor leaves all setup to the field initializers, which run on
        /// new. The data contract serializer skips both when it deserializes, so members absent
        /// from the input stay at default(T), such as null for strings.
        /// </summary>
        public NursingRecordEntry()
        { }

        /// <summary>
        /// String fields start as string.Empty, and DateTime fields start at
        /// eroStandComm.DefaultValue.DefaultValueForNullDate, so an unset date must be detected by
        /// comparing with that constant.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _hlid = string.Empty;
        private string _etid = string.Empty;
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        private DateTime _hlsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _hlsj_xc = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _hlksid = string.Empty;
        private string _hlksmc = string.Empty;
        private string _hlr = string.Empty;
        private string _hlrid = string.Empty;
        private decimal _tz_tw = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// PulseRate and RespirationRate are bytes limited to 0 to 255. In an unchecked context
        /// (byte)300 stores 44 (300 minus 256), while a checked context throws OverflowException,
        /// so callers converting from wider types should range-check first.
        /// </summary>
        private byte _tz_mb = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _tz_hx = eroStandComm.DefaultValue.DefaultValueForByte;
        private decimal _tz_xyhl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _tz_tz = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _zz_fy = string.Empty;
        private string _zz_ks = string.Empty;
        private string _zz_jzl = string.Empty;
        private string _zz_pf = string.Empty;
        private string _zz_jb = string.Empty;
        private string _zz_tb = string.Empty;
        private string _zz_szwn = string.Empty;
        private string _hx_yl = string.Empty;
        /// <summary>
        /// Flow and suction volume are decimals stored beside their string descriptions, and
        /// nothing here requires a volume only when suction is recorded.
        /// </summary>
        private decimal _hx_yl_ll = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _hx_xt = string.Empty;
        private decimal _hx_xt_l = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _hx_xt_xz = string.Empty;
        private string _hx_whpb = string.Empty;
        private string _aq_sy = string.Empty;
        private string _aq_sy_pg = string.Empty;
        private string _aq_wdpg = string.Empty;
        private string _aq_gdpg = string.Empty;
        private decimal _aq_wxwd = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _hl_fs = string.Empty;
        private string _hl_pfhl = string.Empty;
        private string _hl_kqhl = string.Empty;
        private string _hl_ybhl = string.Empty;
        private string _hl_qbhl = string.Empty;
        private string _hl_tbhl = string.Empty;
        private string _hl_my = string.Empty;
        private string _wyfs = string.Empty;
        /// <summary>
        /// The three count fields (excretion, urine and stool) are bytes, so converting values
        /// above 255 into them wraps or throws as for the vital-sign bytes. The amount beside them
        /// is a decimal.
        /// </summary>
        private byte _cn_cs = eroStandComm.DefaultValue.DefaultValueForByte;
        private decimal _cn_liang = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private byte _xb_cs = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _db_cs = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _db_xz = string.Empty;
        private string _hl_bzsm = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Starts at the null-date default and changes only by explicit assignment.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Serialized under the property name, so renaming changes the contract. Members with no
        /// Order are written alphabetically, whatever their declaration order.
        /// </summary>
        [DataMember]
        public string LogId
        {
            set { _rzid = value; }
            get { return _rzid; }
        }
        [DataMember]
        public string OperatorId
        {
            set { _czyid = value; }
            get { return _czyid; }
        }
        [DataMember]
        public string OperatorName
        {
            set { _czyxm = value; }
            get { return _czyxm; }
        }
        /// <summary>
        /// RecordDate is independent of NursingTime; setting the nursing time does not touch it.
        /// </summary>
        [DataMember]
        public DateTime RecordDate
        {
            set { _rq = value; }
            get { return _rq; }
        }
        [DataMember]
        public string status
        {
            // Serialized as lower-case status. It is separate from the byte State property, and
            // neither updates the other.
            set { _status = value; }
            get { return _status; }
        }
        [DataMember]
        public string LogRemark
        {
            set { _rzbz = value; }
            get { return _rzbz; }
        }
        [DataMember]
        public string PatientId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        /// <summary>
        /// NursingRecordId and PatientId are free strings; neither uniqueness nor a link to an
        /// existing patient is checked here.
        /// </summary>
        [DataMember]
        public string NursingRecordId
        {
            set { _hlid = value; }
            get { return _hlid; }
        }
        /// <summary>
        /// InfantId sits alongside PatientId. The two are independent, and either may be empty.
        /// </summary>
        [DataMember]
        public string InfantId
        {
            set { _etid = value; }
            get { return _etid; }
        }
        [DataMember]
        public string PrintSheet
        {
            set { _dyb = value; }
            get { return _dyb; }
        }
        /// <summary>
        /// dybid is serialized under that lower-case name and is not checked against PrintSheet.
        /// </summary>
        [DataMember]
        public string dybid
        {
            set { _dybid = value; }
            get { return _dybid; }
        }
        /// <summary>
        /// NursingTime and NextNursingTime are separate DateTime values, and nothing enforces that
        /// the next time falls after the current one.
        /// </summary>
        [DataMember]
        public DateTime NursingTime
        {
            set { _hlsj = value; }
            get { return _hlsj; }
        }
        [DataMember]
        public DateTime NextNursingTime
        {
            set { _hlsj_xc = value; }
            get { return _hlsj_xc; }
        }
        /// <summary>
        /// hlksid is not checked against DepartmentName, nor hlrid against Nurse, so the caller
        /// must keep each pair matching.
        /// </summary>
        [DataMember]
        public string hlksid
        {
            set { _hlksid = value; }
            get { return _hlksid; }
        }
        [DataMember]
        public string DepartmentName
        {
            set { _hlksmc = value; }
            get { return _hlksmc; }
        }
        [DataMember]
        public string Nurse
        {
            set { _hlr = value; }
            get { return _hlr; }
        }
        [DataMember]
        public string hlrid
        {
            set { _hlrid = value; }
            get { return _hlrid; }
        }
        [DataMember]
        public decimal BodyTemperature
        {
            set { _tz_tw = value; }
            get { return _tz_tw; }
        }
        [DataMember]
        public byte PulseRate
        {
            set { _tz_mb = value; }
            get { return _tz_mb; }
        }
        [DataMember]
        public byte RespirationRate
        {
            set { _tz_hx = value; }
            get { return _tz_hx; }
        }
        /// <summary>
        /// OxygenSaturation and Weight are decimals with no range check, so any value a caller
        /// assigns is stored.
        /// </summary>
        [DataMember]
        public decimal OxygenSaturation
        {
            set { _tz_xyhl = value; }
            get { return _tz_xyhl; }
        }
        [DataMember]
        public decimal Weight
        {
            set { _tz_tz = value; }
            get { return _tz_tz; }
        }
        [DataMember]
        public string SymptomFever
        {
            set { _zz_fy = value; }
            get { return _zz_fy; }
        }
        [DataMember]
        public string SymptomOnset
        {
            set { _zz_ks = value; }
            get { return _zz_ks; }
        }
        [DataMember]
        public string SymptomDosage
        {
            set { _zz_jzl = value; }
            get { return _zz_jzl; }
        }
        [DataMember]
        public string SymptomSkin
        {
            set { _zz_pf = value; }
            get { return _zz_pf; }
        }
        [DataMember]
        public string SymptomDisease
        {
            set { _zz_jb = value; }
            get { return _zz_jb; }
        }
        [DataMember]
        public string SymptomBowel
        {
            set { _zz_tb = value; }
            get { return _zz_tb; }
        }
        [DataMember]
        public string SymptomConsciousness
        {
            set { _zz_szwn = value; }
            get { return _zz_szwn; }
        }
        [DataMember]
        public string RespiratoryPressure
        {
            set { _hx_yl = value; }
            get { return _hx_yl; }
        }
        [DataMember]
        public decimal RespiratoryFlow
        {
            set { _hx_yl_ll = value; }
            get { return _hx_yl_ll; }
        }
        [DataMember]
        public string RespiratorySuction
        {
            set { _hx_xt = value; }
            get { return _hx_xt; }
        }
        [DataMember]
        public decimal SuctionVolume
        {
            set { _hx_xt_l = value; }
            get { return _hx_xt_l; }
        }
        [DataMember]
        public string SuctionType
        {
            set { _hx_xt_xz = value; }
            get { return _hx_xt_xz; }
        }
        [DataMember]
        public string RespiratoryMaintenance
        {
            set { _hx_whpb = value; }
            get { return _hx_whpb; }
        }
        [DataMember]
        public string SafetyUse
        {
            set { _aq_sy = value; }
            get { return _aq_sy; }
        }
        [DataMember]
        public string SafetyRiskAssessment
        {
            set { _aq_sy_pg = value; }
            get { return _aq_sy_pg; }
        }
        [DataMember]
        public string SafetyFallRisk
        {
            set { _aq_wdpg = value; }
            get { return _aq_wdpg; }
        }
        [DataMember]
        public string SafetyRestraint
        {
            set { _aq_gdpg = value; }
            get { return _aq_gdpg; }
        }
        /// <summary>
        /// SafetyRiskScore is a decimal here, whereas NursingAssessmentEntry.FallRiskScore is an
        /// int, so copying a score between the two classes needs an explicit conversion.
        /// </summary>
        [DataMember]
        public decimal SafetyRiskScore
        {
            set { _aq_wxwd = value; }
            get { return _aq_wxwd; }
        }
        [DataMember]
        public string NursingMethod
        {
            set { _hl_fs = value; }
            get { return _hl_fs; }
        }
        /// <summary>
        /// The care entries from NursingMethod to EyeNursing are free strings, each set on its own;
        /// none implies or clears another.
        /// </summary>
        [DataMember]
        public string SkinNursing
        {
            set { _hl_pfhl = value; }
            get { return _hl_pfhl; }
        }
        [DataMember]
        public string OralNursing
        {
            set { _hl_kqhl = value; }
            get { return _hl_kqhl; }
        }
        [DataMember]
        public string DietNursing
        {
            set { _hl_ybhl = value; }
            get { return _hl_ybhl; }
        }
        [DataMember]
        public string BathNursing
        {
            set { _hl_qbhl = value; }
            get { return _hl_qbhl; }
        }
        [DataMember]
        public string TubeNursing
        {
            set { _hl_tbhl = value; }
            get { return _hl_tbhl; }
        }
        [DataMember]
        public string EyeNursing
        {
            set { _hl_my = value; }
            get { return _hl_my; }
        }
        [DataMember]
        public string ExcretionMethod
        {
            set { _wyfs = value; }
            get { return _wyfs; }
        }
        /// <summary>
        /// ExcretionCount, UrineCount and StoolCount are stored separately, and no setter sums or
        /// cross-checks them.
        /// </summary>
        [DataMember]
        public byte ExcretionCount
        {
            set { _cn_cs = value; }
            get { return _cn_cs; }
        }
        /// <summary>
        /// cn_liang keeps its lower-case serialized name. It is a decimal, so it is not limited to
        /// 0 to 255 like the byte counts.
        /// </summary>
        [DataMember]
        public decimal cn_liang
        {
            set { _cn_liang = value; }
            get { return _cn_liang; }
        }
        [DataMember]
        public byte UrineCount
        {
            set { _xb_cs = value; }
            get { return _xb_cs; }
        }
        [DataMember]
        public byte StoolCount
        {
            set { _db_cs = value; }
            get { return _db_cs; }
        }
        [DataMember]
        public string StoolProperty
        {
            set { _db_xz = value; }
            get { return _db_xz; }
        }
        /// <summary>
        /// NursingRemark is separate from LogRemark; each keeps only what is assigned to it.
        /// </summary>
        [DataMember]
        public string NursingRemark
        {
            set { _hl_bzsm = value; }
            get { return _hl_bzsm; }
        }
        /// <summary>
        /// Shared in shape with NursingAssessmentEntry.UnitId and stored as given.
        /// </summary>
        [DataMember]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// State is a byte, so converting values above 255 into it wraps or throws as described for
        /// PulseRate.
        /// </summary>
        [DataMember]
        public byte State
        {
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// The caller must assign last_modified when saving, because no property setter here
        /// changes it as a side effect.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }

    }
}
