/*
 * Carries one personal-information row as a data-contract object, the largest of the three record
 * classes and built on the same pattern: every private field is initialized inline and mirrored by
 * one [DataMember] property that just reads or writes it. After the shared leading members come
 * identity fields, then two address groups of four strings each. These are followed by a
 * work-history block and a long run of byte-valued ExposureFactor members with their related
 * exposure strings and dates. The class ends with BloodAbo, BloodRh and the shared trailing
 * members. No member is computed from another, so consistency between related members is kept by
 * callers.
 */
namespace Database {
using System;
using System.Runtime.Serialization;


	#region PersonalInfoRecord

    /// <summary>
    /// Members are serialized by property name under [DataContract]. Because DataContractSerializer
    /// skips constructors, an instance read from data that lacks a member keeps the type default
    /// there (null for strings, 0 for bytes, false for Booleans) rather than the initializers
    /// below.
    /// </summary>
    [DataContract]
	public class PersonalInfoRecord
	{
        #region private

        private string _rzid = string.Empty;

        private string _czyid = string.Empty;

        private string _czyxm = string.Empty;

        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;

        private string _status = string.Empty;

        private string _rzbz = string.Empty;

        private string _yhid = string.Empty;

        /// <summary>
        /// PersonId is shared by name with CardRecord and DiseaseRecord; nothing here checks its
        /// format.
        /// </summary>
        private string _grid = string.Empty;

        private string _xm = string.Empty;

        private string _xb = string.Empty;

        /// <summary>
        /// IdType and IdNumber are separate strings; the number is not validated against the type
        /// or checked for length or characters.
        /// </summary>
        private string _sfz_lx = string.Empty;

        private string _sfz_hm = string.Empty;

        /// <summary>
        /// BirthDate begins at the eroStandComm null-date default, and its setter accepts any
        /// DateTime with no range check against RecordDate or anything else.
        /// </summary>
        private DateTime _csrq = eroStandComm.DefaultValue.DefaultValueForNullDate;

        private string _cxfl = string.Empty;

        private string _czfl = string.Empty;

        private string _hjfl = string.Empty;

        private string _mz = string.Empty;

        private string _whcd = string.Empty;

        private string _gj = string.Empty;

        /// <summary>
        /// The registered address is held as four strings, exposed as RegisteredRegionId,
        /// RegisteredRegionPath, RegisteredRegionName and RegisteredAddressDetail. None is derived
        /// from another, so changing the id leaves the path, name and detail as they were until
        /// each is set.
        /// </summary>
        private string _hkdz_dqid = string.Empty;

        private string _hkdz_arrdqid = string.Empty;

        private string _hkdz_dqfhmc = string.Empty;

        private string _hkdz_mx = string.Empty;

        /// <summary>
        /// The residence address repeats the same four-string layout under the Residence names.
        /// Copying one address to the other takes four assignments, and the two groups are not
        /// compared or synchronized here.
        /// </summary>
        private string _jtzz_dqid = string.Empty;

        private string _jtzz_arrdqid = string.Empty;

        private string _jtzz_dqfhmc = string.Empty;

        private string _jtzz_mx = string.Empty;

        /// <summary>
        /// WorkHistoryLevel is a byte, while the start, end, unit, location, condition and job-type
        /// members after it are strings.
        /// </summary>
        private byte _yjs_cc = eroStandComm.DefaultValue.DefaultValueForByte;

        /// <summary>
        /// WorkHistoryStart and WorkHistoryEnd are strings, not dates, so nothing checks that one
        /// precedes the other. Comparing them as strings goes character by character, so "9" sorts
        /// after "10".
        /// </summary>
        private string _yjs_jq = string.Empty;

        private string _yjs_zq = string.Empty;

        private string _yjs_s = string.Empty;

        private string _yjs_l = string.Empty;

        private string _yjs_tj = string.Empty;

        private string _yjs_xk = string.Empty;

        /// <summary>
        /// WorkHistoryFlag is a Boolean stored apart from WorkHistoryFlagName, WorkHistoryFlagYear
        /// and WorkHistoryFlagCurrent. A false flag does not clear them, so a record can carry a
        /// name or year with the flag off.
        /// </summary>
        private Boolean _yjs_jj = false;

        private string _yjs_jj_n = string.Empty;

