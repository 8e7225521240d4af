/*
 * Defines a serializable data contract that holds one flat row of strings, dates, integers, a
 * decimal and flags, each kept in a private field and exposed through a plain get/set property
 * marked [DataMember]. Values go in and out only through these properties. Setters store whatever
 * they are given with no validation, conversion or side effect, and getters return the stored
 * value unchanged. Most properties carry an explicit wire Name, so their C# names can change
 * freely; the unnamed ones (status, dybid, fwrid, tjrid, last_modified) use the property name
 * itself on the wire. No member reads another, so properties can be set in any order.
 */
namespace Database {
    using Microsoft.VisualBasic;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.Serialization;

    /// <summary>
    /// The explicit contract Name fixes the type's wire name, so renaming the class leaves the
    /// serialized form unchanged. The Namespace string is the same one used by PersonalInfoArchive,
    /// VisitLabReport and VisitRecord. Both values must match the peer's contract exactly, or
    /// deserialization will not recognise the type.
    /// </summary>
    [DataContract(Name = "rz_sj_fybj_gmsfw", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class HealthServiceRecord {
        /// <summary>
        /// Each string field starts as string.Empty, so a newly constructed instance never returns
        /// null. DataContractSerializer, however, creates instances without running field
        /// initializers. Any member missing from an incoming payload is therefore left at the CLR
        /// default: null for strings, 0 for numbers, false for flags and DateTime.MinValue for
        /// dates, not the values written here.
        /// </summary>
        private string _logId = string.Empty;
        private string _operatorId = string.Empty;
        private string _operatorName = string.Empty;
        /// <summary>
        /// Dates start at eroStandComm.DefaultValue.DefaultValueForNullDate. Code that checks
        /// whether a date was set should compare against that same member. It should also allow for
        /// DateTime.MinValue on deserialized instances, since nothing here shows the two are equal.
        /// </summary>
        private DateTime _recordDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _logRemark = string.Empty;
        private string _userId = string.Empty;
        private string _dataId = string.Empty;
        private string _archiveId = string.Empty;
        private string _printTable = string.Empty;
        private string _dybid = string.Empty;
        private DateTime _serviceDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _serviceTime = string.Empty;
        /// <summary>
        /// Integer fields take their start value from eroStandComm.DefaultValue.DefaultValueForInt.
        /// An unset count or code is whatever that member holds, which is not necessarily zero.
        /// </summary>
        private int _serviceTimeCode = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _serviceOrgId = string.Empty;
        private string _serviceOrgName = string.Empty;
        private string _serviceStaff = string.Empty;
        private string _fwrid = string.Empty;
        private string _regionId = string.Empty;
        private int _year = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _code = string.Empty;
        private string _serviceCode = string.Empty;
        private string _name = string.Empty;
        private int _signatureCount = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _submitCount = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _unit = string.Empty;
        /// <summary>
        /// This field is a byte, unlike the int ServiceFrequency below, so it can hold only 0 to
        /// 255. Assigning an int needs a cast, and in an unchecked context (byte)300 quietly
        /// becomes 44 (300 minus 256).
        /// </summary>
        private byte _frequency = eroStandComm.DefaultValue.DefaultValueForByte;
        private int _serviceFrequency = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// A decimal keeps the amount exact in base 10, so a value such as 0.1 is stored and
        /// serialized without binary floating-point rounding.
        /// </summary>
        private decimal _amount = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _amountUnit = string.Empty;
        private string _serviceOrgLevel = string.Empty;
        private string _serviceOrgLevelName = string.Empty;
        /// <summary>
        /// Flags start false, which is also the CLR default. A flag left out of a payload therefore
        /// reads exactly like one sent as false, and the two cases cannot be told apart afterwards.
        /// </summary>
        private bool _isChecked = false;
        private string _checkedServiceCode = string.Empty;
        private bool _isDelivered = false;
        private bool _isDisabled = false;
        private bool _isSubmitted = false;
        private DateTime _submitDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _submitter = string.Empty;
        private string _tjrid = string.Empty;
        private string _submitOrgId = string.Empty;
        private string _submitOrgName = string.Empty;
        private string _remark = string.Empty;
        private byte _state = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Like every property here, this passes values straight through with no null check,
        /// trimming or length limit, so a caller can store null. No Order is set on any member, so
        /// elements are written in alphabetical order of their wire names, not in declaration
        /// order. DataContractSerializer also ignores elements that arrive out of that order.
        /// </summary>
        [DataMember(Name = "rzid")]
        public string LogId {
            get {
                return this._logId;
            }
            set {
                this._logId = value;
            }
        }

        [DataMember(Name = "czyid")]
        public string OperatorId {
            get {
                return this._operatorId;
            }
            set {
                this._operatorId = value;
            }
        }

        [DataMember(Name = "czyxm")]
        public string OperatorName {
            get {
                return this._operatorName;
            }
            set {
                this._operatorName = value;
            }
        }

        /// <summary>
        /// DataContractSerializer writes DateTime in ISO 8601 form and keeps its Kind. Utc values
        /// end in Z, Local values carry an offset and Unspecified values carry none, so both sides
        /// must agree on how Unspecified dates are read.
        /// </summary>
        [DataMember(Name = "rq")]
        public DateTime RecordDate {
            get {
                return this._recordDate;
            }
            set {
                this._recordDate = value;
            }
        }

        /// <summary>
        /// This member has no Name, so its wire element is the lowercase property name, matched
        /// case-sensitively. Renaming this property changes the wire format, unlike renaming the
        /// named properties around it.
        /// </summary>
        [DataMember]
        public string status {
            get {
                return this._status;
            }
            set {
                this._status = value;
            }
        }

        [DataMember(Name = "rzbz")]
        public string LogRemark {
            get {
                return this._logRemark;
            }
            set {
                this._logRemark = value;
            }
        }

        [DataMember(Name = "yhid")]
        public string UserId {
            get {
                return this._userId;
            }
            set {
                this._userId = value;
            }
        }

        [DataMember(Name = "sjid")]
        public string DataId {
            get {
                return this._dataId;
            }
            set {
                this._dataId = value;
            }
        }

        [DataMember(Name = "daid")]
        public string ArchiveId {
            get {
                return this._archiveId;
            }
            set {
                this._archiveId = value;
            }
        }

        [DataMember(Name = "dyb")]
        public string PrintTable {
            get {
                return this._printTable;
            }
            set {
                this._printTable = value;
            }
        }

        /// <summary>
        /// This is another unnamed member, so the property spelling is the wire element; keep it as
        /// it stands.
        /// </summary>
        [DataMember]
        public string dybid {
            get {
                return this._dybid;
            }
            set {
                this._dybid = value;
            }
        }

        /// <summary>
        /// ServiceDate, ServiceTime (a string) and ServiceTimeCode (an int) are stored
        /// independently. Nothing keeps the three consistent with each other, so code that sets one
        /// must set the others itself.
        /// </summary>
        [DataMember(Name = "fwrq")]
        public DateTime ServiceDate {
            get {
                return this._serviceDate;
            }
            set {
                this._serviceDate = value;
            }
        }

        [DataMember(Name = "fwsd")]
        public string ServiceTime {
            get {
                return this._serviceTime;
            }
            set {
                this._serviceTime = value;
            }
        }

        [DataMember(Name = "fwsd2")]
        public int ServiceTimeCode {
            get {
                return this._serviceTimeCode;
            }
            set {
                this._serviceTimeCode = value;
            }
        }

        [DataMember(Name = "fwjgid")]
        public string ServiceOrgId {
            get {
                return this._serviceOrgId;
            }
            set {
                this._serviceOrgId = value;
            }
        }

        [DataMember(Name = "fwjgmc")]
        public string ServiceOrgName {
            get {
                return this._serviceOrgName;
            }
            set {
                this._serviceOrgName = value;
            }
        }

        [DataMember(Name = "fwr")]
        public string ServiceStaff {
            get {
                return this._serviceStaff;
            }
            set {
                this._serviceStaff = value;
            }
        }

        /// <summary>
        /// This unnamed member takes its wire element from the property name. It is kept apart from
        /// ServiceStaff above, and nothing links the two values.
        /// </summary>
        [DataMember]
        public string fwrid {
            get {
                return this._fwrid;
            }
            set {
                this._fwrid = value;
            }
        }

        [DataMember(Name = "dqid")]
        public string RegionId {
            get {
                return this._regionId;
            }
            set {
                this._regionId = value;
            }
        }

        [DataMember(Name = "nf")]
        public int Year {
            get {
                return this._year;
            }
            set {
                this._year = value;
            }
        }

        [DataMember(Name = "dm")]
        public string Code {
            get {
                return this._code;
            }
            set {
                this._code = value;
            }
        }

        [DataMember(Name = "fwdm")]
        public string ServiceCode {
            get {
                return this._serviceCode;
            }
            set {
                this._serviceCode = value;
            }
        }

        [DataMember(Name = "mc")]
        public string Name {
            get {
                return this._name;
            }
            set {
                this._name = value;
            }
        }

        /// <summary>
        /// Counts accept any Int32, including negative values, and nothing here checks that
        /// SignatureCount or SubmitCount stays non-negative or within any limit.
        /// </summary>
        [DataMember(Name = "qzs")]
        public int SignatureCount {
            get {
                return this._signatureCount;
            }
            set {
                this._signatureCount = value;
            }
        }

        [DataMember(Name = "zzz")]
        public int SubmitCount {
            get {
                return this._submitCount;
            }
            set {
                this._submitCount = value;
            }
        }

        [DataMember(Name = "dw")]
        public string Unit {
            get {
                return this._unit;
            }
            set {
                this._unit = value;
            }
        }

        [DataMember(Name = "cs")]
        public byte Frequency {
            get {
                return this._frequency;
            }
            set {
                this._frequency = value;
            }
        }

        /// <summary>
        /// This field is an int, so it can exceed the 255 ceiling of the byte Frequency above.
        /// Nothing compares or copies one into the other.
        /// </summary>
        [DataMember(Name = "fw_cs")]
        public int ServiceFrequency {
            get {
                return this._serviceFrequency;
            }
            set {
                this._serviceFrequency = value;
            }
        }

        [DataMember(Name = "bzje")]
        public decimal Amount {
            get {
                return this._amount;
            }
            set {
                this._amount = value;
            }
        }

        /// <summary>
        /// The unit is held as free text beside Amount. No conversion or check ties the two
        /// together, so changing one does not adjust the other.
        /// </summary>
        [DataMember(Name = "bzje_dw")]
        public string AmountUnit {
            get {
                return this._amountUnit;
            }
            set {
                this._amountUnit = value;
            }
        }

        [DataMember(Name = "fwjgjb")]
        public string ServiceOrgLevel {
            get {
                return this._serviceOrgLevel;
            }
            set {
                this._serviceOrgLevel = value;
            }
        }

        [DataMember(Name = "fwjgjbmc")]
        public string ServiceOrgLevelName {
            get {
                return this._serviceOrgLevelName;
            }
            set {
                this._serviceOrgLevelName = value;
            }
        }

        /// <summary>
        /// IsChecked and CheckedServiceCode are independent. The code can be non-empty while the
        /// flag is false, and the reverse, unless callers keep them in step.
        /// </summary>
        [DataMember(Name = "hc")]
        public bool IsChecked {
            get {
                return this._isChecked;
            }
            set {
                this._isChecked = value;
            }
        }

        [DataMember(Name = "hc_fwdm")]
        public string CheckedServiceCode {
            get {
                return this._checkedServiceCode;
            }
            set {
                this._checkedServiceCode = value;
            }
        }

        [DataMember(Name = "sd")]
        public bool IsDelivered {
            get {
                return this._isDelivered;
            }
            set {
                this._isDelivered = value;
            }
        }

        [DataMember(Name = "ty")]
        public bool IsDisabled {
            get {
                return this._isDisabled;
            }
            set {
                this._isDisabled = value;
            }
        }

        /// <summary>
        /// Setting IsSubmitted does not stamp SubmitDate, Submitter, tjrid or the SubmitOrg fields.
        /// Each submission member must be assigned separately.
        /// </summary>
        [DataMember(Name = "tj")]
        public bool IsSubmitted {
            get {
                return this._isSubmitted;
            }
            set {
                this._isSubmitted = value;
            }
        }

        [DataMember(Name = "tjrq")]
        public DateTime SubmitDate {
            get {
                return this._submitDate;
            }
            set {
                this._submitDate = value;
            }
        }

        [DataMember(Name = "tjr")]
        public string Submitter {
            get {
                return this._submitter;
            }
            set {
                this._submitter = value;
            }
        }

        /// <summary>
        /// This member is unnamed, so its wire element is the property name; it is separate from
        /// Submitter.
        /// </summary>
        [DataMember]
        public string tjrid {
            get {
                return this._tjrid;
            }
            set {
                this._tjrid = value;
            }
        }

        [DataMember(Name = "tjjgid")]
        public string SubmitOrgId {
            get {
                return this._submitOrgId;
            }
            set {
                this._submitOrgId = value;
            }
        }

        [DataMember(Name = "tjjgmc")]
        public string SubmitOrgName {
            get {
                return this._submitOrgName;
            }
            set {
                this._submitOrgName = value;
            }
        }

        [DataMember(Name = "bz")]
        public string Remark {
            get {
                return this._remark;
            }
            set {
                this._remark = value;
            }
        }

        /// <summary>
        /// State is a byte with the wire name zt in all four contracts, so any value read from it
        /// fits 0 to 255. Reading a payload value outside that range fails rather than wrapping.
        /// </summary>
        [DataMember(Name = "zt")]
        public byte State {
            get {
                return this._state;
            }
            set {
                this._state = value;
            }
        }

        /// <summary>
        /// This member is unnamed, so its wire element keeps the underscore spelling. No setter
        /// here updates it, so it changes only when a caller assigns it.
        /// </summary>
        [DataMember]
        public DateTime last_modified {
            get {
                return this._last_modified;
            }
            set {
                this._last_modified = value;
            }
        }
    }
}
