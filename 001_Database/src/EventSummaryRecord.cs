/*
 * Carries one summary record as a plain data contract. Every private field is exposed through
 * exactly one public property that just returns or assigns it, and only those properties carry
 * DataMember, so a DataContractSerializer moves the data under the property names. The values are
 * a mix of byte fields, strings, DateTime stamps and two bools, all set independently with no
 * validation, derived values or cross-checks. A new instance starts with empty strings, false
 * bools, and bytes and dates from DefaultValue. No method enforces a call order, and the class
 * does no bookkeeping such as updating timestamps when other properties change.
 */
using eroStandComm;
using System;
using System.ComponentModel;

namespace Database
{
    /// <summary>
    /// Deserialization by DataContractSerializer skips the constructor and these field
    /// initialisers. A member absent from the incoming data ends up as null, 0, false or
    /// DateTime.MinValue, not as string.Empty or the DefaultValue constants shown below.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]                  //这个要加，只要包含字段，都要加这个声明，字段都要加datamember
    public class EventSummaryRecord
    {

        /// <summary>
        /// String fields start as string.Empty, yet each setter accepts null unchanged. Readers can
        /// only rely on non-null text for records nobody has written null into.
        /// </summary>
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _grid = string.Empty;
        private string _sjmc = string.Empty;
        /// <summary>
        /// DateTime fields, including _bbh and _last_modified, start at
        /// DefaultValue.DefaultValueForNullDate, so tests for an unset date should use that
        /// constant rather than default(DateTime).
        /// </summary>
        private DateTime _sjsj = DefaultValue.DefaultValueForNullDate;
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        /// <summary>
        /// The byte fields from _yc to _qxe each hold 0 to 255. Applying ++ to a property such as
        /// PendingCount wraps 255 to 0 in unchecked code and throws OverflowException in checked
        /// code.
        /// </summary>
        private byte _yc = DefaultValue.DefaultValueForByte;
        private byte _cc = DefaultValue.DefaultValueForByte;
        private byte _rglc = DefaultValue.DefaultValueForByte;
        private byte _zrlc = DefaultValue.DefaultValueForByte;
        private byte _zqyc = DefaultValue.DefaultValueForByte;
        private byte _gwy = DefaultValue.DefaultValueForByte;
        private byte _ptt = DefaultValue.DefaultValueForByte;
        private byte _zc = DefaultValue.DefaultValueForByte;
        private byte _zrc = DefaultValue.DefaultValueForByte;
        private byte _pgc = DefaultValue.DefaultValueForByte;
        private byte _ydzc = DefaultValue.DefaultValueForByte;
        private byte _ssc = DefaultValue.DefaultValueForByte;
        private byte _st = DefaultValue.DefaultValueForByte;
        private byte _sc = DefaultValue.DefaultValueForByte;
        private byte _qxe = DefaultValue.DefaultValueForByte;
        private string _qxmc = string.Empty;
        private byte _zn_n = DefaultValue.DefaultValueForByte;
        private byte _zn_v = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// These four values and the two remark texts after them are strings, even where the
        /// property names suggest dates or methods. No parsing or format check happens here, and
        /// any text is stored as given.
        /// </summary>
        private string _qc_rszzrq = string.Empty;
        private string _qc_rszzfs = string.Empty;
        private string _qc_fmrq = string.Empty;
        private string _qc_fmfs = string.Empty;
        private string _rshbz = string.Empty;
        private string _rsbfz = string.Empty;
        private string _qtycycs = string.Empty;
        private byte _xsesw = DefaultValue.DefaultValueForByte;
        private byte _nccs = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// _qxe_sf is stored apart from _qxe and _qxmc. Setting LimitEnabled to false does not
        /// clear LimitValue or LimitName, so readers decide themselves whether to consult the flag.
        /// </summary>
        private bool _qxe_sf = false;
        private byte _ywlc = DefaultValue.DefaultValueForByte;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        /// <summary>
        /// _bbh is typed DateTime although its property is VersionNo, so comparisons and
        /// serialization treat it as a timestamp, not a counter.
        /// </summary>
        private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        private string _gxcjczyxm = string.Empty;
        private DateTime _bzcjrq = DefaultValue.DefaultValueForNullDate;
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        private string _jqid = string.Empty;
        /// <summary>
        /// _last_modified and _tb_ysc are never touched by the other setters. Changing a property
        /// does not refresh last_modified or reset IsSynced, so any such bookkeeping falls to the
        /// caller.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private bool _tb_ysc = false;



        //字段定义结束
        //以下为方法了
        #region  构造函数
        public EventSummaryRecord() { }
        #endregion

