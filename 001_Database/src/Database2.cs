/*
 * Defines seven data-contract classes that hold records for serialization: department schedules
 * with morning and afternoon windows, per-item schedule detail rows, a unit extension record, unit
 * affiliations, unit shifts, shift staff entries and staff records. Each member pairs a private
 * field, initialised to string.Empty, false or a DefaultValue constant, with a public property
 * marked as a data member, so serializers read and write values through the property accessors.
 * Every class repeats the same logging and housekeeping members (LogId, OperatorId, OperatorName,
 * LogDate, status, LogRemark, UserId, UnitId, State, last_modified) without a shared base type. No
 * setter validates, converts or links values, so any relation between records, such as a matching
 * DepartmentId or SuperiorId, is left to the code that fills them.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// With no Name or Namespace argument, the contract takes the class name DepartmentSchedule and
    /// a namespace derived from the CLR namespace Database, so renaming the class or moving it
    /// changes what peers must send and expect. No member sets Order, so members are written in
    /// ordinal name order: AfternoonEnd, AfternoonOpen, AfternoonQuota, AfternoonStart,
    /// AppointmentNote, DepartmentId, LogDate, LogId and so on, with the lowercase last_modified
    /// and then status after UserId, because lowercase letters sort after every capital.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class DepartmentSchedule
    {
        /// <summary>
        /// The body is empty, and the field initialisers below run whenever this constructor is
        /// used, so an object built with new starts with empty strings, false flags and the
        /// DefaultValue constants. DataContractSerializer calls neither constructors nor field
        /// initialisers when it reads an object. Any member missing from the payload therefore
        /// keeps its CLR default (null, 0, false or default(DateTime)) rather than these values.
        /// </summary>
        public DepartmentSchedule()
        {
        }

        /// <summary>
        /// This is a plain backing field with no DataMember attribute, so the serializer reaches it
        /// only through LogId's accessors. Renaming the field does not change the wire format, but
        /// renaming the property does.
        /// </summary>
        string _logId = string.Empty;

        /// <summary>
        /// The data member name is the property name exactly as written. The attribute's defaults
        /// (IsRequired false, EmitDefaultValue true) mean the member is written even when it holds
        /// its initial value, and it may be absent on read without an error.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogId
        {
            get { return (_logId); }
            // The value is stored as given. Null is accepted even though the field starts as
            // string.Empty, so readers of any string member here cannot assume it is non-null,
            // especially after deserialization.
            set { _logId = (value); }
        }

        string _operatorId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorId
        {
            get { return (_operatorId); }
            set { _operatorId = (value); }
        }

        string _operatorName = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorName
        {
            get { return (_operatorName); }
            set { _operatorName = (value); }
        }

        /// <summary>
        /// The default is the shared sentinel DefaultValue.DefaultValueForNullDate, not
        /// default(DateTime). For objects built with new, an unset date should be tested against
        /// that constant. A deserialized object without LogDate holds default(DateTime), which
        /// matches the sentinel only if the two happen to be equal.
        /// </summary>
        System.DateTime _logDate = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime LogDate
        {
            get { return (_logDate); }
            set { _logDate = (value); }
        }

        /// <summary>
        /// The lowercase name is kept as written. Under ordinal ordering it is the last member
        /// written for this class, after last_modified, and changing its casing would move it as
        /// well as rename it on the wire.
        /// </summary>
        string _status = string.Empty;

        /// <summary>
        /// Like every setter in this class, this one does no checking, so any text, including null,
        /// can be stored as status.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string status
        {
            get { return (_status); }
            set { _status = (value); }
        }

        string _logRemark = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogRemark
        {
            get { return (_logRemark); }
            set { _logRemark = (value); }
        }

        string _userId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserId
        {
            get { return (_userId); }
            set { _userId = (value); }
        }

        string _departmentId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DepartmentId
        {
            get { return (_departmentId); }
            set { _departmentId = (value); }
        }

        /// <summary>
        /// This is a free-form string. Nothing here parses it or ties it to the morning and
        /// afternoon members below.
        /// </summary>
        string _servicePeriod = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ServicePeriod
        {
            get { return (_servicePeriod); }
            set { _servicePeriod = (value); }
        }

        /// <summary>
        /// The flag defaults to false in both construction paths, so a schedule starts with its
        /// morning closed until the flag is set. The flag and MorningStart, MorningEnd and
        /// MorningQuota are independent: setting it to false clears neither the times nor the
        /// quota.
        /// </summary>
        bool _morningOpen = false;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool MorningOpen
        {
            get { return (_morningOpen); }
            set { _morningOpen = (value); }
        }

        /// <summary>
        /// Times are held as unparsed strings, so nothing checks that MorningStart precedes
        /// MorningEnd or that either is a valid time. Plain string comparison orders them correctly
        /// only in a fixed-width form: "08:00" sorts before "11:30", but "8:00" sorts after it.
        /// </summary>
        string _morningStart = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MorningStart
        {
            get { return (_morningStart); }
            set { _morningStart = (value); }
        }

        string _morningEnd = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MorningEnd
        {
            get { return (_morningEnd); }
            set { _morningEnd = (value); }
        }

        /// <summary>
        /// The value starts at DefaultValue.DefaultValueForInt for objects built with new, but at 0
        /// for a deserialized object that lacks the member. The setter accepts any int, including
        /// negative values, and applies no range.
        /// </summary>
        int _morningQuota = DefaultValue.DefaultValueForInt;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int MorningQuota
        {
            get { return (_morningQuota); }
            set { _morningQuota = (value); }
        }

        /// <summary>
        /// The same rules apply as for the morning half: the flag is false by default and is not
        /// tied to AfternoonStart, AfternoonEnd or AfternoonQuota.
        /// </summary>
        bool _afternoonOpen = false;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool AfternoonOpen
        {
            get { return (_afternoonOpen); }
            set { _afternoonOpen = (value); }
        }

        /// <summary>
        /// AfternoonStart and AfternoonEnd are unparsed strings, as in the morning half, with no
        /// ordering check between them or against the morning window.
        /// </summary>
        string _afternoonStart = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AfternoonStart
        {
            get { return (_afternoonStart); }
            set { _afternoonStart = (value); }
        }

        string _afternoonEnd = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AfternoonEnd
        {
            get { return (_afternoonEnd); }
            set { _afternoonEnd = (value); }
        }

        /// <summary>
        /// This has the same two default paths as MorningQuota, and nothing here limits it or
        /// relates it to MorningQuota.
        /// </summary>
        int _afternoonQuota = DefaultValue.DefaultValueForInt;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AfternoonQuota
        {
            get { return (_afternoonQuota); }
            set { _afternoonQuota = (value); }
        }

        /// <summary>
        /// This is a free-form note with no length limit in this class.
        /// </summary>
        string _appointmentNote = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AppointmentNote
        {
            get { return (_appointmentNote); }
            set { _appointmentNote = (value); }
        }

        string _unitId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId
        {
            get { return (_unitId); }
            set { _unitId = (value); }
        }

        /// <summary>
        /// State is a byte, so it holds 0 to 255. It starts at DefaultValue.DefaultValueForByte for
        /// new objects and at 0 for deserialized objects without the member, and no codes for it
        /// are defined in this file.
        /// </summary>
        byte _state = DefaultValue.DefaultValueForByte;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte State
        {
            get { return (_state); }
            set { _state = (value); }
        }

        /// <summary>
        /// Nothing in this class updates last_modified when another property changes, so it
        /// reflects a change only if the code making that change sets it.
        /// </summary>
        System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime last_modified
        {
            get { return (_last_modified); }
            set { _last_modified = (value); }
        }
    }

    /// <summary>
    /// The class carries its own MorningQuota and AfternoonQuota for an ExamItem alongside
    /// DepartmentId. Nothing here ties these quotas to a DepartmentSchedule for the same department
    /// or checks them against its totals. The ordinal wire order starts AfternoonQuota,
    /// DepartmentId, ExamItem, ExamNote, ItemId and ends UserId, last_modified, status.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class DepartmentScheduleDetail
    {
        /// <summary>
        /// As in DepartmentSchedule, the initialisers apply only to objects created with new;
        /// deserialized instances skip them.
        /// </summary>
        public DepartmentScheduleDetail()
        {
        }

        string _logId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogId
        {
            get { return (_logId); }
            set { _logId = (value); }
        }

        string _operatorId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorId
        {
            get { return (_operatorId); }
            set { _operatorId = (value); }
        }

        string _operatorName = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorName
        {
            get { return (_operatorName); }
            set { _operatorName = (value); }
        }

        System.DateTime _logDate = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime LogDate
        {
            get { return (_logDate); }
            set { _logDate = (value); }
        }

        string _status = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string status
        {
            get { return (_status); }
            set { _status = (value); }
        }

        string _logRemark = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogRemark
        {
            get { return (_logRemark); }
            set { _logRemark = (value); }
        }

        string _userId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserId
        {
            get { return (_userId); }
            set { _userId = (value); }
        }

        /// <summary>
        /// ItemId and ExamItem are separate strings, and setting one does not change or check the
        /// other.
        /// </summary>
        string _itemId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ItemId
        {
            get { return (_itemId); }
            set { _itemId = (value); }
        }

        string _departmentId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DepartmentId
        {
            get { return (_departmentId); }
            set { _departmentId = (value); }
        }

        string _examItem = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ExamItem
        {
            get { return (_examItem); }
            set { _examItem = (value); }
        }

        /// <summary>
        /// This quota has the same defaults and the same lack of range checks as
        /// DepartmentSchedule.MorningQuota, but it is a separate value with no link to it in code.
        /// </summary>
        int _morningQuota = DefaultValue.DefaultValueForInt;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int MorningQuota
        {
            get { return (_morningQuota); }
            set { _morningQuota = (value); }
        }

        /// <summary>
        /// AfternoonQuota follows the same rules and is independent of MorningQuota on this row.
        /// </summary>
        int _afternoonQuota = DefaultValue.DefaultValueForInt;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AfternoonQuota
        {
            get { return (_afternoonQuota); }
            set { _afternoonQuota = (value); }
        }

        string _examNote = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ExamNote
        {
            get { return (_examNote); }
            set { _examNote = (value); }
        }

        string _unitId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId
        {
            get { return (_unitId); }
            set { _unitId = (value); }
        }

        byte _state = DefaultValue.DefaultValueForByte;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte State
        {
            get { return (_state); }
            set { _state = (value); }
        }

        System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime last_modified
        {
            get { return (_last_modified); }
            set { _last_modified = (value); }
        }
    }

    /// <summary>
    /// The contract name is the class name exactly as written, underscores and lowercase included,
    /// so it must not be renamed without changing the data's consumers. Besides the shared logging
    /// and housekeeping members, the class adds only Long, Lat and Introduction.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class rz_dm_xtgl_dwdm_extend
    {
        /// <summary>
        /// The initialisers run only on construction with new, as in the other classes; a
        /// deserialized copy lacking Long or Lat has null there, not an empty string.
        /// </summary>
        public rz_dm_xtgl_dwdm_extend()
        {
        }

        string _logId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogId
        {
            get { return (_logId); }
            set { _logId = (value); }
        }

        string _operatorId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorId
        {
            get { return (_operatorId); }
            set { _operatorId = (value); }
        }

        string _operatorName = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorName
        {
            get { return (_operatorName); }
            set { _operatorName = (value); }
        }

        System.DateTime _logDate = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime LogDate
        {
            get { return (_logDate); }
            set { _logDate = (value); }
        }

        string _status = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string status
        {
            get { return (_status); }
            set { _status = (value); }
        }

        string _logRemark = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogRemark
        {
            get { return (_logRemark); }
            set { _logRemark = (value); }
        }

        string _userId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserId
        {
            get { return (_userId); }
            set { _userId = (value); }
        }

        string _unitId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId
        {
            get { return (_unitId); }
            set { _unitId = (value); }
        }

        /// <summary>
        /// Long is stored as a string, so the value round-trips exactly as entered, for example
        /// with trailing zeros kept. Any arithmetic needs parsing first, which fails on an empty
        /// string or malformed text, and no range is checked.
        /// </summary>
        string _Long = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Long
        {
            get { return (_Long); }
            set { _Long = (value); }
        }

        /// <summary>
        /// Lat has the same string storage and the same lack of validation as Long; the two are set
        /// independently.
        /// </summary>
        string _Lat = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Lat
        {
            get { return (_Lat); }
            set { _Lat = (value); }
        }

        /// <summary>
        /// This is free text with no length limit here.
        /// </summary>
        string _introduction = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Introduction
        {
            get { return (_introduction); }
            set { _introduction = (value); }
        }

        byte _state = DefaultValue.DefaultValueForByte;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte State
        {
            get { return (_state); }
            set { _state = (value); }
        }

        System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime last_modified
        {
            get { return (_last_modified); }
            set { _last_modified = (value); }
        }
    }

    /// <summary>
    /// The class holds a UnitId together with an AffiliateUnitId, an AffiliateId, a Level and a
    /// Disabled flag. Nothing checks that the two unit ids differ or that Level matches any depth.
    /// The ordinal wire order begins AffiliateId, AffiliateUnitId, Disabled, Level and ends
    /// last_modified, status, tgid_f.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class UnitAffiliation
    {
        /// <summary>
        /// Objects created with new get the initialisers below; deserialized ones do not.
        /// </summary>
        public UnitAffiliation()
        {
        }

        string _logId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogId
        {
            get { return (_logId); }
            set { _logId = (value); }
        }

        string _operatorId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorId
        {
            get { return (_operatorId); }
            set { _operatorId = (value); }
        }

        string _operatorName = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorName
        {
            get { return (_operatorName); }
            set { _operatorName = (value); }
        }

        System.DateTime _logDate = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime LogDate
        {
            get { return (_logDate); }
            set { _logDate = (value); }
        }

        string _status = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string status
        {
            get { return (_status); }
            set { _status = (value); }
        }

        string _logRemark = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogRemark
        {
            get { return (_logRemark); }
            set { _logRemark = (value); }
        }

        string _userId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserId
        {
            get { return (_userId); }
            set { _userId = (value); }
        }

        /// <summary>
        /// AffiliateId and AffiliateUnitId are separate strings with no consistency check between
        /// them.
        /// </summary>
        string _affiliateId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AffiliateId
        {
            get { return (_affiliateId); }
            set { _affiliateId = (value); }
        }

        /// <summary>
        /// The name is kept as written. Being lowercase and starting with 't', it is written last
        /// among this class's members, after status.
        /// </summary>
        string _tgid_f = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string tgid_f
        {
            get { return (_tgid_f); }
            set { _tgid_f = (value); }
        }

        /// <summary>
        /// This value is not compared with UnitId, so a unit can be recorded as affiliated with
        /// itself.
        /// </summary>
        string _affiliateUnitId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AffiliateUnitId
        {
            get { return (_affiliateUnitId); }
            set { _affiliateUnitId = (value); }
        }

        /// <summary>
        /// Level is a byte (0 to 255), starting at DefaultValue.DefaultValueForByte when built with
        /// new and at 0 when absent on read.
        /// </summary>
        byte _level = DefaultValue.DefaultValueForByte;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte Level
        {
            get { return (_level); }
            set { _level = (value); }
        }

        /// <summary>
        /// Its initial false equals the CLR default, so new and deserialized objects agree on this
        /// flag. That differs from the string, int, byte and DateTime members, whose two defaults
        /// can differ.
        /// </summary>
        bool _disabled = false;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool Disabled
        {
            get { return (_disabled); }
            set { _disabled = (value); }
        }

        byte _state = DefaultValue.DefaultValueForByte;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte State
        {
            get { return (_state); }
            set { _state = (value); }
        }

        /// <summary>
        /// UnitId is declared after State here, unlike in the other classes. Source order does not
        /// affect the wire because members are ordered by name.
        /// </summary>
        string _unitId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId
        {
            get { return (_unitId); }
            set { _unitId = (value); }
        }

        System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime last_modified
        {
            get { return (_last_modified); }
            set { _last_modified = (value); }
        }
    }

    /// <summary>
    /// The class holds one shift entry: DepartmentId, SectionNo and SectionType, ShiftNo and
    /// ShiftType, a custom shift id and name, ShiftState and a RecordDate, under a SuperiorId.
    /// ShiftState is a string and State is a byte; they are separate members, and nothing keeps
    /// them in step.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class UnitShift
    {
        /// <summary>
        /// As in the other classes, the initialisers apply only on construction with new.
        /// </summary>
        public UnitShift()
        {
        }

        string _logId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogId
        {
            get { return (_logId); }
            set { _logId = (value); }
        }

        string _operatorId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorId
        {
            get { return (_operatorId); }
            set { _operatorId = (value); }
        }

        string _operatorName = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorName
        {
            get { return (_operatorName); }
            set { _operatorName = (value); }
        }

        System.DateTime _logDate = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime LogDate
        {
            get { return (_logDate); }
            set { _logDate = (value); }
        }

        string _status = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string status
        {
            get { return (_status); }
            set { _status = (value); }
        }

        string _logRemark = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogRemark
        {
            get { return (_logRemark); }
            set { _logRemark = (value); }
        }

        string _userId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserId
        {
            get { return (_userId); }
            set { _userId = (value); }
        }

        /// <summary>
        /// SuperiorId is a plain string. No existence or cycle check is made, so an entry can name
        /// itself or a missing record.
        /// </summary>
        string _superiorId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SuperiorId
        {
            get { return (_superiorId); }
            set { _superiorId = (value); }
        }

        string _departmentId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DepartmentId
        {
            get { return (_departmentId); }
            set { _departmentId = (value); }
        }

        string _sectionNo = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SectionNo
        {
            get { return (_sectionNo); }
            set { _sectionNo = (value); }
        }

        string _sectionType = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SectionType
        {
            get { return (_sectionType); }
            set { _sectionType = (value); }
        }

        /// <summary>
        /// ShiftNo and ShiftType are separate strings with no validation of their pairing.
        /// </summary>
        string _shiftNo = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ShiftNo
        {
            get { return (_shiftNo); }
            set { _shiftNo = (value); }
        }

        string _shiftType = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ShiftType
        {
            get { return (_shiftType); }
            set { _shiftType = (value); }
        }

        /// <summary>
        /// CustomShiftId and CustomShiftName are set independently, so changing one does not update
        /// the other.
        /// </summary>
        string _customShiftId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CustomShiftId
        {
            get { return (_customShiftId); }
            set { _customShiftId = (value); }
        }

        string _customShiftName = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CustomShiftName
        {
            get { return (_customShiftName); }
            set { _customShiftName = (value); }
        }

        /// <summary>
        /// This is a string, unlike the byte State below, so any text is accepted and no fixed set
        /// of values is enforced here.
        /// </summary>
        string _shiftState = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ShiftState
        {
            get { return (_shiftState); }
            set { _shiftState = (value); }
        }

        /// <summary>
        /// The date uses the same null-date sentinel as LogDate. RecordDate and LogDate are
        /// separate values and may differ.
        /// </summary>
        System.DateTime _recordDate = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime RecordDate
        {
            get { return (_recordDate); }
            set { _recordDate = (value); }
        }

        string _recordNote = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RecordNote
        {
            get { return (_recordNote); }
            set { _recordNote = (value); }
        }

        /// <summary>
        /// Remark and RecordNote are independent free-text members.
        /// </summary>
        string _remark = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Remark
        {
            get { return (_remark); }
            set { _remark = (value); }
        }

        string _unitId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId
        {
            get { return (_unitId); }
            set { _unitId = (value); }
        }

        byte _state = DefaultValue.DefaultValueForByte;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte State
        {
            get { return (_state); }
            set { _state = (value); }
        }

        System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime last_modified
        {
            get { return (_last_modified); }
            set { _last_modified = (value); }
        }
    }

    /// <summary>
    /// The class pairs a ShiftId with a StaffId and StaffType under a SuperiorId. As a single
    /// record it does not check for duplicate ShiftId and StaffId pairs or for the existence of
    /// either id.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class ShiftStaff
    {
        /// <summary>
        /// The initialisers run on new only; deserialized instances keep CLR defaults for missing
        /// members.
        /// </summary>
        public ShiftStaff()
        {
        }

        string _logId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogId
        {
            get { return (_logId); }
            set { _logId = (value); }
        }

        string _operatorId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorId
        {
            get { return (_operatorId); }
            set { _operatorId = (value); }
        }

        string _operatorName = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorName
        {
            get { return (_operatorName); }
            set { _operatorName = (value); }
        }

        System.DateTime _logDate = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime LogDate
        {
            get { return (_logDate); }
            set { _logDate = (value); }
        }

        string _status = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string status
        {
            get { return (_status); }
            set { _status = (value); }
        }

        string _logRemark = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogRemark
        {
            get { return (_logRemark); }
            set { _logRemark = (value); }
        }

        string _userId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserId
        {
            get { return (_userId); }
            set { _userId = (value); }
        }

        /// <summary>
        /// SuperiorId here is independent of UnitShift.SuperiorId, and no code in this file relates
        /// the two.
        /// </summary>
        string _superiorId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SuperiorId
        {
            get { return (_superiorId); }
            set { _superiorId = (value); }
        }

        /// <summary>
        /// This is a plain string. UnitShift has no member named ShiftId, so which UnitShift value
        /// it should match is not expressed in this code.
        /// </summary>
        string _shiftId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ShiftId
        {
            get { return (_shiftId); }
            set { _shiftId = (value); }
        }

        /// <summary>
        /// StaffId is not checked against StaffRecord.StaffId.
        /// </summary>
        string _staffId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string StaffId
        {
            get { return (_staffId); }
            set { _staffId = (value); }
        }

        string _staffType = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string StaffType
        {
            get { return (_staffType); }
            set { _staffType = (value); }
        }

        byte _state = DefaultValue.DefaultValueForByte;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte State
        {
            get { return (_state); }
            set { _state = (value); }
        }

        string _unitId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId
        {
            get { return (_unitId); }
            set { _unitId = (value); }
        }

        System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime last_modified
        {
            get { return (_last_modified); }
            set { _last_modified = (value); }
        }
    }

    /// <summary>
    /// This is the widest record here: staff identity, personal and contact members, created,
    /// updated and deleted groups, and machine ids, on top of the shared logging members. No member
    /// is derived from another, and setting the deleted members does not change State or anything
    /// else. The ordinal wire order begins BirthDate, Category, CreatedById, CreatedByName,
    /// CreatedDate, CreatedMachineId.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class StaffRecord
    {
        /// <summary>
        /// Objects built with new start every DateTime member at the null-date sentinel, whereas
        /// deserialized objects without those members get default(DateTime).
        /// </summary>
        public StaffRecord()
        {
        }

        string _logId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogId
        {
            get { return (_logId); }
            set { _logId = (value); }
        }

        string _operatorId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorId
        {
            get { return (_operatorId); }
            set { _operatorId = (value); }
        }

        string _operatorName = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorName
        {
            get { return (_operatorName); }
            set { _operatorName = (value); }
        }

        System.DateTime _logDate = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime LogDate
        {
            get { return (_logDate); }
            set { _logDate = (value); }
        }

        string _status = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string status
        {
            get { return (_status); }
            set { _status = (value); }
        }

        string _logRemark = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogRemark
        {
            get { return (_logRemark); }
            set { _logRemark = (value); }
        }

        string _userId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserId
        {
            get { return (_userId); }
            set { _userId = (value); }
        }

        /// <summary>
        /// StaffId and StaffCode are separate strings, and nothing enforces uniqueness of either.
        /// </summary>
        string _staffId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string StaffId
        {
            get { return (_staffId); }
            set { _staffId = (value); }
        }

        /// <summary>
        /// VersionDate, BirthDate, CreatedDate, UpdatedDate, DeletedDate and last_modified all
        /// start at DefaultValue.DefaultValueForNullDate, so for objects built with new an unset
        /// date is detected by comparing with that constant.
        /// </summary>
        System.DateTime _versionDate = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime VersionDate
        {
            get { return (_versionDate); }
            set { _versionDate = (value); }
        }

        string _staffCode = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string StaffCode
        {
            get { return (_staffCode); }
            set { _staffCode = (value); }
        }

        string _staffName = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string StaffName
        {
            get { return (_staffName); }
            set { _staffName = (value); }
        }

        /// <summary>
        /// PinyinCode is set independently of StaffName; nothing here derives it from the name or
        /// refreshes it when the name changes.
        /// </summary>
        string _pinyinCode = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PinyinCode
        {
            get { return (_pinyinCode); }
            set { _pinyinCode = (value); }
        }

        string _gender = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Gender
        {
            get { return (_gender); }
            set { _gender = (value); }
        }

        /// <summary>
        /// No range check is made, so a future date or the sentinel itself is accepted.
        /// </summary>
        System.DateTime _birthDate = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime BirthDate
        {
            get { return (_birthDate); }
            set { _birthDate = (value); }
        }

        string _nationality = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Nationality
        {
            get { return (_nationality); }
            set { _nationality = (value); }
        }

        string _ethnicity = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Ethnicity
        {
            get { return (_ethnicity); }
            set { _ethnicity = (value); }
        }

        string _educationLevel = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string EducationLevel
        {
            get { return (_educationLevel); }
            set { _educationLevel = (value); }
        }

        string _departmentId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DepartmentId
        {
            get { return (_departmentId); }
            set { _departmentId = (value); }
        }

        /// <summary>
        /// This is a free-form string with no length, format or checksum validation here.
        /// </summary>
        string _idCardNumber = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string IdCardNumber
        {
            get { return (_idCardNumber); }
            set { _idCardNumber = (value); }
        }

        /// <summary>
        /// Category, JobTitle and Position are unvalidated strings, and no code sets are defined in
        /// this file.
        /// </summary>
        string _category = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Category
        {
            get { return (_category); }
            set { _category = (value); }
        }

        string _jobTitle = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string JobTitle
        {
            get { return (_jobTitle); }
            set { _jobTitle = (value); }
        }

        string _position = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Position
        {
            get { return (_position); }
            set { _position = (value); }
        }

        /// <summary>
        /// The contact members (PhoneNumber, ImAccount, EmailAddress, HomeAddress) are unvalidated
        /// strings that accept empty text or null.
        /// </summary>
        string _phoneNumber = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PhoneNumber
        {
            get { return (_phoneNumber); }
            set { _phoneNumber = (value); }
        }

        string _imAccount = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ImAccount
        {
            get { return (_imAccount); }
            set { _imAccount = (value); }
        }

        string _emailAddress = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string EmailAddress
        {
            get { return (_emailAddress); }
            set { _emailAddress = (value); }
        }

        string _homeAddress = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string HomeAddress
        {
            get { return (_homeAddress); }
            set { _homeAddress = (value); }
        }

        string _remark = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Remark
        {
            get { return (_remark); }
            set { _remark = (value); }
        }

        string _unitId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId
        {
            get { return (_unitId); }
            set { _unitId = (value); }
        }

        byte _state = DefaultValue.DefaultValueForByte;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte State
        {
            get { return (_state); }
            set { _state = (value); }
        }

        /// <summary>
        /// The created, updated and deleted groups each pair a date with an id and a name. No
        /// setter fills one from another, so all three must be set together by the caller to stay
        /// consistent.
        /// </summary>
        System.DateTime _createdDate = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime CreatedDate
        {
            get { return (_createdDate); }
            set { _createdDate = (value); }
        }

        string _createdById = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatedById
        {
            get { return (_createdById); }
            set { _createdById = (value); }
        }

        string _createdByName = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatedByName
        {
            get { return (_createdByName); }
            set { _createdByName = (value); }
        }

        /// <summary>
        /// UpdatedDate is not refreshed by any setter in this class; it changes only when assigned.
        /// </summary>
        System.DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime UpdatedDate
        {
            get { return (_updatedDate); }
            set { _updatedDate = (value); }
        }

        string _updatedById = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UpdatedById
        {
            get { return (_updatedById); }
            set { _updatedById = (value); }
        }

        string _updatedByName = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UpdatedByName
        {
            get { return (_updatedByName); }
            set { _updatedByName = (value); }
        }

        /// <summary>
        /// A non-sentinel value here does not change State or any other member.
        /// </summary>
        System.DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime DeletedDate
        {
            get { return (_deletedDate); }
            set { _deletedDate = (value); }
        }

        string _deletedById = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DeletedById
        {
            get { return (_deletedById); }
            set { _deletedById = (value); }
        }

        string _deletedByName = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DeletedByName
        {
            get { return (_deletedByName); }
            set { _deletedByName = (value); }
        }

        /// <summary>
        /// CreatedMachineId and MachineId are separate values, and nothing here copies one into the
        /// other.
        /// </summary>
        string _createdMachineId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatedMachineId
        {
            get { return (_createdMachineId); }
            set { _createdMachineId = (value); }
        }

        string _machineId = string.Empty;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MachineId
        {
            get { return (_machineId); }
            set { _machineId = (value); }
        }

        /// <summary>
        /// Like UpdatedDate, this is not refreshed automatically; the two are independent and can
        /// disagree.
        /// </summary>
        System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime last_modified
        {
            get { return (_last_modified); }
            set { _last_modified = (value); }
        }
    }

}
