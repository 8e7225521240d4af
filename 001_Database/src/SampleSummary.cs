/*
 * Holds one summary record per batch and entry, with measurements, paired mass and fee values for
 * several categories, evaluation text, officer details and audit stamps. It is a pure data
 * carrier: each public property wraps one private field with an unchecked getter and setter, and
 * all of them carry DataMember, so the whole record crosses the data contract. No member computes
 * another, so Mass and Fees are not derived from the per-category pairs here and must be filled in
 * by whoever builds the object. The creation, update and produced stamps are separate pairs of a
 * date and a name that callers set themselves.
 */
using System;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;
namespace Database {
    [DataContract]
    public class SampleSummary {
        /// <summary>
        /// The empty constructor leaves setup to the field initializers, so a freshly constructed
        /// summary has empty strings and the eroStandComm.DefaultValue constants for every number
        /// and date.
        /// </summary>
        public SampleSummary() {}
        #region Model
        private string _yhid=string.Empty;
        private string _pcid=string.Empty;
        private string _etid=string.Empty;
        private string _tjid=string.Empty;
        /// <summary>
        /// Date, like the other DateTime fields, starts at the same DefaultValueForNullDate
        /// constant, so an unset date cannot be told apart from one deliberately set to that exact
        /// value.
        /// </summary>
        private DateTime _rq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Level is a byte, so it holds 0 to 255. An int assigned through an unchecked cast keeps
        /// only its low eight bits, so 300 becomes 44.
        /// </summary>
        private byte _nl=eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Amount is an int and Amount2 is a decimal. The two are stored independently, and nothing
        /// keeps one in step with the other.
        /// </summary>
        private int _yl=eroStandComm.DefaultValue.DefaultValueForInt;
        private decimal _yl2=eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _sznl=string.Empty;
        private int _nl_jztl_yl=eroStandComm.DefaultValue.DefaultValueForInt;
        private string _nl_jztl_sznl=string.Empty;
        /// <summary>
        /// ReserveAmount is a byte while CapacityAmount beside it is an int, so a value over 255
        /// fits in one but not the other.
        /// </summary>
        private byte _zcyl=eroStandComm.DefaultValue.DefaultValueForByte;
        private decimal _sg=eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _tz=eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _zl=eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Each category is stored as a decimal mass and an int fee count, such as OrderMass with
        /// OrderFees. If a caller totals the masses into Mass, 1.5 + 2.25 stays exactly 3.75 in
        /// decimal, without the binary rounding of double.
        /// </summary>
        private int _fys=eroStandComm.DefaultValue.DefaultValueForInt;
        private decimal _dyd_zl=eroStandComm.DefaultValue.DefaultValueForDecimal;
        private int _dyd_fys=eroStandComm.DefaultValue.DefaultValueForInt;
        private decimal _jxdz_zl=eroStandComm.DefaultValue.DefaultValueForDecimal;
        private int _jxdz_fys=eroStandComm.DefaultValue.DefaultValueForInt;
        private decimal _rzsp_zl=eroStandComm.DefaultValue.DefaultValueForDecimal;
        private int _rzsp_fys=eroStandComm.DefaultValue.DefaultValueForInt;
        private decimal _yy_zl=eroStandComm.DefaultValue.DefaultValueForDecimal;
        private int _yy_fys=eroStandComm.DefaultValue.DefaultValueForInt;
        private decimal _sjxw_zl=eroStandComm.DefaultValue.DefaultValueForDecimal;
        private int _sjxw_fys=eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// DetailText, EvalMass and EvalGrade are free strings, so grades and evaluations are not
        /// checked against any list here.
        /// </summary>
        private string _dt=string.Empty;
        private string _pj_zl=string.Empty;
        private string _pj_dj=string.Empty;
        private string _zdjy=string.Empty;
        private string _bjzd=string.Empty;
        /// <summary>
        /// BatchUnitId and BatchUnit are two separate strings; setting one neither looks up nor
        /// updates the other.
        /// </summary>
        private string _pcdwid=string.Empty;
        private string _pcdw=string.Empty;
        private string _pcys=string.Empty;
        /// <summary>
        /// ReviewDate starts at the DefaultValueForNullDate constant, so code testing for an unset
        /// date should compare against that constant. The exception is an object built by a
        /// serializer that skipped the initializers, where the unset value is DateTime.MinValue.
        /// </summary>
        private DateTime _yyrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _yyys=string.Empty;
        private string _bz=string.Empty;
        private string _dwid=string.Empty;
        private byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _bbh=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The created, updated and produced stamps are each a date plus a name. No setter fills
        /// them in automatically, so they keep their starting values unless a caller sets them.
        /// </summary>
        private DateTime _cjrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjczyxm=string.Empty;
        private DateTime _gxrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _gxczyxm=string.Empty;
        private DateTime _scrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _scczyxm=string.Empty;
        private string _jqid=string.Empty;
        private DateTime _last_modified=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Revision is a byte and VersionNo is a DateTime; they are separate fields, and neither
        /// setter changes the other.
        /// </summary>
        private byte _ver=eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Each DataMember property here has both a getter and a setter, which
        /// DataContractSerializer requires. It rejects a data member property that lacks either
        /// accessor, so neither can be removed.
        /// </summary>
        [DataMember]
        public string UserId {
            set{ _yhid=value;}
            get{return _yhid;}
        }
        [DataMember]
        public string BatchId {
            set{ _pcid=value;}
            get{return _pcid;}
        }
        [DataMember]
        public string EntryId {
            set{ _etid=value;}
            get{return _etid;}
        }
        [DataMember]
        public string ConditionId {
            set{ _tjid=value;}
            get{return _tjid;}
        }
        [DataMember]
        public DateTime Date {
            set{ _rq=value;}
            get{return _rq;}
        }
        [DataMember]
        public byte Level {
            set{ _nl=value;}
            get{return _nl;}
        }
        [DataMember]
        public int Amount {
            set{ _yl=value;}
            get{return _yl;}
        }
        [DataMember]
        public decimal Amount2 {
            set{ _yl2=value;}
            get{return _yl2;}
        }
        [DataMember]
        public string Capacity {
            set{ _sznl=value;}
            get{return _sznl;}
        }
        [DataMember]
        public int CapacityAmount {
            set{ _nl_jztl_yl=value;}
            get{return _nl_jztl_yl;}
        }
        [DataMember]
        public string CapacityLevel {
            set{ _nl_jztl_sznl=value;}
            get{return _nl_jztl_sznl;}
        }
        [DataMember]
        public byte ReserveAmount {
            set{ _zcyl=value;}
            get{return _zcyl;}
        }
        [DataMember]
        public decimal Gross {
            set{ _sg=value;}
            get{return _sg;}
        }
        [DataMember]
        public decimal Weight {
            set{ _tz=value;}
            get{return _tz;}
        }
        [DataMember]
        public decimal Mass {
            set{ _zl=value;}
            get{return _zl;}
        }
        [DataMember]
        public int Fees {
            set{ _fys=value;}
            get{return _fys;}
        }
        [DataMember]
        public decimal OrderMass {
            set{ _dyd_zl=value;}
            get{return _dyd_zl;}
        }
        [DataMember]
        public int OrderFees {
            set{ _dyd_fys=value;}
            get{return _dyd_fys;}
        }
        [DataMember]
        public decimal ElectricMass {
            set{ _jxdz_zl=value;}
            get{return _jxdz_zl;}
        }
        [DataMember]
        public int ElectricFees {
            set{ _jxdz_fys=value;}
            get{return _jxdz_fys;}
        }
        [DataMember]
        public decimal ReviewMass {
            set{ _rzsp_zl=value;}
            get{return _rzsp_zl;}
        }
        [DataMember]
        public int ReviewFees {
            set{ _rzsp_fys=value;}
            get{return _rzsp_fys;}
        }
        [DataMember]
        public decimal ReceiptMass {
            set{ _yy_zl=value;}
            get{return _yy_zl;}
        }
        [DataMember]
        public int ReceiptFees {
            set{ _yy_fys=value;}
            get{return _yy_fys;}
        }
        [DataMember]
        public decimal ViolationMass {
            set{ _sjxw_zl=value;}
            get{return _sjxw_zl;}
        }
        [DataMember]
        public int ViolationFees {
            set{ _sjxw_fys=value;}
            get{return _sjxw_fys;}
        }
        [DataMember]
        public string DetailText {
            set{ _dt=value;}
            get{return _dt;}
        }
        [DataMember]
        public string EvalMass {
            set{ _pj_zl=value;}
            get{return _pj_zl;}
        }
        [DataMember]
        public string EvalGrade {
            set{ _pj_dj=value;}
            get{return _pj_dj;}
        }
        [DataMember]
        public string Opinion {
            set{ _zdjy=value;}
            get{return _zdjy;}
        }
        [DataMember]
        public string ReportField {
            set{ _bjzd=value;}
            get{return _bjzd;}
        }
        [DataMember]
        public string BatchUnitId {
            set{ _pcdwid=value;}
            get{return _pcdwid;}
        }
        [DataMember]
        public string BatchUnit {
            set{ _pcdw=value;}
            get{return _pcdw;}
        }
        [DataMember]
        public string BatchOfficer {
            set{ _pcys=value;}
            get{return _pcys;}
        }
        [DataMember]
        public DateTime ReviewDate {
            set{ _yyrq=value;}
            get{return _yyrq;}
        }
        [DataMember]
        public string Reviewer {
            set{ _yyys=value;}
            get{return _yyys;}
        }
        [DataMember]
        public string Remark {
            set{ _bz=value;}
            get{return _bz;}
        }
        [DataMember]
        public string UnitId {
            set{ _dwid=value;}
            get{return _dwid;}
        }
        [DataMember]
        public byte Status {
            set{ _zt=value;}
            get{return _zt;}
        }
        [DataMember]
        public DateTime VersionNo {
            set{ _bbh=value;}
            get{return _bbh;}
        }
        [DataMember]
        public DateTime CreatedDate {
            set{ _cjrq=value;}
            get{return _cjrq;}
        }
        [DataMember]
        public string CreatedBy {
            set{ _cjczyxm=value;}
            get{return _cjczyxm;}
        }
        [DataMember]
        public DateTime UpdatedDate {
            set{ _gxrq=value;}
            get{return _gxrq;}
        }
        [DataMember]
        public string UpdatedBy {
            set{ _gxczyxm=value;}
            get{return _gxczyxm;}
        }
        [DataMember]
        public DateTime ProducedDate {
            set{ _scrq=value;}
            get{return _scrq;}
        }
        [DataMember]
        public string ProducedBy {
            set{ _scczyxm=value;}
            get{return _scczyxm;}
        }
        [DataMember]
        public string GroupId {
            set{ _jqid=value;}
            get{return _jqid;}
        }
        /// <summary>
        /// No DataMember sets an explicit Name, so renaming last_modified or any other property
        /// here changes the element name in serialized output.
        /// </summary>
        [DataMember]
        public DateTime last_modified {
            set{ _last_modified=value;}
            get{return _last_modified;}
        }
        [DataMember]
        public byte Revision {
            set{ _ver=value;}
            get{return _ver;}
        }
        #endregion Model
    }
}