        /// <summary>
        /// WorkHistoryFlagYear is a byte, so values above 255 do not fit; an unchecked cast of 2000
        /// stores 208.
        /// </summary>
        private byte _yjs_jj_y = eroStandComm.DefaultValue.DefaultValueForByte;

        private Boolean _yjs_jj_ssjj = false;

        /// <summary>
        /// The ExposureFactor members from Yc through Sc are fifteen independent bytes, each
        /// starting at eroStandComm.DefaultValue.DefaultValueForByte. No total or summary of them
        /// is kept, so any count across them is computed by the caller.
        /// </summary>
        private byte _ycs_yc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_cc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_ydzc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_pgc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_zrlc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_rglc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_ywlc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_zqyc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_gwy = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_ptt = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_zc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_nc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_ssc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_st = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_sc = eroStandComm.DefaultValue.DefaultValueForByte;

        /// <summary>
        /// The field behind ycs_xsesw is a byte like the ExposureFactor fields above, but its
        /// property keeps the raw lowercase name, which is also its serialized element name.
        /// </summary>
        private byte _ycs_xsesw = eroStandComm.DefaultValue.DefaultValueForByte;

        /// <summary>
        /// ExposureLimitCount is a byte set independently of the ExposureLimitReasons string. The
        /// count is not derived from the reasons, so the two can disagree, for example a count of 2
        /// with no reasons filled in.
        /// </summary>
        private byte _ycs_qxe_sl = eroStandComm.DefaultValue.DefaultValueForByte;

        private string _ycs_qxe_qxys = string.Empty;

        /// <summary>
        /// ExposureCountermeasureN and ExposureCountermeasureV are two separate bytes, each limited
        /// to 0 to 255.
        /// </summary>
        private byte _ycs_zn_n = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_zn_v = eroStandComm.DefaultValue.DefaultValueForByte;

        /// <summary>
        /// Each method string is paired with a DateTime: ExposureDetectionMethod with
        /// ExposureDetectionDate, and ExposureRemovalMethod with ExposureRemovalDate. Setting a
        /// method does not set its date, which stays at the null-date default until assigned.
        /// </summary>
        private string _ycs_mcfmfs = string.Empty;

        private DateTime _ycs_mcfmsj = eroStandComm.DefaultValue.DefaultValueForNullDate;

        private string _ycs_qc_rszzfs = string.Empty;

        private DateTime _ycs_qc_rszzsj = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// ExposureOther is free text, with no length limit enforced here.
        /// </summary>
        private string _ycs_qt = string.Empty;

        /// <summary>
        /// BsPersonCount holds text even though its name says count, so any numeric use needs
        /// parsing outside this class, and a value such as "abc" is stored as given.
        /// </summary>
        private string _bs_grs = string.Empty;

        /// <summary>
        /// BloodAbo and BloodRh are two strings set separately, and neither is restricted to a
        /// fixed set of values here.
        /// </summary>
        private string _xx_abo = string.Empty;

        private string _xx_rh = string.Empty;

        private string _bz = string.Empty;

        /// <summary>
        /// State is the shared trailing byte member, starting at the eroStandComm byte default like
        /// the other byte fields.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;

        private string _dwid = string.Empty;

        /// <summary>
        /// last_modified changes only through its setter; editing any other member leaves it as it
        /// was.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        #endregion

        #region constructor
        /// <summary>
        /// The empty constructor leaves every field at its initializer: strings empty, Booleans
        /// false, and bytes and dates at the eroStandComm defaults.
        /// </summary>
        public PersonalInfoRecord()
        {
        }

        #endregion
        
        #region property

