/*
 * Carries one physical exam entry as a data contract serialized under the name PhysicalExamRecord.
 * It holds vital signs and body measurements, exam text from doctors, person, unit, area and
 * community identifiers, a set of boolean flags, and create, update and delete audit values.
 * Private fields start from DefaultValue constants, string.Empty or false. Every [DataMember]
 * property reads and writes exactly one field with no checks. Values are not linked, so
 * BodyMassIndex, IsElderly and each id-and-name pair hold whatever the caller set.
 */
namespace Database
{
    using eroStandComm;
    using System;
    using System.Runtime.Serialization;

    /// <summary>
    /// Name fixes the contract name at PhysicalExamRecord regardless of the class name. The class
    /// can be renamed without changing serialized data, but editing this string breaks
    /// compatibility with data written under the old name.
    /// </summary>
    [DataContract(Name = "PhysicalExamRecord")]
    public class PhysicalExamRecord3
    {
        /// <summary>
        /// _bbh backs ReportVersion, which is a DateTime rather than a counter, and it starts at
        /// the same null-date constant as the other dates.
        /// </summary>
        private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        private string _cjczyxm = string.Empty;
        /// <summary>
        /// Pulse and respiration use int while blood pressure uses byte, so these two can hold
        /// negative or very large values that the pressure fields cannot.
        /// </summary>
        private int _ybzk_hx = DefaultValue.DefaultValueForInt;
        private int _ybzk_ml = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Measurements are decimal, which keeps a value such as 1.75 exact; this class enforces no
        /// unit or scale.
        /// </summary>
        private decimal _ybzk_sg = DefaultValue.DefaultValueForDecimal;
        private decimal _ybzk_tw = DefaultValue.DefaultValueForDecimal;
        private decimal _ybzk_tz = DefaultValue.DefaultValueForDecimal;
        private decimal _ybzk_tzzs = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Systolic values sit in _ybzk_xy_z1 and _ybzk_xy_z2, and diastolic values sit in
        /// _ybzk_xy_y1 and _ybzk_xy_y2 further down. All four are bytes, so each reading is limited
        /// to 0 to 255, and an unchecked (byte)260 would store 4.
        /// </summary>
        private byte _ybzk_xy_z1 = DefaultValue.DefaultValueForByte;
        private byte _ybzk_xy_z2 = DefaultValue.DefaultValueForByte;
        private decimal _ybzk_yw = DefaultValue.DefaultValueForDecimal;
        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        private string _gxczyxm = string.Empty;
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// bool fields with no initializer, here and at _lnr, _sd, _tb_ysc and _xd, start false.
        /// DataContractSerializer also leaves them false when a member is missing from input.
        /// </summary>
        private bool _jw_sc;
        private string _dabh = string.Empty;
        private string _dwid = string.Empty;
        private string _grid = string.Empty;
        private bool _lnr;
        /// <summary>
        /// As with the other fields, DataContractSerializer skips this initializer, so a
        /// deserialized object that lacks the member holds DateTime.MinValue here instead.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private byte _nl = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Ids and display names are kept in separate fields for the exam unit, registration area,
        /// work area and work unit. Nothing keeps a name in step with its id, so changing one means
        /// setting both.
        /// </summary>
        private string _tjdwid = string.Empty;
        private string _tjdwmc = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private bool _sd;
        private string _sjid = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private bool _tb_ysc;
        private string _xm = string.Empty;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        /// <summary>
        /// Three free-text fields back HealthAssessment, HealthGuidance and RiskFactorControl, with
        /// no length limit or format here.
        /// </summary>
        private string _jkpj = string.Empty;
        private string _jkzd = string.Empty;
        private string _wxyskz = string.Empty;
        private byte _ybzk_xy_y1 = DefaultValue.DefaultValueForByte;
        private byte _ybzk_xy_y2 = DefaultValue.DefaultValueForByte;
        private string _zjys = string.Empty;
        private string _zrys = string.Empty;
        private bool _xd;
        private decimal _zlwzl = DefaultValue.DefaultValueForDecimal;
        private string _hkd_dqid = string.Empty;
        private string _hkd_dqfhmc = string.Empty;
        private string _gsd_dqid = string.Empty;
        private string _gsd_dqfhmc = string.Empty;
        private string _gsdwid = string.Empty;
        private string _gsdwmc = string.Empty;
        private string _jqid = string.Empty;

        /// <summary>
        /// From here on, each property is a bare pass-through to one field. It stores any value,
        /// including null strings, with no validation or change notification.
        /// </summary>
        [DataMember]
        public string FileNumber
        {
            get
            {
                return this._dabh;
            }
            set
            {
                this._dabh = value;
            }
        }

        [DataMember]
        public string UnitId
        {
            get
            {
                return this._dwid;
            }
            set
            {
                this._dwid = value;
            }
        }

