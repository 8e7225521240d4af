/*
 * Defines three serializable record classes. Each one is mutable, and its private fields are read
 * and written through public properties that do no validation and have no side effects. The
 * [DataContract] and [DataMember] attributes let DataContractSerializer exchange these objects
 * under their class and property names. A caller creates an instance with the parameterless
 * constructor, which leaves strings empty, flags false, and dates, bytes and decimals at the
 * values read from DefaultValue. The caller then assigns properties in any order, because no
 * property reads or changes another. The three classes open and close with the same members and
 * each carries a RegistrationId string, but nothing here links or checks records across them.
 */
using System;
using System.Data.SqlClient;
using System.Data.OleDb;
using System.Runtime.Serialization;
using eroStandComm;
using Database;

namespace Database
{
    /// <summary>
    /// DataContractSerializer writes only the [DataMember] properties below, so the private fields
    /// are never serialized themselves. No Name is given, so each element takes the property name
    /// exactly, including its case. No Order is set either, so members are written alphabetically
    /// rather than in declaration order. Moving a property within the class therefore changes
    /// nothing on the wire, while renaming one changes the contract.
    /// </summary>
    [DataContract]
    public class rz_sj_lasc_scdj
    {

        /// <summary>
        /// These initializers run when code calls new rz_sj_lasc_scdj(), so strings start as
        /// string.Empty rather than null. DataContractSerializer builds objects without running
        /// constructors or field initializers, though. A member missing from an incoming payload
        /// therefore comes back as its CLR default: null for strings, DateTime.MinValue, zero or
        /// false.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// _rq and every other DateTime field start at DefaultValue.DefaultValueForNullDate, the
        /// same member in all three classes. Code that tests whether a date was filled in can
        /// compare against that member, and stays consistent if the sentinel changes.
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _djid = string.Empty;
        private string _grid = string.Empty;
        private string _sclx = string.Empty;
        private string _groupid = string.Empty;
        private string _scbh = string.Empty;
        private string _lxdh = string.Empty;
        private string _hyzk = string.Empty;
        /// <summary>
        /// _jhnl, _czrk and _zt are bytes, so they hold only 0 through 255. An int of 300 cast
        /// unchecked to byte becomes 44 (300 − 256) before it reaches the setter, while a checked
        /// cast throws OverflowException instead.
        /// </summary>
        private byte _jhnl = DefaultValue.DefaultValueForByte;
        private byte _czrk = DefaultValue.DefaultValueForByte;
        private string _jtsr = string.Empty;
        private string _zy = string.Empty;
        private string _zy_mx = string.Empty;
        private string _larztj = string.Empty;
        private string _zxqs_ha = string.Empty;
        private string _zxqs_ha_gx = string.Empty;
        private string _zxqs_ha_mc = string.Empty;
        private string _ylfyly = string.Empty;
        /// <summary>
        /// Both decimals start at DefaultValue.DefaultValueForDecimal. The setters store the
        /// assigned decimal unchanged, so its scale is kept: 12.50m stays 12.50m rather than
        /// becoming 12.5m.
        /// </summary>
        private decimal _tgcl_sg = DefaultValue.DefaultValueForDecimal;
        private decimal _tgcl_tz = DefaultValue.DefaultValueForDecimal;
        private string _rylx = string.Empty;
        private string _zxzxqk = string.Empty;
        private string _wjqk = string.Empty;
        /// <summary>
        /// These six Boolean fields start false and are independent of each other. Nothing in this
        /// class keeps IsFiled, lasc_rxa, lasc_gja and the two _finish flags in step. For example,
        /// lasc_rxa_finish can be true while lasc_rxa is false unless callers prevent it.
        /// </summary>
        private Boolean _gzs = false;
        private Boolean _lasc = false;
        private Boolean _lasc_rxa = false;
        private Boolean _lasc_gja = false;
        private DateTime _lasc_rq = DefaultValue.DefaultValueForNullDate;
        private Boolean _lasc_rxa_finish = false;
        private Boolean _lasc_gja_finish = false;
        private string _lasc_sm = string.Empty;
        private string _lasc_process = string.Empty;
        private string _lasc_scdwid = string.Empty;
        private string _lasc_scdwmc = string.Empty;
        private DateTime _djrq = DefaultValue.DefaultValueForNullDate;
        private string _djjgid = string.Empty;
        private string _djjgmc = string.Empty;
        private string _djr = string.Empty;
        private string _djrid = string.Empty;
        /// <summary>
        /// _dwid, _zt and _last_modified close the field list in each of the three classes, just as
        /// _rzid through _yhid open it. There is no common base class, so a change to any of these
        /// shared members has to be repeated in all three.
        /// </summary>
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The body is empty; the field initializers above run before it and supply every default.
        /// Callers fill the object property by property afterwards.
        /// </summary>
        public rz_sj_lasc_scdj()
        { }
        /// <summary>
        /// Every setter in this class stores its value unchanged, with no null check, trimming or
        /// length limit. Null and empty strings are therefore both accepted, and only the caller
        /// tells them apart.
        /// </summary>
        [DataMember]
        public string RecordId
        {
            get { return _rzid; }
            set
            {
                _rzid = value;
            }
        }
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set
            {
                _czyid = value;
            }
        }
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set
            {
                _czyxm = value;
            }
        }
        /// <summary>
        /// The setter keeps the DateTime exactly, including its Kind. No conversion to local or UTC
        /// time happens here, so values with different Kinds from different callers stay mixed.
        /// </summary>
        [DataMember]
        public System.DateTime RecordDate
        {
            get { return _rq; }
            set
            {
                _rq = value;
            }
        }
        /// <summary>
        /// Lower-case names such as status are part of the serialized contract, and
        /// DataContractSerializer matches element names case-sensitively. Renaming this property to
        /// Status would stop existing payloads from filling it. The string status and the byte
        /// StatusCode are separate fields that nothing here ties together.
        /// </summary>
        [DataMember]
        public string status
        {
            get { return _status; }
            set
            {
                _status = value;
            }
        }
        [DataMember]
        public string RecordRemark
        {
            get { return _rzbz; }
            set
            {
                _rzbz = value;
            }
        }
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set
            {
                _yhid = value;
            }
        }
        [DataMember]
        public string RegistrationId
        {
            get { return _djid; }
            set
            {
                _djid = value;
            }
        }
        [DataMember]
        public string PersonId
        {
            get { return _grid; }
            set
            {
                _grid = value;
            }
        }
        [DataMember]
        public string FilingType
        {
            get { return _sclx; }
            set
            {
                _sclx = value;
            }
        }
        [DataMember]
        public string groupid
        {
            get { return _groupid; }
            set
            {
                _groupid = value;
            }
        }
        [DataMember]
        public string FilingNumber
        {
            get { return _scbh; }
            set
            {
                _scbh = value;
            }
        }
        [DataMember]
        public string ContactPhone
        {
            get { return _lxdh; }
            set
            {
                _lxdh = value;
            }
        }
        [DataMember]
        public string MaritalStatus
        {
            get { return _hyzk; }
            set
            {
                _hyzk = value;
            }
        }
        /// <summary>
        /// The value is written to the byte _jhnl, so callers holding an int must cast it, and the
        /// wrap-around noted at the field list applies.
        /// </summary>
        [DataMember]
        public byte ReportedAge
        {
            get { return _jhnl; }
            set
            {
                _jhnl = value;
            }
        }
        [DataMember]
        public byte ResidentCode
        {
            get { return _czrk; }
            set
            {
                _czrk = value;
            }
        }
        [DataMember]
        public string HouseholdIncome
        {
            get { return _jtsr; }
            set
            {
                _jtsr = value;
            }
        }
        [DataMember]
        public string Occupation
        {
            get { return _zy; }
            set
            {
                _zy = value;
            }
        }
        [DataMember]
        public string OccupationDetail
        {
            get { return _zy_mx; }
            set
            {
                _zy_mx = value;
            }
        }
        [DataMember]
        public string FilingCondition
        {
            get { return _larztj; }
            set
            {
                _larztj = value;
            }
        }
        [DataMember]
        public string ExecutionPlan
        {
            get { return _zxqs_ha; }
            set
            {
                _zxqs_ha = value;
            }
        }
        [DataMember]
        public string ExecutionPlanRelation
        {
            get { return _zxqs_ha_gx; }
            set
            {
                _zxqs_ha_gx = value;
            }
        }
        [DataMember]
        public string ExecutionPlanName
        {
            get { return _zxqs_ha_mc; }
            set
            {
                _zxqs_ha_mc = value;
            }
        }
        [DataMember]
        public string TriggerReason
        {
            get { return _ylfyly; }
            set
            {
                _ylfyly = value;
            }
        }
        /// <summary>
        /// TreatmentCostReported and TreatmentCostAdjusted live in separate fields and neither is
        /// computed from the other. Setting one leaves the other at its previous value or its
        /// default.
        /// </summary>
        [DataMember]
        public Decimal TreatmentCostReported
        {
            get { return _tgcl_sg; }
            set
            {
                _tgcl_sg = value;
            }
        }
        [DataMember]
        public Decimal TreatmentCostAdjusted
        {
            get { return _tgcl_tz; }
            set
            {
                _tgcl_tz = value;
            }
        }
        [DataMember]
        public string PersonnelType
        {
            get { return _rylx; }
            set
            {
                _rylx = value;
            }
        }
        [DataMember]
        public string CurrentStatusDetail
        {
            get { return _zxzxqk; }
            set
            {
                _zxzxqk = value;
            }
        }
        [DataMember]
        public string DocumentStatus
        {
            get { return _wjqk; }
            set
            {
                _wjqk = value;
            }
        }
        [DataMember]
        public Boolean NoticeIssued
        {
            get { return _gzs; }
            set
            {
                _gzs = value;
            }
        }
        [DataMember]
        public Boolean IsFiled
        {
            get { return _lasc; }
            set
            {
                _lasc = value;
            }
        }
        [DataMember]
        public Boolean lasc_rxa
        {
            get { return _lasc_rxa; }
            set
            {
                _lasc_rxa = value;
            }
        }
        [DataMember]
        public Boolean lasc_gja
        {
            get { return _lasc_gja; }
            set
            {
                _lasc_gja = value;
            }
        }
        /// <summary>
        /// lasc_rq is stored apart from RecordDate and RegistrationDate, and none of the three is
        /// derived from another. Each starts at the shared null-date sentinel until a caller
        /// assigns it.
        /// </summary>
        [DataMember]
        public System.DateTime lasc_rq
        {
            get { return _lasc_rq; }
            set
            {
                _lasc_rq = value;
            }
        }
        [DataMember]
        public Boolean lasc_rxa_finish
        {
            get { return _lasc_rxa_finish; }
            set
            {
                _lasc_rxa_finish = value;
            }
        }
        [DataMember]
        public Boolean lasc_gja_finish
        {
            get { return _lasc_gja_finish; }
            set
            {
                _lasc_gja_finish = value;
            }
        }
        [DataMember]
        public string lasc_sm
        {
            get { return _lasc_sm; }
            set
            {
                _lasc_sm = value;
            }
        }
        [DataMember]
        public string lasc_process
        {
            get { return _lasc_process; }
            set
            {
                _lasc_process = value;
            }
        }
        [DataMember]
        public string lasc_scdwid
        {
            get { return _lasc_scdwid; }
            set
            {
                _lasc_scdwid = value;
            }
        }
        [DataMember]
        public string lasc_scdwmc
        {
            get { return _lasc_scdwmc; }
            set
            {
                _lasc_scdwmc = value;
            }
        }
        [DataMember]
        public System.DateTime RegistrationDate
        {
            get { return _djrq; }
            set
            {
                _djrq = value;
            }
        }
        /// <summary>
        /// Id and name pairs, such as RegistrationOrgId with RegistrationOrgName or lasc_scdwid
        /// with lasc_scdwmc, are stored independently. Changing the id does not update the name, so
        /// callers must set both.
        /// </summary>
        [DataMember]
        public string RegistrationOrgId
        {
            get { return _djjgid; }
            set
            {
                _djjgid = value;
            }
        }
        [DataMember]
        public string RegistrationOrgName
        {
            get { return _djjgmc; }
            set
            {
                _djjgmc = value;
            }
        }
        [DataMember]
        public string Registrar
        {
            get { return _djr; }
            set
            {
                _djr = value;
            }
        }
        [DataMember]
        public string djrid
        {
            get { return _djrid; }
            set
            {
                _djrid = value;
            }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set
            {
                _dwid = value;
            }
        }
        [DataMember]
        public byte StatusCode
        {
            get { return _zt; }
            set
            {
                _zt = value;
            }
        }
        /// <summary>
        /// last_modified holds whatever the caller assigns. No other setter touches it, so it
        /// reflects the last explicit assignment rather than the last edit to the object.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set
            {
                _last_modified = value;
            }
        }
    }
    /// <summary>
    /// Serialized the same way as rz_sj_lasc_scdj, with the same seven leading and three trailing
    /// members. Its data contract name comes from its own class name, so a payload written for one
    /// of these classes is not read as another even though many member names match.
    /// </summary>
    [DataContract]
    public class rz_sj_lasc_sfdj
    {

        /// <summary>
        /// These initializers behave as in the class above. A new instance gets string.Empty and
        /// sentinel dates, while members absent from a deserialized payload come back as CLR
        /// defaults.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sfid = string.Empty;
        private string _djid = string.Empty;
        private DateTime _sfrq = DefaultValue.DefaultValueForNullDate;
        private string _sfr = string.Empty;
        private string _sfrid = string.Empty;
        private string _sfjgid = string.Empty;
        private string _sfjgmc = string.Empty;
        private string _sffs = string.Empty;
        private string _sfqk = string.Empty;
        /// <summary>
        /// The _rxa_ and _gja_ fields form parallel groups of the same shape: data, method, unit
        /// name, date and remark. They share no storage, so filling one group leaves the other at
        /// its defaults.
        /// </summary>
        private string _rxa_bljc = string.Empty;
        private string _rxa_bljcjgmc = string.Empty;
        private string _rxa_bljgjgid = string.Empty;
        private string _rxa_blzdr = string.Empty;
        private string _rxa_blzdrid = string.Empty;
        private DateTime _rxa_bljcrq = DefaultValue.DefaultValueForNullDate;
        private string _rxa_jszl = string.Empty;
        private string _rxa_jszl_ff = string.Empty;
        private string _rxa_jszl_dwmc = string.Empty;
        private DateTime _rxa_jszl_rq = DefaultValue.DefaultValueForNullDate;
        private string _rxa_jszl_bz = string.Empty;
        private string _gja_jszl = string.Empty;
        private string _gja_jszl_ff = string.Empty;
        private string _gja_jszl_dwmc = string.Empty;
        private DateTime _gja_jszl_rq = DefaultValue.DefaultValueForNullDate;
        private string _gja_jszl_bz = string.Empty;
        private string _qtzl_sfqk = string.Empty;
        private string _qtzl_jszl = string.Empty;
        private string _qtzl_jszl_bz = string.Empty;
        private string _sfbz = string.Empty;
        /// <summary>
        /// _xcsfrq is set only through NextVisitDate and is never computed from _sfrq here. A
        /// caller that wants a visit 30 days after the current one must assign
        /// VisitDate.AddDays(30) itself.
        /// </summary>
        private DateTime _xcsfrq = DefaultValue.DefaultValueForNullDate;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The body is empty; only the field initializers give this object its defaults.
        /// </summary>
        public rz_sj_lasc_sfdj()
        { }
        /// <summary>
        /// Each setter in this class stores its value as given, with no null check or format check.
        /// An assigned null string stays null, unlike the string.Empty a fresh instance starts
        /// with.
        /// </summary>
        [DataMember]
        public string RecordId
        {
            get { return _rzid; }
            set
            {
                _rzid = value;
            }
        }
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set
            {
                _czyid = value;
            }
        }
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set
            {
                _czyxm = value;
            }
        }
        [DataMember]
        public System.DateTime RecordDate
        {
            get { return _rq; }
            set
            {
                _rq = value;
            }
        }
        [DataMember]
        public string status
        {
            get { return _status; }
            set
            {
                _status = value;
            }
        }
        [DataMember]
        public string RecordRemark
        {
            get { return _rzbz; }
            set
            {
                _rzbz = value;
            }
        }
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set
            {
                _yhid = value;
            }
        }
        [DataMember]
        public string VisitId
        {
            get { return _sfid; }
            set
            {
                _sfid = value;
            }
        }
        [DataMember]
        public string RegistrationId
        {
            get { return _djid; }
            set
            {
                _djid = value;
            }
        }
        /// <summary>
        /// VisitDate is kept as given, and no code relates it to RecordDate or NextVisitDate. A
        /// next visit dated earlier than this one is stored without complaint.
        /// </summary>
        [DataMember]
        public System.DateTime VisitDate
        {
            get { return _sfrq; }
            set
            {
                _sfrq = value;
            }
        }
        [DataMember]
        public string Visitor
        {
            get { return _sfr; }
            set
            {
                _sfr = value;
            }
        }
        /// <summary>
        /// Visitor and sfrid are separate strings, and nothing here keeps the name consistent with
        /// the id.
        /// </summary>
        [DataMember]
        public string sfrid
        {
            get { return _sfrid; }
            set
            {
                _sfrid = value;
            }
        }
        [DataMember]
        public string VisitOrgId
        {
            get { return _sfjgid; }
            set
            {
                _sfjgid = value;
            }
        }
        [DataMember]
        public string VisitOrgName
        {
            get { return _sfjgmc; }
            set
            {
                _sfjgmc = value;
            }
        }
        [DataMember]
        public string VisitMethod
        {
            get { return _sffs; }
            set
            {
                _sffs = value;
            }
        }
        [DataMember]
        public string VisitSituation
        {
            get { return _sfqk; }
            set
            {
                _sfqk = value;
            }
        }
        [DataMember]
        public string RxaHandlingInspection
        {
            get { return _rxa_bljc; }
            set
            {
                _rxa_bljc = value;
            }
        }
        /// <summary>
        /// Serialized names come from these property names, not from the fields behind them. The
        /// fields can be renamed freely, but renaming a property changes the contract.
        /// </summary>
        [DataMember]
        public string RxaHandlingOrgName
        {
            get { return _rxa_bljcjgmc; }
            set
            {
                _rxa_bljcjgmc = value;
            }
        }
        [DataMember]
        public string RxaHandlingOrgId
        {
            get { return _rxa_bljgjgid; }
            set
            {
                _rxa_bljgjgid = value;
            }
        }
        [DataMember]
        public string RxaHandler
        {
            get { return _rxa_blzdr; }
            set
            {
                _rxa_blzdr = value;
            }
        }
        [DataMember]
        public string rxa_blzdrid
        {
            get { return _rxa_blzdrid; }
            set
            {
                _rxa_blzdrid = value;
            }
        }
        /// <summary>
        /// RxaHandlingDate starts at the shared null-date sentinel and is independent of
        /// RxaTechnicalDate and GjaTechnicalDate. Setting one of these dates leaves the others
        /// unchanged.
        /// </summary>
        [DataMember]
        public System.DateTime RxaHandlingDate
        {
            get { return _rxa_bljcrq; }
            set
            {
                _rxa_bljcrq = value;
            }
        }
        [DataMember]
        public string RxaTechnicalData
        {
            get { return _rxa_jszl; }
            set
            {
                _rxa_jszl = value;
            }
        }
        [DataMember]
        public string RxaTechnicalMethod
        {
            get { return _rxa_jszl_ff; }
            set
            {
                _rxa_jszl_ff = value;
            }
        }
        [DataMember]
        public string RxaTechnicalUnitName
        {
            get { return _rxa_jszl_dwmc; }
            set
            {
                _rxa_jszl_dwmc = value;
            }
        }
        [DataMember]
        public System.DateTime RxaTechnicalDate
        {
            get { return _rxa_jszl_rq; }
            set
            {
                _rxa_jszl_rq = value;
            }
        }
        [DataMember]
        public string RxaTechnicalRemark
        {
            get { return _rxa_jszl_bz; }
            set
            {
                _rxa_jszl_bz = value;
            }
        }
        [DataMember]
        public string GjaTechnicalData
        {
            get { return _gja_jszl; }
            set
            {
                _gja_jszl = value;
            }
        }
        [DataMember]
        public string GjaTechnicalMethod
        {
            get { return _gja_jszl_ff; }
            set
            {
                _gja_jszl_ff = value;
            }
        }
        [DataMember]
        public string GjaTechnicalUnitName
        {
            get { return _gja_jszl_dwmc; }
            set
            {
                _gja_jszl_dwmc = value;
            }
        }
        [DataMember]
        public System.DateTime GjaTechnicalDate
        {
            get { return _gja_jszl_rq; }
            set
            {
                _gja_jszl_rq = value;
            }
        }
        [DataMember]
        public string GjaTechnicalRemark
        {
            get { return _gja_jszl_bz; }
            set
            {
                _gja_jszl_bz = value;
            }
        }
        /// <summary>
        /// The three Other* members form a third group beside the Rxa and Gja ones. It holds text
        /// only, with no date or unit fields.
        /// </summary>
        [DataMember]
        public string OtherVisitSituation
        {
            get { return _qtzl_sfqk; }
            set
            {
                _qtzl_sfqk = value;
            }
        }
        [DataMember]
        public string OtherTechnicalData
        {
            get { return _qtzl_jszl; }
            set
            {
                _qtzl_jszl = value;
            }
        }
        [DataMember]
        public string OtherTechnicalRemark
        {
            get { return _qtzl_jszl_bz; }
            set
            {
                _qtzl_jszl_bz = value;
            }
        }
        [DataMember]
        public string VisitRemark
        {
            get { return _sfbz; }
            set
            {
                _sfbz = value;
            }
        }
        [DataMember]
        public System.DateTime NextVisitDate
        {
            get { return _xcsfrq; }
            set
            {
                _xcsfrq = value;
            }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set
            {
                _dwid = value;
            }
        }
        [DataMember]
        public byte StatusCode
        {
            get { return _zt; }
            set
            {
                _zt = value;
            }
        }
        /// <summary>
        /// last_modified changes only when a caller assigns it, as in rz_sj_lasc_scdj.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set
            {
                _last_modified = value;
            }
        }
    }
    /// <summary>
    /// A third data contract with the same shared leading and trailing members. Besides
    /// RegistrationId, it carries PersonId, which rz_sj_lasc_scdj also has. It adds a block of _zj
    /// fields and a block of _js fields, and no state transitions are enforced between those
    /// blocks.
    /// </summary>
    [DataContract]
    public class rz_sj_lasc_zz
    {

        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _zzid = string.Empty;
        private string _djid = string.Empty;
        private string _grid = string.Empty;
        private string _bqzd = string.Empty;
        private DateTime _zjrq = DefaultValue.DefaultValueForNullDate;
        private string _zjdwid = string.Empty;
        private string _zjdwmc = string.Empty;
        private string _zjr = string.Empty;
        private string _zjrid = string.Empty;
        private string _zjksid = string.Empty;
        private string _zjksmc = string.Empty;
        private string _zjys = string.Empty;
        private string _zjysid = string.Empty;
        private string _zjlxr = string.Empty;
        private string _zjlxrid = string.Empty;
        private string _zjlxdh = string.Empty;
        private string _zrdwid = string.Empty;
        private string _zrdwmc = string.Empty;
        /// <summary>
        /// _js starts false and _js_rq starts at the sentinel date. Nothing here sets one when the
        /// other changes, so IsAccepted can be true while AcceptanceDate still holds the sentinel.
        /// </summary>
        private Boolean _js = false;
        private string _js_status = string.Empty;
        private DateTime _js_rq = DefaultValue.DefaultValueForNullDate;
        private string _js_ryid = string.Empty;
        private string _js_ys = string.Empty;
        private string _js_ksid = string.Empty;
        private string _js_ksmc = string.Empty;
        private string _js_sm = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The body is empty; defaults come only from the field initializers above.
        /// </summary>
        public rz_sj_lasc_zz()
        { }
        [DataMember]
        public string RecordId
        {
            get { return _rzid; }
            set
            {
                _rzid = value;
            }
        }
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set
            {
                _czyid = value;
            }
        }
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set
            {
                _czyxm = value;
            }
        }
        [DataMember]
        public System.DateTime RecordDate
        {
            get { return _rq; }
            set
            {
                _rq = value;
            }
        }
        [DataMember]
        public string status
        {
            get { return _status; }
            set
            {
                _status = value;
            }
        }
        [DataMember]
        public string RecordRemark
        {
            get { return _rzbz; }
            set
            {
                _rzbz = value;
            }
        }
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set
            {
                _yhid = value;
            }
        }
        [DataMember]
        public string ReferralId
        {
            get { return _zzid; }
            set
            {
                _zzid = value;
            }
        }
        [DataMember]
        public string RegistrationId
        {
            get { return _djid; }
            set
            {
                _djid = value;
            }
        }
        [DataMember]
        public string PersonId
        {
            get { return _grid; }
            set
            {
                _grid = value;
            }
        }
        [DataMember]
        public string DiagnosisNote
        {
            get { return _bqzd; }
            set
            {
                _bqzd = value;
            }
        }
        [DataMember]
        public System.DateTime ReferralDate
        {
            get { return _zjrq; }
            set
            {
                _zjrq = value;
            }
        }
        [DataMember]
        public string ReferringUnitId
        {
            get { return _zjdwid; }
            set
            {
                _zjdwid = value;
            }
        }
        [DataMember]
        public string ReferringUnitName
        {
            get { return _zjdwmc; }
            set
            {
                _zjdwmc = value;
            }
        }
        [DataMember]
        public string Referrer
        {
            get { return _zjr; }
            set
            {
                _zjr = value;
            }
        }
        [DataMember]
        public string ReferrerId
        {
            get { return _zjrid; }
            set
            {
                _zjrid = value;
            }
        }
        /// <summary>
        /// zjksid keeps a lower-case name on the wire while its neighbours use PascalCase. The
        /// serializer matches either form exactly, so neither can be renamed without changing the
        /// contract.
        /// </summary>
        [DataMember]
        public string zjksid
        {
            get { return _zjksid; }
            set
            {
                _zjksid = value;
            }
        }
        [DataMember]
        public string ReferringDeptName
        {
            get { return _zjksmc; }
            set
            {
                _zjksmc = value;
            }
        }
        [DataMember]
        public string ReferringDoctor
        {
            get { return _zjys; }
            set
            {
                _zjys = value;
            }
        }
        [DataMember]
        public string ReferringDoctorId
        {
            get { return _zjysid; }
            set
            {
                _zjysid = value;
            }
        }
        [DataMember]
        public string ReferralContact
        {
            get { return _zjlxr; }
            set
            {
                _zjlxr = value;
            }
        }
        [DataMember]
        public string ReferralContactId
        {
            get { return _zjlxrid; }
            set
            {
                _zjlxrid = value;
            }
        }
        [DataMember]
        public string ReferralContactPhone
        {
            get { return _zjlxdh; }
            set
            {
                _zjlxdh = value;
            }
        }
        [DataMember]
        public string ReceivingUnitId
        {
            get { return _zrdwid; }
            set
            {
                _zrdwid = value;
            }
        }
        [DataMember]
        public string ReceivingUnitName
        {
            get { return _zrdwmc; }
            set
            {
                _zrdwmc = value;
            }
        }
        [DataMember]
        public Boolean IsAccepted
        {
            get { return _js; }
            set
            {
                _js = value;
            }
        }
        /// <summary>
        /// js_status is a free-form string, independent of IsAccepted and of StatusCode, and the
        /// class does not restrict its values.
        /// </summary>
        [DataMember]
        public string js_status
        {
            get { return _js_status; }
            set
            {
                _js_status = value;
            }
        }
        [DataMember]
        public System.DateTime AcceptanceDate
        {
            get { return _js_rq; }
            set
            {
                _js_rq = value;
            }
        }
        /// <summary>
        /// js_ryid and AcceptingDoctor are stored separately. Nothing here keeps the id consistent
        /// with the name.
        /// </summary>
        [DataMember]
        public string js_ryid
        {
            get { return _js_ryid; }
            set
            {
                _js_ryid = value;
            }
        }
        [DataMember]
        public string AcceptingDoctor
        {
            get { return _js_ys; }
            set
            {
                _js_ys = value;
            }
        }
        [DataMember]
        public string js_ksid
        {
            get { return _js_ksid; }
            set
            {
                _js_ksid = value;
            }
        }
        [DataMember]
        public string AcceptingDeptName
        {
            get { return _js_ksmc; }
            set
            {
                _js_ksmc = value;
            }
        }
        [DataMember]
        public string AcceptanceNote
        {
            get { return _js_sm; }
            set
            {
                _js_sm = value;
            }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set
            {
                _dwid = value;
            }
        }
        /// <summary>
        /// StatusCode is a byte, so it holds 0–255. It starts at DefaultValue.DefaultValueForByte
        /// and is independent of the status string above.
        /// </summary>
        [DataMember]
        public byte StatusCode
        {
            get { return _zt; }
            set
            {
                _zt = value;
            }
        }
        /// <summary>
        /// Updated only by explicit assignment. Setting any other property here leaves it
        /// unchanged.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set
            {
                _last_modified = value;
            }
        }
    }
}
