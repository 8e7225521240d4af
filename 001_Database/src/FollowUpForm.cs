/*
 * Holds one follow-up visit entry as a mutable data-contract object, with no logic beyond storing
 * values. Each private field backs one DataMember property: the getter returns the field and the
 * setter replaces it without validation. Measurements, their evaluation texts, the blood-pressure
 * result, the schedule weekday and the referral details are all separate stored values, so none is
 * derived from or checked against another. Only the properties are serialized, under their own
 * names. Starting values come from field initializers: empty strings, false, and shared defaults
 * from eroStandComm.DefaultValue for bytes, decimals and dates.
 */
using System;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// DataContractSerializer does not run the constructor or the initializers below. A
    /// deserialized instance that lacks a member holds null, zero, false or DateTime.MinValue for
    /// it, not the defaults shown here.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class FollowUpForm
    {
        
        /// <summary>
        /// The record-level fields are ordered to match DiagnosisLog, and their properties have the
        /// same names (UserId, RecordId, ArchiveId). Code that moves data between the two types can
        /// copy these properties one to one.
        /// </summary>
        System.String _yhid = System.String.Empty;
        System.String _sjid = System.String.Empty;
        System.String _etid = System.String.Empty;
        System.DateTime _sfsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Two byte fields sit side by side with a string for age. The byte age is limited to 0 to
        /// 255, while the string form can hold any text, and this class never checks that the two
        /// agree.
        /// </summary>
        System.Byte _yl = eroStandComm.DefaultValue.DefaultValueForByte;
        System.Byte _nl = eroStandComm.DefaultValue.DefaultValueForByte;
        System.String _sznl = System.String.Empty;
        System.String _ywlx = System.String.Empty;
        System.String _ywid = System.String.Empty;
        /// <summary>
        /// The decimal fields start from the shared decimal default rather than a literal. An unset
        /// measurement is detected by comparing against that member, because a decimal cannot be
        /// null.
        /// </summary>
        System.Decimal _tz = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Each measurement has two evaluation strings, suffixed 1 and 6. They are independent text
        /// fields, and setting the numeric measurement does not fill or clear them.
        /// </summary>
        System.String _tz_lcpj1 = System.String.Empty;
        System.String _tz_lcpj6 = System.String.Empty;
        System.Decimal _sc = eroStandComm.DefaultValue.DefaultValueForDecimal;
        System.String _sc_lcpj1 = System.String.Empty;
        System.String _sc_lcpj6 = System.String.Empty;
        System.String _sgtz_lcpj1 = System.String.Empty;
        System.String _sgtz_lcpj6 = System.String.Empty;
        System.String _xxb_xztz_jl = System.String.Empty;
        /// <summary>
        /// Systolic and diastolic readings are stored as two unrelated decimals. Nothing enforces
        /// an order between them, or a range on either.
        /// </summary>
        System.Decimal _xxb_xybhd_ysz = eroStandComm.DefaultValue.DefaultValueForDecimal;
        System.Decimal _xxb_xybhd_yxz = eroStandComm.DefaultValue.DefaultValueForDecimal;
        System.String _xybhd_jg = System.String.Empty;
        System.String _xxb_xzcc = System.String.Empty;
        System.String _xxb_xzcc_ts = System.String.Empty;
        System.String _sfqk = System.String.Empty;
        System.String _sflx = System.String.Empty;
        System.String _ssfs = System.String.Empty;
        System.String _ssjg = System.String.Empty;
        System.String _swyy = System.String.Empty;
        System.String _sfdwid = System.String.Empty;
        System.String _sfdwmc = System.String.Empty;
        System.String _sfys = System.String.Empty;
        /// <summary>
        /// The status is a raw byte; this class gives its values no meaning.
        /// </summary>
        System.Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        System.String _dwid = System.String.Empty;
        System.DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        System.String _cjczyxm = System.String.Empty;
        System.DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        System.String _gxczyxm = System.String.Empty;
        System.DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        System.String _scczyid = System.String.Empty;
        System.String _scczyxm = System.String.Empty;
        System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The fields from here down follow the audit fields. That position does not matter to
        /// serialization, which orders members alphabetically by property name.
        /// </summary>
        System.String _lrr = System.String.Empty;
        System.DateTime _yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The weekday is stored as its own string. It is not computed from the scheduled date, so
        /// changing one leaves the other as it was.
        /// </summary>
        System.String _yyrq_xinq = System.String.Empty;
        System.String _yyys = System.String.Empty;
        /// <summary>
        /// The referral flag, the referral time and the institution name are three independent
        /// values. Clearing the flag does not reset the time or the name.
        /// </summary>
        System.Boolean _zz = false;
        System.DateTime _zz_zcsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        System.String _zz_zrjgmc = System.String.Empty;
        /// <summary>
        /// The constructor is empty. All the defaults above are applied by the field initializers
        /// before it runs.
        /// </summary>
        public FollowUpForm()
        {
            
        }
        
        /// <summary>
        /// Every DataMember here omits Name and Order. The element names in a serialized payload
        /// are the property names, so renaming any property changes the contract.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String UserId
        {
            get { return _yhid; }
            set { _yhid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String RecordId
        {
            get { return _sjid; }
            set { _sjid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ArchiveId
        {
            get { return _etid; }
            set { _etid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime FollowUpTime
        {
            get { return _sfsj; }
            set { _sfsj = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Byte Level
        {
            get { return _yl; }
            set { _yl = value;}
        }
        
        /// <summary>
        /// Age is a byte while ActualAge is a string. Assigning an int age needs an explicit cast,
        /// which wraps or throws above 255 depending on the checked context.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Byte Age
        {
            get { return _nl; }
            set { _nl = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ActualAge
        {
            get { return _sznl; }
            set { _sznl = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String BusinessType
        {
            get { return _ywlx; }
            set { _ywlx = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String BusinessId
        {
            get { return _ywid; }
            set { _ywid = value;}
        }
        
        /// <summary>
        /// Weight and Height are decimals with no unit or range enforced here. A value of zero is
        /// indistinguishable from an unset field unless the shared decimal default differs from
        /// zero.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Decimal Weight
        {
            get { return _tz; }
            set { _tz = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String WeightClinicalEval1
        {
            get { return _tz_lcpj1; }
            set { _tz_lcpj1 = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String WeightClinicalEval6
        {
            get { return _tz_lcpj6; }
            set { _tz_lcpj6 = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Decimal Height
        {
            get { return _sc; }
            set { _sc = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String HeightClinicalEval1
        {
            get { return _sc_lcpj1; }
            set { _sc_lcpj1 = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String HeightClinicalEval6
        {
            get { return _sc_lcpj6; }
            set { _sc_lcpj6 = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String BirthWeightClinicalEval1
        {
            get { return _sgtz_lcpj1; }
            set { _sgtz_lcpj1 = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String BirthWeightClinicalEval6
        {
            get { return _sgtz_lcpj6; }
            set { _sgtz_lcpj6 = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String CheckupRecord
        {
            get { return _xxb_xztz_jl; }
            set { _xxb_xztz_jl = value;}
        }
        
        /// <summary>
        /// The paired readings are exposed unchanged. A systolic value lower than the diastolic
        /// value is stored as given.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Decimal BloodPressureSystolic
        {
            get { return _xxb_xybhd_ysz; }
            set { _xxb_xybhd_ysz = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Decimal BloodPressureDiastolic
        {
            get { return _xxb_xybhd_yxz; }
            set { _xxb_xybhd_yxz = value;}
        }
        
        /// <summary>
        /// The result text is set by callers and not calculated from the two readings above. After
        /// editing either reading, this result still holds whatever was last assigned.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String BloodPressureResult
        {
            get { return _xybhd_jg; }
            set { _xybhd_jg = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String CurrentSymptom
        {
            get { return _xxb_xzcc; }
            set { _xxb_xzcc = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String CurrentSymptomRemark
        {
            get { return _xxb_xzcc_ts; }
            set { _xxb_xzcc_ts = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String FollowUpStatus
        {
            get { return _sfqk; }
            set { _sfqk = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String FollowUpType
        {
            get { return _sflx; }
            set { _sflx = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String FollowUpMethod
        {
            get { return _ssfs; }
            set { _ssfs = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String FollowUpInstitution
        {
            get { return _ssjg; }
            set { _ssjg = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String Reason
        {
            get { return _swyy; }
            set { _swyy = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String FollowUpUnitId
        {
            get { return _sfdwid; }
            set { _sfdwid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String FollowUpUnitName
        {
            get { return _sfdwmc; }
            set { _sfdwmc = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String FollowUpDoctor
        {
            get { return _sfys; }
            set { _sfys = value;}
        }
        
        /// <summary>
        /// Status accepts any byte value with no link to the Deleted fields, so setting DeletedDate
        /// leaves Status unchanged.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Byte Status
        {
            get { return _zt; }
            set { _zt = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String UnitId
        {
            get { return _dwid; }
            set { _dwid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime CreatedDate
        {
            get { return _cjrq; }
            set { _cjrq = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String CreatedByName
        {
            get { return _cjczyxm; }
            set { _cjczyxm = value;}
        }
        
        /// <summary>
        /// Here the update pair is named UpdatedDate and UpdatedByName, while DiagnosisLog uses
        /// ModifiedDate and ModifiedByName for fields in the same position. Copying between the
        /// types needs an explicit mapping rather than matching names.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime UpdatedDate
        {
            get { return _gxrq; }
            set { _gxrq = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String UpdatedByName
        {
            get { return _gxczyxm; }
            set { _gxczyxm = value;}
        }
        
        /// <summary>
        /// The Deleted group holds a date, an id and a name, each set separately. A partially
        /// filled group is possible, because no setter touches the others.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime DeletedDate
        {
            get { return _scrq; }
            set { _scrq = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String DeletedById
        {
            get { return _scczyid; }
            set { _scczyid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String DeletedByName
        {
            get { return _scczyxm; }
            set { _scczyxm = value;}
        }
        
        /// <summary>
        /// This property keeps its lowercase name, so the serialized element is last_modified as
        /// well.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value;}
        }
        
        /// <summary>
        /// EnteredBy is separate from CreatedByName, and neither setter fills the other.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String EnteredBy
        {
            get { return _lrr; }
            set { _lrr = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ScheduledDate
        {
            get { return _yyrq; }
            set { _yyrq = value;}
        }
        
        /// <summary>
        /// The weekday text is not derived from ScheduledDate. Callers that change the date must
        /// also update the weekday, or the two will disagree.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ScheduledWeekday
        {
            get { return _yyrq_xinq; }
            set { _yyrq_xinq = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ScheduledDoctor
        {
            get { return _yyys; }
            set { _yyys = value;}
        }
        
        /// <summary>
        /// IsReferred does not gate ReferralTime or ReferralInstitutionName. The referral details
        /// can be read and written whatever the flag holds.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Boolean IsReferred
        {
            get { return _zz; }
            set { _zz = value;}
        }
        
        /// <summary>
        /// An unset referral time holds the shared null-date default on constructed instances, but
        /// DateTime.MinValue on deserialized ones that lacked the member.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ReferralTime
        {
            get { return _zz_zcsj; }
            set { _zz_zcsj = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ReferralInstitutionName
        {
            get { return _zz_zrjgmc; }
            set { _zz_zrjgmc = value;}
        }
    }
}