        [DataMember]
        public string PersonId
        {
            get
            {
                return this._grid;
            }
            set
            {
                this._grid = value;
            }
        }

        /// <summary>
        /// IsElderly is stored, not worked out from Age, so the two can disagree unless the caller
        /// sets both.
        /// </summary>
        [DataMember]
        public bool IsElderly
        {
            get
            {
                return this._lnr;
            }
            set
            {
                this._lnr = value;
            }
        }

        /// <summary>
        /// The lower-case name is also the serialized member name, so respelling it changes the
        /// wire format.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return this._last_modified;
            }
            set
            {
                this._last_modified = value;
            }
        }

        [DataMember]
        public byte Age
        {
            get
            {
                return this._nl;
            }
            set
            {
                this._nl = value;
            }
        }

        [DataMember]
        public string ExamUnitId
        {
            get
            {
                return this._tjdwid;
            }
            set
            {
                this._tjdwid = value;
            }
        }

        [DataMember]
        public string ExamUnitName
        {
            get
            {
                return this._tjdwmc;
            }
            set
            {
                this._tjdwmc = value;
            }
        }

        /// <summary>
        /// Status is a raw byte with no meaning assigned here; any value from 0 to 255 is accepted.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get
            {
                return this._zt;
            }
            set
            {
                this._zt = value;
            }
        }

        [DataMember]
        public bool HasSdFlag
        {
            get
            {
                return this._sd;
            }
            set
            {
                this._sd = value;
            }
        }

        [DataMember]
        public string ReportId
        {
            get
            {
                return this._sjid;
            }
            set
            {
                this._sjid = value;
            }
        }

        [DataMember]
        public DateTime ExamDate
        {
            get
            {
                return this._rq;
            }
            set
            {
                this._rq = value;
            }
        }

        /// <summary>
        /// IsSynced is a plain flag; setting it starts no sync and changes no other field.
        /// </summary>
        [DataMember]
        public bool IsSynced
        {
            get
            {
                return this._tb_ysc;
            }
            set
            {
                this._tb_ysc = value;
            }
        }

        /// <summary>
        /// PersonName is stored alongside PersonId, and nothing keeps the two consistent.
        /// </summary>
        [DataMember]
        public string PersonName
        {
            get
            {
                return this._xm;
            }
            set
            {
                this._xm = value;
            }
        }

        [DataMember]
        public string DeletedById
        {
            get
            {
                return this._scczyid;
            }
            set
            {
                this._scczyid = value;
            }
        }

        [DataMember]
        public string DeletedByName
        {
            get
            {
                return this._scczyxm;
            }
            set
            {
                this._scczyxm = value;
            }
        }

        [DataMember]
        public string HealthAssessment
        {
            get
            {
                return this._jkpj;
            }
            set
            {
                this._jkpj = value;
            }
        }

        [DataMember]
        public string HealthGuidance
        {
            get
            {
                return this._jkzd;
            }
            set
            {
                this._jkzd = value;
            }
        }

        [DataMember]
        public string RiskFactorControl
        {
            get
            {
                return this._wxyskz;
            }
            set
            {
                this._wxyskz = value;
            }
        }

        /// <summary>
        /// The two diastolic readings are independent bytes; no average or pairing with the
        /// systolic readings is computed here.
        /// </summary>
        [DataMember]
        public byte DiastolicBloodPressure1
        {
            get
            {
                return this._ybzk_xy_y1;
            }
            set
            {
                this._ybzk_xy_y1 = value;
            }
        }

        [DataMember]
        public byte DiastolicBloodPressure2
        {
            get
            {
                return this._ybzk_xy_y2;
            }
            set
            {
                this._ybzk_xy_y2 = value;
            }
        }

        [DataMember]
        public string ExamDoctor
        {
            get
            {
                return this._zjys;
            }
            set
            {
                this._zjys = value;
            }
        }

        [DataMember]
        public string ResponsibleDoctor
        {
            get
            {
                return this._zrys;
            }
            set
            {
                this._zrys = value;
            }
        }

        [DataMember]
        public bool HasXdFlag
        {
            get
            {
                return this._xd;
            }
            set
            {
                this._xd = value;
            }
        }

        /// <summary>
        /// CumulativeWeight is a decimal kept apart from Weight; neither setter updates the other.
        /// </summary>
        [DataMember]
        public decimal CumulativeWeight
        {
            get
            {
                return this._zlwzl;
            }
            set
            {
                this._zlwzl = value;
            }
        }

        [DataMember]
        public string RegistrationAreaId
        {
            get
            {
                return this._hkd_dqid;
            }
            set
            {
                this._hkd_dqid = value;
            }
        }

        [DataMember]
        public string RegistrationAreaName
        {
            get
            {
                return this._hkd_dqfhmc;
            }
            set
            {
                this._hkd_dqfhmc = value;
            }
        }

        [DataMember]
        public string WorkAreaId
        {
            get
            {
                return this._gsd_dqid;
            }
            set
            {
                this._gsd_dqid = value;
            }
        }

        [DataMember]
        public string WorkAreaName
        {
            get
            {
                return this._gsd_dqfhmc;
            }
            set
            {
                this._gsd_dqfhmc = value;
            }
        }

        [DataMember]
        public string WorkUnitId
        {
            get
            {
                return this._gsdwid;
            }
            set
            {
                this._gsdwid = value;
            }
        }

        [DataMember]
        public string WorkUnitName
        {
            get
            {
                return this._gsdwmc;
            }
            set
            {
                this._gsdwmc = value;
            }
        }

        [DataMember]
        public string CommunityId
        {
            get
            {
                return this._jqid;
            }
            set
            {
                this._jqid = value;
            }
        }

        /// <summary>
        /// ReportVersion carries a DateTime, so comparing versions means comparing dates; an unset
        /// version holds the null-date constant.
        /// </summary>
        [DataMember]
        public DateTime ReportVersion
        {
            get
            {
                return this._bbh;
            }
            set
            {
                this._bbh = value;
            }
        }

        /// <summary>
        /// CreatedDate, CreatedByName, UpdatedDate and UpdatedByName are separate values; setting a
        /// name does not stamp a date.
        /// </summary>
        [DataMember]
        public DateTime CreatedDate
        {
            get
            {
                return this._cjrq;
            }
            set
            {
                this._cjrq = value;
            }
        }

        [DataMember]
        public string CreatedByName
        {
            get
            {
                return this._cjczyxm;
            }
            set
            {
                this._cjczyxm = value;
            }
        }

        [DataMember]
        public DateTime UpdatedDate
        {
            get
            {
                return this._gxrq;
            }
            set
            {
                this._gxrq = value;
            }
        }

        [DataMember]
        public string UpdatedByName
        {
            get
            {
                return this._gxczyxm;
            }
            set
            {
                this._gxczyxm = value;
            }
        }

        /// <summary>
        /// DeletedDate only records the delete time; it does not change Status or any other field.
        /// </summary>
        [DataMember]
        public DateTime DeletedDate
        {
            get
            {
                return this._scrq;
            }
            set
            {
                this._scrq = value;
            }
        }

        [DataMember]
        public decimal BodyTemperature
        {
            get
            {
                return this._ybzk_tw;
            }
            set
            {
                this._ybzk_tw = value;
            }
        }

        /// <summary>
        /// WaistCircumference shares its name with the property on ElderlyAssessmentRecord, but it
        /// is a separate field on a separate contract, and nothing copies values between them.
        /// </summary>
        [DataMember]
        public decimal WaistCircumference
        {
            get
            {
                return this._ybzk_yw;
            }
            set
            {
                this._ybzk_yw = value;
            }
        }

        /// <summary>
        /// Pulse and RespirationRate are int, so unlike the byte fields they accept negative
        /// numbers; no range check is made.
        /// </summary>
        [DataMember]
        public int Pulse
        {
            get
            {
                return this._ybzk_ml;
            }
            set
            {
                this._ybzk_ml = value;
            }
        }

        [DataMember]
        public int RespirationRate
        {
            get
            {
                return this._ybzk_hx;
            }
            set
            {
                this._ybzk_hx = value;
            }
        }

        /// <summary>
        /// The systolic readings are two bytes like the diastolic pair, and no comparison between
        /// the pairs is made.
        /// </summary>
        [DataMember]
        public byte SystolicBloodPressure1
        {
            get
            {
                return this._ybzk_xy_z1;
            }
            set
            {
                this._ybzk_xy_z1 = value;
            }
        }

        [DataMember]
        public byte SystolicBloodPressure2
        {
            get
            {
                return this._ybzk_xy_z2;
            }
            set
            {
                this._ybzk_xy_z2 = value;
            }
        }

        [DataMember]
        public decimal Height
        {
            get
            {
                return this._ybzk_sg;
            }
            set
            {
                this._ybzk_sg = value;
            }
        }

        [DataMember]
        public decimal Weight
        {
            get
            {
                return this._ybzk_tz;
            }
            set
            {
                this._ybzk_tz = value;
            }
        }

        /// <summary>
        /// BodyMassIndex is not recomputed when Height or Weight changes. Whoever sets those must
        /// set this too, or it keeps the old value.
        /// </summary>
        [DataMember]
        public decimal BodyMassIndex
        {
            get
            {
                return this._ybzk_tzzs;
            }
            set
            {
                this._ybzk_tzzs = value;
            }
        }

        /// <summary>
        /// HasJwScFlag is a plain bool with no link to the other flags, and it starts false.
        /// </summary>
        [DataMember]
        public bool HasJwScFlag
        {
            get
            {
                return this._jw_sc;
            }
            set
            {
                this._jw_sc = value;
            }
        }
    }
}