        [DataMember]
        public string LogId
        {
            get { return _rzid; }
            set { _rzid = value; }
        }

        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }

        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }

        [DataMember]
        public DateTime RecordDate
        {
            get { return _rq; }
            set { _rq = value; }
        }

        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }

        [DataMember]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }

        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string PersonId
        {
            get { return _grid; }
            set { _grid = value; }
        }

        [DataMember]
        public string FullName
        {
            get { return _xm; }
            set { _xm = value; }
        }

        [DataMember]
        public string Gender
        {
            get { return _xb; }
            set { _xb = value; }
        }

        [DataMember]
        public string IdType
        {
            get { return _sfz_lx; }
            set { _sfz_lx = value; }
        }

        [DataMember]
        public string IdNumber
        {
            get { return _sfz_hm; }
            set { _sfz_hm = value; }
        }

        [DataMember]
        public DateTime BirthDate
        {
            get { return _csrq; }
            set { _csrq = value; }
        }

        [DataMember]
        public string UrbanRuralClass
        {
            get { return _cxfl; }
            set { _cxfl = value; }
        }

        [DataMember]
        public string PermanentResidenceClass
        {
            get { return _czfl; }
            set { _czfl = value; }
        }

        [DataMember]
        public string RegistrationClass
        {
            get { return _hjfl; }
            set { _hjfl = value; }
        }

        [DataMember]
        public string Ethnicity
        {
            get { return _mz; }
            set { _mz = value; }
        }

        [DataMember]
        public string EducationLevel
        {
            get { return _whcd; }
            set { _whcd = value; }
        }

        [DataMember]
        public string Nationality
        {
            get { return _gj; }
            set { _gj = value; }
        }

        [DataMember]
        public string RegisteredRegionId
        {
            get { return _hkdz_dqid; }
            set { _hkdz_dqid = value; }
        }

        [DataMember]
        public string RegisteredRegionPath
        {
            get { return _hkdz_arrdqid; }
            set { _hkdz_arrdqid = value; }
        }

        [DataMember]
        public string RegisteredRegionName
        {
            get { return _hkdz_dqfhmc; }
            set { _hkdz_dqfhmc = value; }
        }

        [DataMember]
        public string RegisteredAddressDetail
        {
            get { return _hkdz_mx; }
            set { _hkdz_mx = value; }
        }

        [DataMember]
        public string ResidenceRegionId
        {
            get { return _jtzz_dqid; }
            set { _jtzz_dqid = value; }
        }

        [DataMember]
        public string ResidenceRegionPath
        {
            get { return _jtzz_arrdqid; }
            set { _jtzz_arrdqid = value; }
        }

        [DataMember]
        public string ResidenceRegionName
        {
            get { return _jtzz_dqfhmc; }
            set { _jtzz_dqfhmc = value; }
        }

        [DataMember]
        public string ResidenceAddressDetail
        {
            get { return _jtzz_mx; }
            set { _jtzz_mx = value; }
        }

        [DataMember]
        public byte WorkHistoryLevel
        {
            get { return _yjs_cc; }
            set { _yjs_cc = value; }
        }

        [DataMember]
        public string WorkHistoryStart
        {
            get { return _yjs_jq; }
            set { _yjs_jq = value; }
        }

        [DataMember]
        public string WorkHistoryEnd
        {
            get { return _yjs_zq; }
            set { _yjs_zq = value; }
        }

        [DataMember]
        public string WorkHistoryUnit
        {
            get { return _yjs_s; }
            set { _yjs_s = value; }
        }

        [DataMember]
        public string WorkHistoryLocation
        {
            get { return _yjs_l; }
            set { _yjs_l = value; }
        }

        [DataMember]
        public string WorkHistoryCondition
        {
            get { return _yjs_tj; }
            set { _yjs_tj = value; }
        }

        [DataMember]
        public string WorkHistoryJobType
        {
            get { return _yjs_xk; }
            set { _yjs_xk = value; }
        }

        [DataMember]
        public Boolean WorkHistoryFlag
        {
            get { return _yjs_jj; }
            set { _yjs_jj = value; }
        }

        [DataMember]
        public string WorkHistoryFlagName
        {
            get { return _yjs_jj_n; }
            set { _yjs_jj_n = value; }
        }

        [DataMember]
        public byte WorkHistoryFlagYear
        {
            get { return _yjs_jj_y; }
            set { _yjs_jj_y = value; }
        }

        [DataMember]
        public Boolean WorkHistoryFlagCurrent
        {
            get { return _yjs_jj_ssjj; }
            set { _yjs_jj_ssjj = value; }
        }

        [DataMember]
        public byte ExposureFactorYc
        {
            get { return _ycs_yc; }
            set { _ycs_yc = value; }
        }

        [DataMember]
        public byte ExposureFactorCc
        {
            get { return _ycs_cc; }
            set { _ycs_cc = value; }
        }

        [DataMember]
        public byte ExposureFactorYdzc
        {
            get { return _ycs_ydzc; }
            set { _ycs_ydzc = value; }
        }

        [DataMember]
        public byte ExposureFactorPgc
        {
            get { return _ycs_pgc; }
            set { _ycs_pgc = value; }
        }

        [DataMember]
        public byte ExposureFactorZrlc
        {
            get { return _ycs_zrlc; }
            set { _ycs_zrlc = value; }
        }

        [DataMember]
        public byte ExposureFactorRglc
        {
            get { return _ycs_rglc; }
            set { _ycs_rglc = value; }
        }

        [DataMember]
        public byte ExposureFactorYwlc
        {
            get { return _ycs_ywlc; }
            set { _ycs_ywlc = value; }
        }

        [DataMember]
        public byte ExposureFactorZqyc
        {
            get { return _ycs_zqyc; }
            set { _ycs_zqyc = value; }
        }

        [DataMember]
        public byte ExposureFactorGwy
        {
            get { return _ycs_gwy; }
            set { _ycs_gwy = value; }
        }

        [DataMember]
        public byte ExposureFactorPtt
        {
            get { return _ycs_ptt; }
            set { _ycs_ptt = value; }
        }

        [DataMember]
        public byte ExposureFactorZc
        {
            get { return _ycs_zc; }
            set { _ycs_zc = value; }
        }

        [DataMember]
        public byte ExposureFactorNc
        {
            get { return _ycs_nc; }
            set { _ycs_nc = value; }
        }

        [DataMember]
        public byte ExposureFactorSsc
        {
            get { return _ycs_ssc; }
            set { _ycs_ssc = value; }
        }

        [DataMember]
        public byte ExposureFactorSt
        {
            get { return _ycs_st; }
            set { _ycs_st = value; }
        }

        [DataMember]
        public byte ExposureFactorSc
        {
            get { return _ycs_sc; }
            set { _ycs_sc = value; }
        }

        /// <summary>
        /// This getter and setter go straight to _ycs_xsesw. Renaming the property to match its
        /// ExposureFactor neighbours would change its serialized element name and break data
        /// written under the old name.
        /// </summary>
        [DataMember]
        public byte ycs_xsesw
        {
            get { return _ycs_xsesw; }
            set { _ycs_xsesw = value; }
        }

        [DataMember]
        public byte ExposureLimitCount
        {
            get { return _ycs_qxe_sl; }
            set { _ycs_qxe_sl = value; }
        }

        [DataMember]
        public string ExposureLimitReasons
        {
            get { return _ycs_qxe_qxys; }
            set { _ycs_qxe_qxys = value; }
        }

        [DataMember]
        public byte ExposureCountermeasureN
        {
            get { return _ycs_zn_n; }
            set { _ycs_zn_n = value; }
        }

        [DataMember]
        public byte ExposureCountermeasureV
        {
            get { return _ycs_zn_v; }
            set { _ycs_zn_v = value; }
        }

        [DataMember]
        public string ExposureDetectionMethod
        {
            get { return _ycs_mcfmfs; }
            set { _ycs_mcfmfs = value; }
        }

        [DataMember]
        public DateTime ExposureDetectionDate
        {
            get { return _ycs_mcfmsj; }
            set { _ycs_mcfmsj = value; }
        }

        [DataMember]
        public string ExposureRemovalMethod
        {
            get { return _ycs_qc_rszzfs; }
            set { _ycs_qc_rszzfs = value; }
        }

        [DataMember]
        public DateTime ExposureRemovalDate
        {
            get { return _ycs_qc_rszzsj; }
            set { _ycs_qc_rszzsj = value; }
        }

        [DataMember]
        public string ExposureOther
        {
            get { return _ycs_qt; }
            set { _ycs_qt = value; }
        }

        /// <summary>
        /// Like every property here, this one stores null if given null, even though the field
        /// started as string.Empty.
        /// </summary>
        [DataMember]
        public string BsPersonCount
        {
            get { return _bs_grs; }
            set { _bs_grs = value; }
        }

        [DataMember]
        public string BloodAbo
        {
            get { return _xx_abo; }
            set { _xx_abo = value; }
        }

        [DataMember]
        public string BloodRh
        {
            get { return _xx_rh; }
            set { _xx_rh = value; }
        }

        [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz = value; }
        }

        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        #endregion
    }	
	#endregion
}
