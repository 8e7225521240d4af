/*
 * Holds one measurement row of vital signs and related scores as a serializable data contract,
 * with a private field and public property per column and the column name in each summary.
 * Readings that can have fractions are decimal: the pressures, temperature, saturation, limits,
 * left and right values, and Rate. Counts and scores are int, and descriptive values are strings.
 * The class does no arithmetic or range checking; values pass through the setters unchanged, and
 * the serializer writes every DataMember property under its property name. On an instance built
 * with new, a reading that was never set keeps its initializer default.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using eroSQLHelper = eroStandComm.SqlHelper;
using eroDefaultValue = eroStandComm.DefaultValue;

namespace Database
{
    /// <summary>
    /// Serialization covers only DataMember properties and uses their property names.
    /// SystolicPressure, last_modified and the rest are therefore the contract, and renaming one
    /// breaks readers of older payloads.
    /// </summary>
    [DataContract()]
    public class VitalSignsRecord2
    {
        #region - 定义数据项 -

        #region 数据库字段

        /// <summary>
        /// DataContractSerializer skips constructors and field initializers. A member missing from
        /// the payload deserializes as null, 0, false or default(DateTime), not the eroDefaultValue
        /// default given here.
        /// </summary>
        private string _yhid = String.Empty;
        /// <summary>
        /// yhid
        /// </summary>
        [DataMember()]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        private string _ccid = String.Empty;
        /// <summary>
        /// ccid
        /// </summary>
        [DataMember()]
        public string MeasureId
        {
            get { return _ccid; }
            set { _ccid = value; }
        }

        private string _ckid = String.Empty;
        /// <summary>
        /// ckid
        /// </summary>
        [DataMember()]
        public string StockId
        {
            get { return _ckid; }
            set { _ckid = value; }
        }

        private string _grid = String.Empty;
        /// <summary>
        /// grid
        /// </summary>
        [DataMember()]
        public string PatientId
        {
            get { return _grid; }
            set { _grid = value; }
        }

        /// <summary>
        /// MeasureName is stored alongside MeasureId and is not looked up from it.
        /// </summary>
        private string _ccmc = String.Empty;
        /// <summary>
        /// ccmc
        /// </summary>
        [DataMember()]
        public string MeasureName
        {
            get { return _ccmc; }
            set { _ccmc = value; }
        }

        /// <summary>
        /// StartTime begins at eroDefaultValue.DefaultValueForNullDate; compare against that value
        /// to tell whether a start time was recorded.
        /// </summary>
        private DateTime _kssj = eroDefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// kssj
        /// </summary>
        [DataMember()]
        public DateTime StartTime
        {
            get { return _kssj; }
            set { _kssj = value; }
        }

        private string _ksbz = String.Empty;
        /// <summary>
        /// ksbz
        /// </summary>
        [DataMember()]
        public string StartNote
        {
            get { return _ksbz; }
            set { _ksbz = value; }
        }

        /// <summary>
        /// SystolicPressure and DiastolicPressure are set independently and never compared, so 80
        /// and 120 are stored in that order as readily as 120 and 80.
        /// </summary>
        private decimal _xy1 = eroDefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// xy1
        /// </summary>
        [DataMember()]
        public decimal SystolicPressure
        {
            get { return _xy1; }
            set { _xy1 = value; }
        }

        private decimal _xy2 = eroDefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// xy2
        /// </summary>
        [DataMember()]
        public decimal DiastolicPressure
        {
            get { return _xy2; }
            set { _xy2 = value; }
        }

        /// <summary>
        /// PulseRate and RespirationRate are int, so the caller must round a fractional reading
        /// such as 72.6. A plain decimal-to-int cast truncates it to 72.
        /// </summary>
        private int _mb = eroDefaultValue.DefaultValueForInt;
        /// <summary>
        /// mb
        /// </summary>
        [DataMember()]
        public int PulseRate
        {
            get { return _mb; }
            set { _mb = value; }
        }

        private int _hx = eroDefaultValue.DefaultValueForInt;
        /// <summary>
        /// hx
        /// </summary>
        [DataMember()]
        public int RespirationRate
        {
            get { return _hx; }
            set { _hx = value; }
        }

        /// <summary>
        /// Temperature is decimal, so a value such as 36.6 is held exactly in base ten, unlike a
        /// double. No unit or range is enforced.
        /// </summary>
        private decimal _tw = eroDefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// tw
        /// </summary>
        [DataMember()]
        public decimal Temperature
        {
            get { return _tw; }
            set { _tw = value; }
        }

        /// <summary>
        /// OxygenSaturation is a decimal with no bound, so both 0.98 and 98 are accepted; whoever
        /// fills it decides the scale.
        /// </summary>
        private decimal _spo = eroDefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// spo
        /// </summary>
        [DataMember()]
        public decimal OxygenSaturation
        {
            get { return _spo; }
            set { _spo = value; }
        }

        /// <summary>
        /// TotalScore is a stored int, not a sum computed from other members here.
        /// </summary>
        private int _ttpf = eroDefaultValue.DefaultValueForInt;
        /// <summary>
        /// ttpf
        /// </summary>
        [DataMember()]
        public int TotalScore
        {
            get { return _ttpf; }
            set { _ttpf = value; }
        }

        /// <summary>
        /// ExpectedTime is an int while ExpectedNote is a string, and the class does not tie one to
        /// the other.
        /// </summary>
        private int _gscxsj = eroDefaultValue.DefaultValueForInt;
        /// <summary>
        /// gscxsj
        /// </summary>
        [DataMember()]
        public int ExpectedTime
        {
            get { return _gscxsj; }
            set { _gscxsj = value; }
        }

        private string _gsjxsj = String.Empty;
        /// <summary>
        /// gsjxsj
        /// </summary>
        [DataMember()]
        public string ExpectedNote
        {
            get { return _gsjxsj; }
            set { _gsjxsj = value; }
        }

        private string _gsqd = String.Empty;
        /// <summary>
        /// gsqd
        /// </summary>
        [DataMember()]
        public string SupplyChannel
        {
            get { return _gsqd; }
            set { _gsqd = value; }
        }

        private string _gj_zd = String.Empty;
        /// <summary>
        /// gj_zd
        /// </summary>
        [DataMember()]
        public string AlertThreshold
        {
            get { return _gj_zd; }
            set { _gj_zd = value; }
        }

        /// <summary>
        /// The setters do not order LowerLimit and UpperLimit, so LowerLimit 5 with UpperLimit 3 is
        /// kept as given. Neither limit is checked against AlertThreshold, which is text.
        /// </summary>
        private decimal _gk_dx = eroDefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// gk_dx
        /// </summary>
        [DataMember()]
        public decimal LowerLimit
        {
            get { return _gk_dx; }
            set { _gk_dx = value; }
        }

        private decimal _gg = eroDefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// gg
        /// </summary>
        [DataMember()]
        public decimal UpperLimit
        {
            get { return _gg; }
            set { _gg = value; }
        }

        private string _xlgd = String.Empty;
        /// <summary>
        /// xlgd
        /// </summary>
        [DataMember()]
        public string LimbState
        {
            get { return _xlgd; }
            set { _xlgd = value; }
        }

        /// <summary>
        /// TimeStamp is a string with no parsing or format check; ScoreTime is the only DateTime
        /// among the tm-prefixed columns.
        /// </summary>
        private string _tm = String.Empty;
        /// <summary>
        /// tm
        /// </summary>
        [DataMember()]
        public string TimeStamp
        {
            get { return _tm; }
            set { _tm = value; }
        }

        private DateTime _tm_pmsj = eroDefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// tm_pmsj
        /// </summary>
        [DataMember()]
        public DateTime ScoreTime
        {
            get { return _tm_pmsj; }
            set { _tm_pmsj = value; }
        }

        private string _tm_pmfs = String.Empty;
        /// <summary>
        /// tm_pmfs
        /// </summary>
        [DataMember()]
        public string ScoreMethod
        {
            get { return _tm_pmfs; }
            set { _tm_pmfs = value; }
        }

        private string _tm_jcfs = String.Empty;
        /// <summary>
        /// tm_jcfs
        /// </summary>
        [DataMember()]
        public string CheckMethod
        {
            get { return _tm_jcfs; }
            set { _tm_jcfs = value; }
        }

        /// <summary>
        /// Measured does not gate MeasuredLeft or MeasuredRight; both decimals keep whatever is
        /// assigned, even when Measured is false.
        /// </summary>
        private Boolean _ccs = false;
        /// <summary>
        /// ccs
        /// </summary>
        [DataMember()]
        public Boolean Measured
        {
            get { return _ccs; }
            set { _ccs = value; }
        }

        private decimal _ccs_ld = eroDefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// ccs_ld
        /// </summary>
        [DataMember()]
        public decimal MeasuredLeft
        {
            get { return _ccs_ld; }
            set { _ccs_ld = value; }
        }

        private decimal _ccs_ds = eroDefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// ccs_ds
        /// </summary>
        [DataMember()]
        public decimal MeasuredRight
        {
            get { return _ccs_ds; }
            set { _ccs_ds = value; }
        }

        private string _pgcyqk = String.Empty;
        /// <summary>
        /// pgcyqk
        /// </summary>
        [DataMember()]
        public string EvaluationStatus
        {
            get { return _pgcyqk; }
            set { _pgcyqk = value; }
        }

        /// <summary>
        /// Rate is a decimal stored as given; nothing here derives it from other readings.
        /// </summary>
        private decimal _cxl = eroDefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// cxl
        /// </summary>
        [DataMember()]
        public decimal Rate
        {
            get { return _cxl; }
            set { _cxl = value; }
        }

        private string _hypfzb = String.Empty;
        /// <summary>
        /// hypfzb
        /// </summary>
        [DataMember()]
        public string ScoreTable
        {
            get { return _hypfzb; }
            set { _hypfzb = value; }
        }

        /// <summary>
        /// Subgroup and Subtype are free strings with no list of allowed values in this class.
        /// </summary>
        private string _bfz = String.Empty;
        /// <summary>
        /// bfz
        /// </summary>
        [DataMember()]
        public string Subgroup
        {
            get { return _bfz; }
            set { _bfz = value; }
        }

        private string _hbz = String.Empty;
        /// <summary>
        /// hbz
        /// </summary>
        [DataMember()]
        public string Subtype
        {
            get { return _hbz; }
            set { _hbz = value; }
        }

        private string _gcjcz = String.Empty;
        /// <summary>
        /// gcjcz
        /// </summary>
        [DataMember()]
        public string ProcessResult
        {
            get { return _gcjcz; }
            set { _gcjcz = value; }
        }

        /// <summary>
        /// RecordTime starts at DefaultValueForNullDate and is not filled from StartTime or the
        /// clock; the caller sets it.
        /// </summary>
        private DateTime _jlsj = eroDefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// jlsj
        /// </summary>
        [DataMember()]
        public DateTime RecordTime
        {
            get { return _jlsj; }
            set { _jlsj = value; }
        }

        /// <summary>
        /// Recorder and RecorderId are independent strings; setting one leaves the other unchanged.
        /// </summary>
        private string _jlr = String.Empty;
        /// <summary>
        /// jlr
        /// </summary>
        [DataMember()]
        public string Recorder
        {
            get { return _jlr; }
            set { _jlr = value; }
        }

        private string _jlrid = String.Empty;
        /// <summary>
        /// jlrid
        /// </summary>
        [DataMember()]
        public string RecorderId
        {
            get { return _jlrid; }
            set { _jlrid = value; }
        }

        private string _dwid = String.Empty;
        /// <summary>
        /// dwid
        /// </summary>
        [DataMember()]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// Status is a Byte, so 0 to 255. An int outside that range needs an explicit cast, which
        /// wraps in unchecked code: 256 becomes 0.
        /// </summary>
        private Byte _zt = eroDefaultValue.DefaultValueForByte;
        /// <summary>
        /// zt
        /// </summary>
        [DataMember()]
        public Byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// last_modified is a plain member with no automatic update, so any change tracking depends
        /// on the caller setting it.
        /// </summary>
        private DateTime _last_modified = eroDefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// last_modified
        /// </summary>
        [DataMember()]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion

        #endregion
    }
}
