/*
 * Defines three data-contract record types, DeferralRegistrationLog, AppointmentNoticeLog and
 * AppointmentListLog, for DataContractSerializer and compatible serializers. Each public property
 * passes straight through to one private field. There is no validation, conversion or logic across
 * properties, so whatever a caller or deserializer assigns is stored as is. All three types begin
 * with the same member set (LogId, OperatorId, OperatorName, Date, status, LogRemark, UserId) and
 * end with UnitId, State and last_modified, with type-specific data in between. Defaults come from
 * field initializers (string.Empty, false, or constants from eroStandComm.DefaultValue), and these
 * hold only for instances created with new.
 */
using System;
using System.Runtime.Serialization; 

namespace Database{
    /// <summary>
    /// Serialization here is opt-in: only members marked DataMember are written, and the private
    /// fields are not marked, so only the properties appear. Each one uses its exact property name
    /// as the element name, lowercase ones such as status and ar_aboxx included. Renaming a
    /// property therefore changes the contract, and payloads that use the old name no longer bind
    /// unless the attribute is given an explicit Name.
    /// </summary>
    [DataContract] 
    public class DeferralRegistrationLog {
        /// <summary>
        /// The constructor body is empty, so a new instance gets its defaults from the field
        /// initializers, which run before it. DataContractSerializer calls neither the constructor
        /// nor the initializers when it deserializes. A member missing from the incoming data is
        /// left at its CLR default: null for strings, DateTime.MinValue for dates, 0 for bytes and
        /// false for bools, not the values written below.
        /// </summary>
        public DeferralRegistrationLog() {
        } 
        /// <summary>
        /// String fields start as string.Empty on new instances so reads do not hit null by
        /// default. The setters have no guard, though, so assigning null stores null, and code that
        /// reads members like LogId.Length must still allow for it.
        /// </summary>
        private string _rzid = string.Empty;
        /// <summary>
        /// No DataMember here sets Order, so the serializer writes these members alphabetically by
        /// name rather than in declaration order. Moving declarations around does not change the
        /// output, but adding or renaming a member can change its position among the others.
        /// </summary>
        [DataMember] 
        public string LogId {
            get{ return  _rzid; }
            set{ _rzid = value; }
        } 
        private string _czyid = string.Empty;
        [DataMember] 
        public string OperatorId {
            get{ return  _czyid; }
            set{ _czyid = value; }
        } 
        private string _czyxm = string.Empty;
        [DataMember] 
        public string OperatorName {
            get{ return  _czyxm; }
            set{ _czyxm = value; }
        } 
        /// <summary>
        /// DateTime fields default to eroStandComm.DefaultValue.DefaultValueForNullDate, not
        /// default(DateTime). Code that checks whether a date was ever set must compare against
        /// that same constant rather than assume a particular date. A deserialized instance without
        /// the element holds DateTime.MinValue instead, so the two "unset" forms can differ.
        /// </summary>
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember] 
        public DateTime Date {
            get{ return  _rq; }
            set{ _rq = value; }
        } 
        /// <summary>
        /// status is a free-form string that is stored apart from the byte State further down.
        /// Setting one does not touch the other, and no rule in this class keeps them consistent.
        /// </summary>
        private string _status = string.Empty;
        [DataMember] 
        public string status {
            get{ return  _status; }
            set{ _status = value; }
        } 
        private string _rzbz = string.Empty;
        [DataMember] 
        public string LogRemark {
            get{ return  _rzbz; }
            set{ _rzbz = value; }
        } 
        private string _yhid = string.Empty;
        [DataMember] 
        public string UserId {
            get{ return  _yhid; }
            set{ _yhid = value; }
        } 
        private string _swid = string.Empty;
        [DataMember] 
        public string TransactionId {
            get{ return  _swid; }
            set{ _swid = value; }
        } 
        private string _xm = string.Empty;
        [DataMember] 
        public string PersonName {
            get{ return  _xm; }
            set{ _xm = value; }
        } 
        private string _sfz_hm = string.Empty;
        [DataMember] 
        public string IdCardNumber {
            get{ return  _sfz_hm; }
            set{ _sfz_hm = value; }
        } 
        private DateTime _csrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember] 
        public DateTime BirthDate {
            get{ return  _csrq; }
            set{ _csrq = value; }
        } 
        private string _mz = string.Empty;
        [DataMember] 
        public string Ethnicity {
            get{ return  _mz; }
            set{ _mz = value; }
        } 
        private string _lxdh = string.Empty;
        [DataMember] 
        public string PhoneNumber {
            get{ return  _lxdh; }
            set{ _lxdh = value; }
        } 
        private string _whcd = string.Empty;
        [DataMember] 
        public string EducationLevel {
            get{ return  _whcd; }
            set{ _whcd = value; }
        } 
        private string _hyzk = string.Empty;
        [DataMember] 
        public string MaritalStatus {
            get{ return  _hyzk; }
            set{ _hyzk = value; }
        } 
        /// <summary>
        /// First of a four-part group (HouseholdRegionCode, HouseholdAreaId, HouseholdAreaName,
        /// HouseholdAddressDetail). Each part is stored separately, so nothing keeps the code, id,
        /// name and detail in step when only one of them changes.
        /// </summary>
        private string _hkdz_arrdqid = string.Empty;
        [DataMember] 
        public string HouseholdRegionCode {
            get{ return  _hkdz_arrdqid; }
            set{ _hkdz_arrdqid = value; }
        } 
        private string _hkdz_dqid = string.Empty;
        [DataMember] 
        public string HouseholdAreaId {
            get{ return  _hkdz_dqid; }
            set{ _hkdz_dqid = value; }
        } 
        private string _hkdz_dqfhmc = string.Empty;
        [DataMember] 
        public string HouseholdAreaName {
            get{ return  _hkdz_dqfhmc; }
            set{ _hkdz_dqfhmc = value; }
        } 
        private string _hkdz_mx = string.Empty;
        [DataMember] 
        public string HouseholdAddressDetail {
            get{ return  _hkdz_mx; }
            set{ _hkdz_mx = value; }
        } 
        /// <summary>
        /// Same four-part shape as the Household group above. The Residence values are independent
        /// copies, so setting one group never fills in the other.
        /// </summary>
        private string _jtzz_arrdqid = string.Empty;
        [DataMember] 
        public string ResidenceRegionCode {
            get{ return  _jtzz_arrdqid; }
            set{ _jtzz_arrdqid = value; }
        } 
        private string _jtzz_dqid = string.Empty;
        [DataMember] 
        public string ResidenceAreaId {
            get{ return  _jtzz_dqid; }
            set{ _jtzz_dqid = value; }
        } 
        private string _jtzz_dqfhmc = string.Empty;
        [DataMember] 
        public string ResidenceAreaName {
            get{ return  _jtzz_dqfhmc; }
            set{ _jtzz_dqfhmc = value; }
        } 
        private string _jtzz_mx = string.Empty;
        [DataMember] 
        public string ResidenceAddressDetail {
            get{ return  _jtzz_mx; }
            set{ _jtzz_mx = value; }
        } 
        /// <summary>
        /// Byte fields hold only 0 to 255 and start at
        /// eroStandComm.DefaultValue.DefaultValueForByte. Assigning an int needs an explicit cast,
        /// which wraps silently in an unchecked context: 300 becomes 44 (300 − 256). Any range
        /// check therefore belongs to the caller.
        /// </summary>
        private byte _yc = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte Grade {
            get{ return  _yc; }
            set{ _yc = value; }
        } 
        private byte _cc = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte Level {
            get{ return  _cc; }
            set{ _cc = value; }
        } 
        private string _hyjh = string.Empty;
        [DataMember] 
        public string MarriageRecordNo {
            get{ return  _hyjh; }
            set{ _hyjh = value; }
        } 
        /// <summary>
        /// A bool defaults to false both on new instances and when the element is missing from
        /// deserialized data. A reader cannot tell "never set" apart from an explicit false.
        /// </summary>
        private bool _jhw_bl = false;
        [DataMember] 
        public bool IsBlocked {
            get{ return  _jhw_bl; }
            set{ _jhw_bl = value; }
        } 
        private string _rsfs = string.Empty;
        [DataMember] 
        public string EntryMethod {
            get{ return  _rsfs; }
            set{ _rsfs = value; }
        } 
        private DateTime _mcyj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember] 
        public DateTime OpinionDate {
            get{ return  _mcyj; }
            set{ _mcyj = value; }
        } 
        private string _yxjdyy = string.Empty;
        [DataMember] 
        public string ValidationReason {
            get{ return  _yxjdyy; }
            set{ _yxjdyy = value; }
        } 
        private string _yxjdyyid = string.Empty;
        [DataMember] 
        public string ValidationReasonId {
            get{ return  _yxjdyyid; }
            set{ _yxjdyyid = value; }
        } 
        /// <summary>
        /// From here the ArchivedXxx members are kept apart from the similarly named members above
        /// (for example ArchivedName next to PersonName). No code copies or compares between them,
        /// so each pair must be set on its own.
        /// </summary>
        private string _ar_xm = string.Empty;
        [DataMember] 
        public string ArchivedName {
            get{ return  _ar_xm; }
            set{ _ar_xm = value; }
        } 
        private string _ar_sfzh = string.Empty;
        [DataMember] 
        public string ArchivedIdNumber {
            get{ return  _ar_sfzh; }
            set{ _ar_sfzh = value; }
        } 
        private string _ar_lxdh = string.Empty;
        [DataMember] 
        public string ArchivedPhone {
            get{ return  _ar_lxdh; }
            set{ _ar_lxdh = value; }
        } 
        private string _ar_whcd = string.Empty;
        [DataMember] 
        public string ArchivedEducation {
            get{ return  _ar_whcd; }
            set{ _ar_whcd = value; }
        } 
        private string _ar_mz = string.Empty;
        [DataMember] 
        public string ArchivedEthnicity {
            get{ return  _ar_mz; }
            set{ _ar_mz = value; }
        } 
        private string _ar_hkdz_arrdqid = string.Empty;
        [DataMember] 
        public string ArchivedHouseholdRegionCode {
            get{ return  _ar_hkdz_arrdqid; }
            set{ _ar_hkdz_arrdqid = value; }
        } 
        private string _ar_hkdz_dqid = string.Empty;
        [DataMember] 
        public string ArchivedHouseholdAreaId {
            get{ return  _ar_hkdz_dqid; }
            set{ _ar_hkdz_dqid = value; }
        } 
        private string _ar_hkdz_dqfhmc = string.Empty;
        [DataMember] 
        public string ArchivedHouseholdAreaName {
            get{ return  _ar_hkdz_dqfhmc; }
            set{ _ar_hkdz_dqfhmc = value; }
        } 
        private string _ar_hkdz_mx = string.Empty;
        [DataMember] 
        public string ArchivedHouseholdDetail {
            get{ return  _ar_hkdz_mx; }
            set{ _ar_hkdz_mx = value; }
        } 
        private string _ar_xy = string.Empty;
        [DataMember] 
        public string ArchivedReligion {
            get{ return  _ar_xy; }
            set{ _ar_xy = value; }
        } 
        private string _ar_yj = string.Empty;
        [DataMember] 
        public string ArchivedOpinion {
            get{ return  _ar_yj; }
            set{ _ar_yj = value; }
        } 
        private string _ar_stqk = string.Empty;
        [DataMember] 
        public string ArchivedHealthStatus {
            get{ return  _ar_stqk; }
            set{ _ar_stqk = value; }
        } 
        private string _ar_aboxx = string.Empty;
        /// <summary>
        /// The property name ar_aboxx is also its serialized element name, exactly as written.
        /// </summary>
        [DataMember] 
        public string ar_aboxx {
            get{ return  _ar_aboxx; }
            set{ _ar_aboxx = value; }
        } 
        private string _lxr_xm = string.Empty;
        [DataMember] 
        public string ContactName {
            get{ return  _lxr_xm; }
            set{ _lxr_xm = value; }
        } 
        private string _lxr_gx = string.Empty;
        [DataMember] 
        public string ContactRelation {
            get{ return  _lxr_gx; }
            set{ _lxr_gx = value; }
        } 
        private string _lxr_lxdh = string.Empty;
        [DataMember] 
        public string ContactPhone {
            get{ return  _lxr_lxdh; }
            set{ _lxr_lxdh = value; }
        } 
        /// <summary>
        /// The graduate-related bytes share the byte rules above. Each one is independent, with no
        /// ordering or sum enforced between GraduateLevel, GraduateStage and GraduateTerm.
        /// </summary>
        private byte _yjs_cc = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte GraduateLevel {
            get{ return  _yjs_cc; }
            set{ _yjs_cc = value; }
        } 
        private byte _yjs_jq = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte GraduateStage {
            get{ return  _yjs_jq; }
            set{ _yjs_jq = value; }
        } 
        private byte _yjs_zq = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte GraduateTerm {
            get{ return  _yjs_zq; }
            set{ _yjs_zq = value; }
        } 
        private string _yjs_s = string.Empty;
        [DataMember] 
        public string GraduateSchool {
            get{ return  _yjs_s; }
            set{ _yjs_s = value; }
        } 
        private string _yjs_l = string.Empty;
        [DataMember] 
        public string GraduateLocation {
            get{ return  _yjs_l; }
            set{ _yjs_l = value; }
        } 
        private string _yjs_xk = string.Empty;
        [DataMember] 
        public string GraduateDiscipline {
            get{ return  _yjs_xk; }
            set{ _yjs_xk = value; }
        } 
        private string _yjs_tj = string.Empty;
        [DataMember] 
        public string GraduateConditions {
            get{ return  _yjs_tj; }
            set{ _yjs_tj = value; }
        } 
        /// <summary>
        /// The seven Forecast byte members that start here are separate counters or levels with the
        /// same 0 to 255 range and default. Nothing here derives one from another.
        /// </summary>
        private byte _ycs_ydzc = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte ForecastTransferCount {
            get{ return  _ycs_ydzc; }
            set{ _ycs_ydzc = value; }
        } 
        private byte _ycs_pgc = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte ForecastEvaluationCount {
            get{ return  _ycs_pgc; }
            set{ _ycs_pgc = value; }
        } 
        private byte _ycs_zrlc = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte ForecastResponsibilityLevel {
            get{ return  _ycs_zrlc; }
            set{ _ycs_zrlc = value; }
        } 
        private byte _ycs_rglc = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte ForecastManualLevel {
            get{ return  _ycs_rglc; }
            set{ _ycs_rglc = value; }
        } 
        private byte _ycs_ywlc = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte ForecastBusinessLevel {
            get{ return  _ycs_ywlc; }
            set{ _ycs_ywlc = value; }
        } 
        private byte _ycs_zc = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte ForecastRankCount {
            get{ return  _ycs_zc; }
            set{ _ycs_zc = value; }
        } 
        private byte _ycs_zqyc = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte ForecastTermDeviation {
            get{ return  _ycs_zqyc; }
            set{ _ycs_zqyc = value; }
        } 
        private string _bz = string.Empty;
        [DataMember] 
        public string Remark {
            get{ return  _bz; }
            set{ _bz = value; }
        } 
        /// <summary>
        /// IsConfirmed, IsConfirmationPending and ConfirmDate are stored on their own. Setting
        /// IsConfirmed to true does not stamp ConfirmDate or clear IsConfirmationPending, so
        /// callers must update all related members together.
        /// </summary>
        private bool _qr = false;
        [DataMember] 
        public bool IsConfirmed {
            get{ return  _qr; }
            set{ _qr = value; }
        } 
        private bool _qrjd = false;
        [DataMember] 
        public bool IsConfirmationPending {
            get{ return  _qrjd; }
            set{ _qrjd = value; }
        } 
        private DateTime _qr_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember] 
        public DateTime ConfirmDate {
            get{ return  _qr_rq; }
            set{ _qr_rq = value; }
        } 
        private string _qr_ys = string.Empty;
        [DataMember] 
        public string ConfirmOfficer {
            get{ return  _qr_ys; }
            set{ _qr_ys = value; }
        } 
        private string _qr_ysid = string.Empty;
        /// <summary>
        /// qr_ysid, qr_status and qr_dybid keep these exact lowercase names on the wire. qr_status
        /// is a third status-like string, independent of status and State.
        /// </summary>
        [DataMember] 
        public string qr_ysid {
            get{ return  _qr_ysid; }
            set{ _qr_ysid = value; }
        } 
        private string _qr_status = string.Empty;
        [DataMember] 
        public string qr_status {
            get{ return  _qr_status; }
            set{ _qr_status = value; }
        } 
        private string _qr_sm = string.Empty;
        [DataMember] 
        public string ConfirmNote {
            get{ return  _qr_sm; }
            set{ _qr_sm = value; }
        } 
        private string _qr_dyb = string.Empty;
        [DataMember] 
        public string ConfirmReportName {
            get{ return  _qr_dyb; }
            set{ _qr_dyb = value; }
        } 
        private string _qr_dybid = string.Empty;
        [DataMember] 
        public string qr_dybid {
            get{ return  _qr_dybid; }
            set{ _qr_dybid = value; }
        } 
        private string _dwid = string.Empty;
        [DataMember] 
        public string UnitId {
            get{ return  _dwid; }
            set{ _dwid = value; }
        } 
        /// <summary>
        /// State appears with this same byte type and default in all three classes, so code that
        /// reads it across types sees the same default on new instances.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte State {
            get{ return  _zt; }
            set{ _zt = value; }
        } 
        /// <summary>
        /// last_modified is never updated by any setter in this class; changing another property
        /// leaves it as it was. Whatever code modifies a record has to assign it explicitly.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember] 
        public DateTime last_modified {
            get{ return  _last_modified; }
            set{ _last_modified = value; }
        } 
    }
    /// <summary>
    /// Follows the same field-plus-property pattern, with the same opening and closing members as
    /// DeferralRegistrationLog. The classes share no base type or interface, so a change to a
    /// common member must be repeated in each class, and code handling all three cannot treat them
    /// through one type.
    /// </summary>
    [DataContract] 
    public class AppointmentNoticeLog {
        public AppointmentNoticeLog() {
        } 
        private string _rzid = string.Empty;
        [DataMember] 
        public string LogId {
            get{ return  _rzid; }
            set{ _rzid = value; }
        } 
        private string _czyid = string.Empty;
        [DataMember] 
        public string OperatorId {
            get{ return  _czyid; }
            set{ _czyid = value; }
        } 
        private string _czyxm = string.Empty;
        [DataMember] 
        public string OperatorName {
            get{ return  _czyxm; }
            set{ _czyxm = value; }
        } 
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember] 
        public DateTime Date {
            get{ return  _rq; }
            set{ _rq = value; }
        } 
        private string _status = string.Empty;
        [DataMember] 
        public string status {
            get{ return  _status; }
            set{ _status = value; }
        } 
        private string _rzbz = string.Empty;
        [DataMember] 
        public string LogRemark {
            get{ return  _rzbz; }
            set{ _rzbz = value; }
        } 
        private string _yhid = string.Empty;
        [DataMember] 
        public string UserId {
            get{ return  _yhid; }
            set{ _yhid = value; }
        } 
        private string _yyid = string.Empty;
        [DataMember] 
        public string AppointmentId {
            get{ return  _yyid; }
            set{ _yyid = value; }
        } 
        private string _dyb = string.Empty;
        [DataMember] 
        public string ReportName {
            get{ return  _dyb; }
            set{ _dyb = value; }
        } 
        private string _dybid = string.Empty;
        [DataMember] 
        public string dybid {
            get{ return  _dybid; }
            set{ _dybid = value; }
        } 
        private string _yyfl = string.Empty;
        [DataMember] 
        public string AppointmentCategory {
            get{ return  _yyfl; }
            set{ _yyfl = value; }
        } 
        private string _daid = string.Empty;
        [DataMember] 
        public string FileId {
            get{ return  _daid; }
            set{ _daid = value; }
        } 
        /// <summary>
        /// AppointmentDate, AppointmentTime, AppointmentWeekday and AppointmentIntervalDays are
        /// stored independently. The weekday is not computed from the date, and the time is a
        /// string rather than part of the DateTime, so the values can disagree unless the caller
        /// sets them together.
        /// </summary>
        private DateTime _yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember] 
        public DateTime AppointmentDate {
            get{ return  _yyrq; }
            set{ _yyrq = value; }
        } 
        private string _yyrq_sj = string.Empty;
        [DataMember] 
        public string AppointmentTime {
            get{ return  _yyrq_sj; }
            set{ _yyrq_sj = value; }
        } 
        private byte _yyrq_xqi = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte AppointmentWeekday {
            get{ return  _yyrq_xqi; }
            set{ _yyrq_xqi = value; }
        } 
        /// <summary>
        /// The one int field in this file starts at eroStandComm.DefaultValue.DefaultValueForInt.
        /// It accepts the full int range, negatives included, with no check.
        /// </summary>
        private int _yyrq_jgts = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember] 
        public int AppointmentIntervalDays {
            get{ return  _yyrq_jgts; }
            set{ _yyrq_jgts = value; }
        } 
        /// <summary>
        /// AppointmentPeriod, yyrq_sd_value and yyrq_sd_unit are three plain strings. Nothing here
        /// parses or combines them, so their format is up to whoever fills them in.
        /// </summary>
        private string _yyrq_sd = string.Empty;
        [DataMember] 
        public string AppointmentPeriod {
            get{ return  _yyrq_sd; }
            set{ _yyrq_sd = value; }
        } 
        private string _yyrq_sd_value = string.Empty;
        [DataMember] 
        public string yyrq_sd_value {
            get{ return  _yyrq_sd_value; }
            set{ _yyrq_sd_value = value; }
        } 
        private string _yyrq_sd_unit = string.Empty;
        [DataMember] 
        public string yyrq_sd_unit {
            get{ return  _yyrq_sd_unit; }
            set{ _yyrq_sd_unit = value; }
        } 
        private string _wxts = string.Empty;
        [DataMember] 
        public string ReminderText {
            get{ return  _wxts; }
            set{ _wxts = value; }
        } 
        /// <summary>
        /// SmsReminder and the flags below (IsRead, IsClosed, IsSent, IsExpired) are independent
        /// bools. Any combination is accepted, including IsClosed with IsExpired both true.
        /// </summary>
        private bool _xxtx = false;
        [DataMember] 
        public bool SmsReminder {
            get{ return  _xxtx; }
            set{ _xxtx = value; }
        } 
        private string _yylr = string.Empty;
        [DataMember] 
        public string AppointmentEntry {
            get{ return  _yylr; }
            set{ _yylr = value; }
        } 
        private bool _yd = false;
        [DataMember] 
        public bool IsRead {
            get{ return  _yd; }
            set{ _yd = value; }
        } 
        private bool _gb = false;
        [DataMember] 
        public bool IsClosed {
            get{ return  _gb; }
            set{ _gb = value; }
        } 
        private bool _send = false;
        [DataMember] 
        public bool IsSent {
            get{ return  _send; }
            set{ _send = value; }
        } 
        private bool _gq = false;
        [DataMember] 
        public bool IsExpired {
            get{ return  _gq; }
            set{ _gq = value; }
        } 
        private string _dwid = string.Empty;
        [DataMember] 
        public string UnitId {
            get{ return  _dwid; }
            set{ _dwid = value; }
        } 
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte State {
            get{ return  _zt; }
            set{ _zt = value; }
        } 
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember] 
        public DateTime last_modified {
            get{ return  _last_modified; }
            set{ _last_modified = value; }
        } 
    }
    /// <summary>
    /// The smallest of the three types: the shared members plus EventId, AppointmentId, ItemId and
    /// RemarkDescription. The same serialization and default rules apply.
    /// </summary>
    [DataContract] 
    public class AppointmentListLog {
        public AppointmentListLog() {
        } 
        private string _rzid = string.Empty;
        [DataMember] 
        public string LogId {
            get{ return  _rzid; }
            set{ _rzid = value; }
        } 
        private string _czyid = string.Empty;
        [DataMember] 
        public string OperatorId {
            get{ return  _czyid; }
            set{ _czyid = value; }
        } 
        private string _czyxm = string.Empty;
        [DataMember] 
        public string OperatorName {
            get{ return  _czyxm; }
            set{ _czyxm = value; }
        } 
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember] 
        public DateTime Date {
            get{ return  _rq; }
            set{ _rq = value; }
        } 
        private string _status = string.Empty;
        [DataMember] 
        public string status {
            get{ return  _status; }
            set{ _status = value; }
        } 
        private string _rzbz = string.Empty;
        [DataMember] 
        public string LogRemark {
            get{ return  _rzbz; }
            set{ _rzbz = value; }
        } 
        private string _yhid = string.Empty;
        [DataMember] 
        public string UserId {
            get{ return  _yhid; }
            set{ _yhid = value; }
        } 
        private string _sjid = string.Empty;
        [DataMember] 
        public string EventId {
            get{ return  _sjid; }
            set{ _sjid = value; }
        } 
        /// <summary>
        /// This AppointmentId has the same name and type as AppointmentNoticeLog.AppointmentId, but
        /// nothing in these classes links the two values.
        /// </summary>
        private string _yyid = string.Empty;
        [DataMember] 
        public string AppointmentId {
            get{ return  _yyid; }
            set{ _yyid = value; }
        } 
        private string _yzid = string.Empty;
        [DataMember] 
        public string ItemId {
            get{ return  _yzid; }
            set{ _yzid = value; }
        } 
        private string _bzsm = string.Empty;
        [DataMember] 
        public string RemarkDescription {
            get{ return  _bzsm; }
            set{ _bzsm = value; }
        } 
        private string _dwid = string.Empty;
        [DataMember] 
        public string UnitId {
            get{ return  _dwid; }
            set{ _dwid = value; }
        } 
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember] 
        public byte State {
            get{ return  _zt; }
            set{ _zt = value; }
        } 
        /// <summary>
        /// As in the other types, the setter only stores the value. A serialized copy carries
        /// whatever was last assigned, or the null-date default if it was never set.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember] 
        public DateTime last_modified {
            get{ return  _last_modified; }
            set{ _last_modified = value; }
        } 
    }
}
