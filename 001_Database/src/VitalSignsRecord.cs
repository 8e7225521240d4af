/*
 * Holds one set of measurement readings as a serializable set of values, one private field per
 * [DataMember] property, with accessors that only store and return. Numeric readings are split
 * between int fields and decimal fields, beside free-text strings, several DateTime fields and one
 * bool. It shares the log-header and trailing members with the other entities by copy, not
 * inheritance. No member enforces ranges, ordering between related values, or consistency between
 * a flag and the values it accompanies.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 数据实体类 VitalSignsRecord
    /// </summary>
    [DataContract]
    public class VitalSignsRecord
    {
        /// <summary>
        /// String fields start empty, so a new instance yields no null strings until a caller
        /// assigns null.
        /// </summary>
        private string _rzid = string.Empty;

        private string _czyid = string.Empty;

        private string _czyxm = string.Empty;

        /// <summary>
        /// Each DateTime here starts at DefaultValue.DefaultValueForNullDate, because the type
        /// cannot hold null. Compare with that member to detect a date that was never assigned.
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;

        private string _status = string.Empty;

        private string _rzbz = string.Empty;

        private string _yhid = string.Empty;

        private string _ccid = string.Empty;

        private string _ckid = string.Empty;

        private string _grid = string.Empty;

        private string _ccmc = string.Empty;

        private DateTime _kssj = DefaultValue.DefaultValueForNullDate;

        private string _ksbz = string.Empty;

        /// <summary>
        /// Decimal fields keep base-10 values exactly, so a reading like 36.6 is stored without the
        /// binary rounding a double would add.
        /// </summary>
        private decimal _xy1 = DefaultValue.DefaultValueForDecimal;

        private decimal _xy2 = DefaultValue.DefaultValueForDecimal;

        /// <summary>
        /// Int fields hold whole numbers only. Assigning a decimal needs an explicit cast, which
        /// truncates toward zero, for example (int)72.9m gives 72.
        /// </summary>
        private int _mb = DefaultValue.DefaultValueForInt;

        private int _hx = DefaultValue.DefaultValueForInt;

        private decimal _tw = DefaultValue.DefaultValueForDecimal;

        private decimal _spo = DefaultValue.DefaultValueForDecimal;

        private int _ttpf = DefaultValue.DefaultValueForInt;

        private int _gscxsj = DefaultValue.DefaultValueForInt;

        private string _gsjxsj = string.Empty;

        private string _gsqd = string.Empty;

        private string _gj_zd = string.Empty;

        private decimal _gk_dx = DefaultValue.DefaultValueForDecimal;

        private decimal _gg = DefaultValue.DefaultValueForDecimal;

        private string _xlgd = string.Empty;

        private string _tm = string.Empty;

        private DateTime _tm_pmsj = DefaultValue.DefaultValueForNullDate;

        private string _tm_pmfs = string.Empty;

        private string _tm_jcfs = string.Empty;

        /// <summary>
        /// The bool is independent of _ccs_ld and _ccs_ds. Setting IsMeasured to false does not
        /// clear LyingValue or StandingValue.
        /// </summary>
        private bool _ccs = false;

        private decimal _ccs_ld = DefaultValue.DefaultValueForDecimal;

        private decimal _ccs_ds = DefaultValue.DefaultValueForDecimal;

        private string _pgcyqk = string.Empty;

        private decimal _cxl = DefaultValue.DefaultValueForDecimal;

        private string _hypfzb = string.Empty;

        private string _bfz = string.Empty;

        private string _hbz = string.Empty;

        private string _gcjcz = string.Empty;

        private DateTime _jlsj = DefaultValue.DefaultValueForNullDate;

        private string _jlr = string.Empty;

        private string _jlrid = string.Empty;

        private string _dwid = string.Empty;

        private byte _zt = DefaultValue.DefaultValueForByte;

        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        ///构造函数
        /// </summary>
        public VitalSignsRecord()
        {
        }

        /// <summary>
        /// Without Order, DataContractSerializer writes members in ordinal alphabetical order, so
        /// last_modified and status follow every capitalized name. Renaming or adding a property
        /// moves elements, and an order-sensitive reader drops those that arrive out of place.
        /// </summary>
        [DataMember]
        public string LogId
        {
            get
            {
                return _rzid;
            }
            set { _rzid = value; }
        }

        /// <summary>
        /// DataContractSerializer creates instances without running the constructor or
        /// initializers. A missing int or decimal member therefore arrives as 0, a missing string
        /// as null, and a missing date as default(DateTime), any of which may differ from the
        /// DefaultValue members used above.
        /// </summary>
        [DataMember]
        public string OperatorId
        {
            get
            {
                return _czyid;
            }
            set { _czyid = value; }
        }

        [DataMember]
        public string OperatorName
        {
            get
            {
                return _czyxm;
            }
            set { _czyxm = value; }
        }

        [DataMember]
        public DateTime LogDate
        {
            get
            {
                return _rq;
            }
            set { _rq = value; }
        }

        [DataMember]
        public string status
        {
            get
            {
                return _status;
            }
            set { _status = value; }
        }

        [DataMember]
        public string LogRemark
        {
            get
            {
                return _rzbz;
            }
            set { _rzbz = value; }
        }

        [DataMember]
        public string UserId
        {
            get
            {
                return _yhid;
            }
            set { _yhid = value; }
        }

        [DataMember]
        public string MeasureId
        {
            get
            {
                return _ccid;
            }
            set { _ccid = value; }
        }

        [DataMember]
        public string InspectionId
        {
            get
            {
                return _ckid;
            }
            set { _ckid = value; }
        }

        [DataMember]
        public string GroupId
        {
            get
            {
                return _grid;
            }
            set { _grid = value; }
        }

        [DataMember]
        public string MeasureName
        {
            get
            {
                return _ccmc;
            }
            set { _ccmc = value; }
        }

        /// <summary>
        /// StartTime, MeasureEndTime and RecordTime are set separately. Nothing checks that an end
        /// comes after a start.
        /// </summary>
        [DataMember]
        public DateTime StartTime
        {
            get
            {
                return _kssj;
            }
            set { _kssj = value; }
        }

        [DataMember]
        public string StartRemark
        {
            get
            {
                return _ksbz;
            }
            set { _ksbz = value; }
        }

        /// <summary>
        /// No check ties the two ends of the range together, so RangeLow 90 with RangeHigh 60 is
        /// accepted as given.
        /// </summary>
        [DataMember]
        public decimal RangeLow
        {
            get
            {
                return _xy1;
            }
            set { _xy1 = value; }
        }

        [DataMember]
        public decimal RangeHigh
        {
            get
            {
                return _xy2;
            }
            set { _xy2 = value; }
        }

        /// <summary>
        /// Any int is accepted, including negative values. A pulse of -5 or 0 is stored unchanged.
        /// </summary>
        [DataMember]
        public int PulseRate
        {
            get
            {
                return _mb;
            }
            set { _mb = value; }
        }

        [DataMember]
        public int RespirationRate
        {
            get
            {
                return _hx;
            }
            set { _hx = value; }
        }

        [DataMember]
        public decimal Temperature
        {
            get
            {
                return _tw;
            }
            set { _tw = value; }
        }

        /// <summary>
        /// Stored as given with no bounds, so 101 or -1 passes through untouched.
        /// </summary>
        [DataMember]
        public decimal OxygenSaturation
        {
            get
            {
                return _spo;
            }
            set { _spo = value; }
        }

        /// <summary>
        /// TotalScore is stored, not computed from the other readings. Changing a reading leaves it
        /// as it was.
        /// </summary>
        [DataMember]
        public int TotalScore
        {
            get
            {
                return _ttpf;
            }
            set { _ttpf = value; }
        }

        /// <summary>
        /// An int, while ReportDetail and ReportChannel are strings. The three are set
        /// independently.
        /// </summary>
        [DataMember]
        public int ReportTime
        {
            get
            {
                return _gscxsj;
            }
            set { _gscxsj = value; }
        }

        [DataMember]
        public string ReportDetail
        {
            get
            {
                return _gsjxsj;
            }
            set { _gsjxsj = value; }
        }

        [DataMember]
        public string ReportChannel
        {
            get
            {
                return _gsqd;
            }
            set { _gsqd = value; }
        }

        [DataMember]
        public string AlarmItem
        {
            get
            {
                return _gj_zd;
            }
            set { _gj_zd = value; }
        }

        /// <summary>
        /// HighLimit is not compared with RangeHigh or any other reading. Exceeding it raises
        /// nothing here.
        /// </summary>
        [DataMember]
        public decimal HighLimit
        {
            get
            {
                return _gk_dx;
            }
            set { _gk_dx = value; }
        }

        [DataMember]
        public decimal GradeValue
        {
            get
            {
                return _gg;
            }
            set { _gg = value; }
        }

        [DataMember]
        public string HeartRhythm
        {
            get
            {
                return _xlgd;
            }
            set { _xlgd = value; }
        }

        [DataMember]
        public string TimeMark
        {
            get
            {
                return _tm;
            }
            set { _tm = value; }
        }

        [DataMember]
        public DateTime MeasureEndTime
        {
            get
            {
                return _tm_pmsj;
            }
            set { _tm_pmsj = value; }
        }

        [DataMember]
        public string MeasureMethod
        {
            get
            {
                return _tm_pmfs;
            }
            set { _tm_pmfs = value; }
        }

        [DataMember]
        public string CheckMethod
        {
            get
            {
                return _tm_jcfs;
            }
            set { _tm_jcfs = value; }
        }

        [DataMember]
        public bool IsMeasured
        {
            get
            {
                return _ccs;
            }
            set { _ccs = value; }
        }

        /// <summary>
        /// Both position values are plain decimals with no relation enforced between them or to
        /// IsMeasured.
        /// </summary>
        [DataMember]
        public decimal LyingValue
        {
            get
            {
                return _ccs_ld;
            }
            set { _ccs_ld = value; }
        }

        [DataMember]
        public decimal StandingValue
        {
            get
            {
                return _ccs_ds;
            }
            set { _ccs_ds = value; }
        }

        [DataMember]
        public string AssessmentState
        {
            get
            {
                return _pgcyqk;
            }
            set { _pgcyqk = value; }
        }

        /// <summary>
        /// No bounds apply: a rate of 150 or -3 is kept as assigned.
        /// </summary>
        [DataMember]
        public decimal Rate
        {
            get
            {
                return _cxl;
            }
            set { _cxl = value; }
        }

        /// <summary>
        /// Stored as text rather than a number, so arithmetic on it needs parsing by the caller.
        /// </summary>
        [DataMember]
        public string EvaluationScore
        {
            get
            {
                return _hypfzb;
            }
            set { _hypfzb = value; }
        }

        [DataMember]
        public string PartialScore
        {
            get
            {
                return _bfz;
            }
            set { _bfz = value; }
        }

        [DataMember]
        public string ComplicationNote
        {
            get
            {
                return _hbz;
            }
            set { _hbz = value; }
        }

        [DataMember]
        public string CheckResult
        {
            get
            {
                return _gcjcz;
            }
            set { _gcjcz = value; }
        }

        [DataMember]
        public DateTime RecordTime
        {
            get
            {
                return _jlsj;
            }
            set { _jlsj = value; }
        }

        [DataMember]
        public string RecordedBy
        {
            get
            {
                return _jlr;
            }
            set { _jlr = value; }
        }

        [DataMember]
        public string RecordedById
        {
            get
            {
                return _jlrid;
            }
            set { _jlrid = value; }
        }

        [DataMember]
        public string UnitId
        {
            get
            {
                return _dwid;
            }
            set { _dwid = value; }
        }

        /// <summary>
        /// A byte limits this code to 0 to 255. In an unchecked context (byte)260 stores 4.
        /// </summary>
        [DataMember]
        public byte StateCode
        {
            get
            {
                return _zt;
            }
            set { _zt = value; }
        }

        /// <summary>
        /// No setter in this class touches this value, so it reflects only what a caller last
        /// assigned.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            set { _last_modified = value; }
        }
    }
}