        #region   属性
            /// <summary>
            /// Only these attributes mark what is serialized, and the member names are the property
            /// names exactly as written. Lower-case ones like dybid, xsesw and last_modified appear
            /// in that form, and renaming a property changes the serialized output.
            /// </summary>
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserId {
            get { return _yhid; }
            set { _yhid = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string EventId {
            get { return _sjid; }
            set { _sjid = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string GroupId {
            get { return _grid; }
            set { _grid = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string EventName {
            get { return _sjmc; }
            set { _sjmc = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime EventTime {
            get { return _sjsj; }
            set { _sjsj = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string PrintTemplate {
            get { return _dyb; }
            set { _dyb = value; }
        }
            /// <summary>
            /// dybid is stored independently of PrintTemplate, so assigning one does not change the
            /// other.
            /// </summary>
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string dybid {
            get { return _dybid; }
            set { _dybid = value; }
        }
            /// <summary>
            /// PendingCount and the other byte counters start at whatever
            /// DefaultValue.DefaultValueForByte holds, so code summing counters across new records
            /// depends on that constant.
            /// </summary>
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte PendingCount {
            get { return _yc; }
            set { _yc = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte CompletedCount {
            get { return _cc; }
            set { _cc = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte ManualCount {
            get { return _rglc; }
            set { _rglc = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte TransferCount {
            get { return _zrlc; }
            set { _zrlc = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte EarlyWarningCount {
            get { return _zqyc; }
            set { _zqyc = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte OfficerCount {
            get { return _gwy; }
            set { _gwy = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte CommonCount {
            get { return _ptt; }
            set { _ptt = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte MainCount {
            get { return _zc; }
            set { _zc = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte ResponsibleCount {
            get { return _zrc; }
            set { _zrc = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte ReviewCount {
            get { return _pgc; }
            set { _pgc = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte MovedCount {
            get { return _ydzc; }
            set { _ydzc = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte LawsuitCount {
            get { return _ssc; }
            set { _ssc = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte StageCount {
            get { return _st; }
            set { _st = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte SessionCount {
            get { return _sc; }
            set { _sc = value; }
        }
            /// <summary>
            /// No DataMember sets an Order, so DataContractSerializer writes members alphabetically
            /// by name and this class's declaration order does not decide their order in the
            /// output.
            /// </summary>
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte LimitValue {
            get { return _qxe; }
            set { _qxe = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string LimitName {
            get { return _qxmc; }
            set { _qxmc = value; }
        }
            /// <summary>
            /// LevelN and LevelV are separate bytes with no link between them, and each is limited
            /// to 0 to 255 like the counters.
            /// </summary>
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte LevelN {
            get { return _zn_n; }
            set { _zn_n = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte LevelV {
            get { return _zn_v; }
            set { _zn_v = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string RegisterDeadline {
            get { return _qc_rszzrq; }
            set { _qc_rszzrq = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string RegisterMethod {
            get { return _qc_rszzfs; }
            set { _qc_rszzfs = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string ReviewDate {
            get { return _qc_fmrq; }
            set { _qc_fmrq = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string ReviewMethod {
            get { return _qc_fmfs; }
            set { _qc_fmfs = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string RemarkFlag {
            get { return _rshbz; }
            set { _rshbz = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string RemarkText {
            get { return _rsbfz; }
            set { _rsbfz = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string OtherCycleText {
            get { return _qtycycs; }
            set { _qtycycs = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte xsesw {
            get { return _xsesw; }
            set { _xsesw = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte RetryCount {
            get { return _nccs; }
            set { _nccs = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public bool LimitEnabled {
            get { return _qxe_sf; }
            set { _qxe_sf = value; }
        }
            /// <summary>
            /// BusinessStage and State both hold values 0 to 255. Because they are bytes, callers
            /// mapping them from a wider int type need an explicit cast.
            /// </summary>
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte BusinessStage {
            get { return _ywlc; }
            set { _ywlc = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte State {
            get { return _zt; }
            set { _zt = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId {
            get { return _dwid; }
            set { _dwid = value; }
        }
            /// <summary>
            /// VersionNo serializes as a DateTime value, so an equality check between two records'
            /// VersionNo compares full ticks, including the time part.
            /// </summary>
            [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime VersionNo {
            get { return _bbh; }
            set { _bbh = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime CreateDate {
            get { return _cjrq; }
            set { _cjrq = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatorId {
            get { return _cjczyid; }
            set { _cjczyid = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatorName {
            get { return _cjczyxm; }
            set { _cjczyxm = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string LastModifierName {
            get { return _gxcjczyxm; }
            set { _gxcjczyxm = value; }
        }
            /// <summary>
            /// RecordDate, CreateDate and DeleteDate are unrelated fields. Setting DeleterId,
            /// DeleterName or DeleteDate does not alter State or any other property.
            /// </summary>
            [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime RecordDate {
            get { return _bzcjrq; }
            set { _bzcjrq = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime DeleteDate {
            get { return _scrq; }
            set { _scrq = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string DeleterId {
            get { return _scczyid; }
            set { _scczyid = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string DeleterName {
            get { return _scczyxm; }
            set { _scczyxm = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string MachineId {
            get { return _jqid; }
            set { _jqid = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime last_modified {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
            /// <summary>
            /// IsSynced starts false for a constructed instance and is also false when missing from
            /// deserialized data, since the field default and the initial value agree.
            /// </summary>
            [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsSynced {
            get { return _tb_ysc; }
            set { _tb_ysc = value; }
        }
        #endregion


    }
}
