/*
 * Holds one operation log record as a flat set of values. It starts with header identifiers and
 * dates, then has groups of fields that share a name prefix, and ends with a unit id, a state byte
 * and a last-modified date. Each private field starts at string.Empty, false, or a constant from
 * eroStandComm.DefaultValue. Each public property reads and writes exactly one field, with no
 * checks or conversions. The data-contract attributes expose every property to the serializer, so
 * the property names, not the field names, define the serialized shape. No method calls another
 * and nothing is shared between instances, so callers may set properties in any order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// [DataContract] makes serialization opt-in: only [DataMember] members travel, and here every
    /// one of those is a property. No Name or Namespace is given, so the contract name is the class
    /// name and its namespace comes from the CLR namespace Database. Renaming or moving the class
    /// therefore changes what the other side must match. No member sets Order, so the serializer
    /// writes members in ordinal name order, not declaration order.
    /// </summary>
    [DataContract]
    public class OperationLogEntry2
    {
        /// <summary>
        /// The header fields start as string.Empty rather than null, so code working on an object
        /// made with new can call string methods without a null check. Deserialization does not
        /// give that guarantee. The data-contract serializer creates instances without running
        /// field initializers, so a member missing from the input stays at its type default, which
        /// is null for a string.
        /// </summary>
        string _rzid = string.Empty;
        string _czyid = string.Empty;
        string _czyxm = string.Empty;
        /// <summary>
        /// The date fields start at the shared DefaultValueForNullDate constant, not at
        /// default(DateTime). A test for "no date recorded" must compare against that same
        /// constant. After deserializing a payload that omits the member, the field holds
        /// default(DateTime) instead, and that need not equal the constant.
        /// </summary>
        DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The property over this field keeps the lower-case name status. The serialized member
        /// name copies the property name exactly, so changing its spelling or case changes the
        /// contract.
        /// </summary>
        string _status = string.Empty;
        string _rzbz = string.Empty;
        string _yhid = string.Empty;
        string _daid = string.Empty;
        string _ssid = string.Empty;
        DateTime _ssrq = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The case unit and case officer are each stored as a name field and an id field. Their
        /// setters are independent, and nothing here keeps a name in step with its id.
        /// </summary>
        string _ssdwmc = string.Empty;
        string _ssdwid = string.Empty;
        string _ssys = string.Empty;
        string _ssysid = string.Empty;
        /// <summary>
        /// Like every field carrying the same inline tag, this is one plain string. The class
        /// neither splits nor validates its content, so how several choices are packed into it is
        /// decided entirely by the code that writes and reads it.
        /// </summary>
        string _sslx = string.Empty;//多选字段

        /// <summary>
        /// Fields with the _jyqfz_ prefix form one group. They are exposed, in the same order, by
        /// the properties from RestrictionGrantDate through RestrictionComplaint.
        /// </summary>
        DateTime _jyqfz_fzrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Byte fields such as this one hold only 0 to 255. Storing an int value needs an explicit
        /// cast. Unchecked, (byte)300 silently becomes 44 (300 minus 256); under checked it throws
        /// OverflowException. Callers should test the range before casting.
        /// </summary>
        byte _jyqfz_fzrq_nx = eroStandComm.DefaultValue.DefaultValueForByte;
        string _jyqfz_fzsq = string.Empty;//多选
        byte _jyqfz_fzsd_day = eroStandComm.DefaultValue.DefaultValueForByte;
        string _jyqfz_ssqk_zgwz = string.Empty;
        /// <summary>
        /// This duration is a decimal, which keeps base-10 digits exact, so 0.1m + 0.2m equals
        /// 0.3m. The matching field in the _jyqqc_ group is a string, so the two groups do not
        /// share one type for this value.
        /// </summary>
        decimal _jyqfz_ssqk_gqsd = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// This flag and the start and end bytes below are three separate fields. The class does
        /// not require the flag to be true when start or end is set, and it accepts a start greater
        /// than the end.
        /// </summary>
        bool _jyqfz_ssqk_kzgj = false;
        byte _jyqfz_ssqk_kzgj_start = eroStandComm.DefaultValue.DefaultValueForByte;
        byte _jyqfz_ssqk_kzgj_end = eroStandComm.DefaultValue.DefaultValueForByte;
        string _jyqfz_ssqk_ssgc = string.Empty;//多选
        string _jyqfz_ssqk_ssgc_sm = string.Empty;
        string _jyqfz_gnjyq_lx = string.Empty;//多选
        string _jyqfz_gnjyq_dx = string.Empty;//多选
        /// <summary>
        /// This flag, the decimal after it and the second flag are set independently. Turning this
        /// flag off leaves the other two values as they were.
        /// </summary>
        bool _jyqfz_gnjyq_ws = false;
        decimal _jyqfz_gnjyq_ws_ls = eroStandComm.DefaultValue.DefaultValueForDecimal;
        bool _jyqfz_gnjyq_ws_pzws = false;
        string _jyqfz_tsqk = string.Empty;

        /// <summary>
        /// Fields with the _jyqqc_ prefix are exposed by the properties from ReleaseRequestDate
        /// through ReleaseComplaint. The layout is close to the _jyqfz_ group, but the types differ
        /// in places.
        /// </summary>
        DateTime _jyqqc_qqrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _jyqqc_qqyy = string.Empty;//多选
        string _jyqqc_ssqk_zgwz = string.Empty;
        /// <summary>
        /// This value is kept as text and never parsed here. An empty string and "0" remain two
        /// distinct values, and a non-numeric string is accepted.
        /// </summary>
        string _jyqqc_ssqk_gqsd = string.Empty;
        /// <summary>
        /// As in the _jyqfz_ group, this flag and the start and end bytes after it are not tied to
        /// each other by any check.
        /// </summary>
        bool _jyqqc_ssqk_kzgj = false;
        byte _jyqqc_ssqk_kzgj_start = eroStandComm.DefaultValue.DefaultValueForByte;
        byte _jyqqc_ssqk_kzgj_end = eroStandComm.DefaultValue.DefaultValueForByte;
        string _jyqqc_ssqk_ssgc = string.Empty;//多选
        string _jyqqc_ssqk_sm = string.Empty;
        string _jyqqc_gnjyq_lx = string.Empty;//多选
        string _jyqqc_gnjyq_qk = string.Empty;
        string _jyqqc_gnjyq_qksm = string.Empty;
        string _jyqqc_tsqk = string.Empty;


        /// <summary>
        /// Fields with the _pxmz_mz_ prefix are exposed by the properties from PenaltyCaseDate
        /// through PenaltyHearingDate. The group holds two dates, one at each end.
        /// </summary>
        DateTime _pxmz_mz_ssrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _pxmz_mz_mzsq = string.Empty;
        /// <summary>
        /// This byte is exposed as PenaltyAppealYear. A value above 255 cannot be stored:
        /// (byte)2000 in an unchecked context gives 208, because 2000 minus 7 × 256 is 208.
        /// </summary>
        byte _pxmz_mz_mzsq_y = eroStandComm.DefaultValue.DefaultValueForByte;
        string _pxmz_mz_mzbw = string.Empty;//多选
        string _pxmz_mz_mzj_zl = string.Empty;//多选
        /// <summary>
        /// This count is a byte, so at most 255 items can be recorded. It is not compared with how
        /// many entries the tagged string above contains.
        /// </summary>
        byte _pxmz_mz_mzj_gs = eroStandComm.DefaultValue.DefaultValueForByte;
        string _pxmz_mz_tsqk = string.Empty;
        DateTime _pxmz_mz_yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Fields with the _pxmz_qc_ prefix are exposed by the properties from PenaltyReleaseDate
        /// through PenaltyReleaseComplaint.
        /// </summary>
        DateTime _pxmz_qc_qcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _pxmz_qc_yy = string.Empty;
        string _pxmz_qc_mzj = string.Empty;//多选
        string _pxmz_qc_mzj_sm = string.Empty;//多选
        byte _pxmz_qc_mzj_gs = eroStandComm.DefaultValue.DefaultValueForByte;
        string _pxmz_qc_tsqk = string.Empty;

        /// <summary>
        /// Fields with the _slgjz_ prefix are exposed by the properties from HearingCaseDate
        /// through HearingComplaint. Many come in pairs whose names differ only by a zuo or you
        /// segment. Each member of a pair has its own property, so setting one never changes the
        /// other.
        /// </summary>
        DateTime _slgjz_ssrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _slgjz_mzff = string.Empty;
        string _slgjz_mzyw = string.Empty;//多选
        decimal _slgjz_mzjl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        string _slgjz_mzxg = string.Empty;
        string _slgjz_fbqk = string.Empty;
        string _slgjz_zuo_slg = string.Empty;//多选
        string _slgjz_you_slg = string.Empty;//多选
        string _slgjz_zuo_lc = string.Empty;
        string _slgjz_you_lc = string.Empty;
        string _slgjz_zuo_zg = string.Empty;
        string _slgjz_you_zg = string.Empty;
        string _slgjz_qgf = string.Empty;
        string _slgjz_ssfs = string.Empty;
        string _slgjz_bw_zou = string.Empty;
        string _slgjz_bw_you = string.Empty;
        /// <summary>
        /// This length pair is decimal. The pair with the same final segment in the _slgjz_zx_
        /// sub-group below is string, and there is no conversion between them.
        /// </summary>
        decimal _slgjz_qccd_zuo = eroStandComm.DefaultValue.DefaultValueForDecimal;
        decimal _slgjz_qccd_you = eroStandComm.DefaultValue.DefaultValueForDecimal;

        /// <summary>
        /// The _slgjz_zx_ sub-group holds, for each side, one byte followed by three strings. These
        /// are exposed by the HearingLeftCurve and HearingRightCurve properties.
        /// </summary>
        byte _slgjz_zx_zuo_sx = eroStandComm.DefaultValue.DefaultValueForByte;
        string _slgjz_zx_zuo_pxxg = string.Empty;
        string _slgjz_zx_zuo_zxxg = string.Empty;
        string _slgjz_zx_zuo_qccd = string.Empty;
        byte _slgjz_zx_you_sx = eroStandComm.DefaultValue.DefaultValueForByte;
        string _slgjz_zx_you_pxxg = string.Empty;
        string _slgjz_zx_you_zxg = string.Empty;
        string _slgjz_zx_you_qccd = string.Empty;
        /// <summary>
        /// This decimal is exposed as HearingCaseRate. Any decimal is accepted, including negative
        /// numbers and values above 100.
        /// </summary>
        decimal _slgjz_ss_cxl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        string _slgjz_ss_cl = string.Empty;
        string _slgjz_fjss = string.Empty;
        string _slgjz_tsqk = string.Empty;


        /// <summary>
        /// Fields with the _sjgjz_ prefix are exposed by the properties from TrialCaseDate through
        /// TrialRecordDetail. Four of them carry the multi-choice tag and are stored as plain
        /// strings.
        /// </summary>
        DateTime _sjgjz_ssrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _sjgjz_ssxdy = string.Empty;//多选
        string _sjgjz_mzyp = string.Empty;//多选
        string _sjgjz_mzfs = string.Empty;//多选
        string _sjgjz_ssff = string.Empty;//多选
        /// <summary>
        /// This left/right pair is decimal, while the _sjgjz_bm_ pair after it is string. Each of
        /// the four has its own independent property.
        /// </summary>
        decimal _sjgjz_qc_zuo = eroStandComm.DefaultValue.DefaultValueForDecimal;
        decimal _sjgjz_qc_you = eroStandComm.DefaultValue.DefaultValueForDecimal;
        string _sjgjz_bm_zuo = string.Empty;
        string _sjgjz_bm_you = string.Empty;
        string _sjgjz_ssgc = string.Empty;//多选
        string _sjgjz_ssgc_sm = string.Empty;
        string _sjgjz_jlgz_ywmc = string.Empty;
        string _sjgjz_jlgz_ywjl = string.Empty;


        /// <summary>
        /// Fields with the _qgs_ prefix are exposed by the properties from PetitionDate through
        /// PetitionRestrictionOther.
        /// </summary>
        DateTime _qgs_ssrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _qgs_zgwz = string.Empty;
        string _qgs_zgdx = string.Empty;
        /// <summary>
        /// These two decimals are exposed as PetitionDurationStart and PetitionDurationEnd. No
        /// check requires the start to be less than or equal to the end.
        /// </summary>
        decimal _qgs_gqsd_sq = eroStandComm.DefaultValue.DefaultValueForDecimal;
        decimal _qgs_gqsd_sh = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// The start byte is exposed through the lower-case property qgs_kzgj_start, while the end
        /// byte is exposed as PetitionControlEnd. As a result, the two serialized names differ in
        /// style even though the fields are a pair.
        /// </summary>
        byte _qgs_kzgj_start = eroStandComm.DefaultValue.DefaultValueForByte;
        byte _qgs_kzgj_end = eroStandComm.DefaultValue.DefaultValueForByte;
        string _qgs_xgh = string.Empty;
        /// <summary>
        /// This is an int, not a decimal, so fractional amounts cannot be stored. An explicit
        /// (int)12.5m truncates to 12. The maximum is 2,147,483,647.
        /// </summary>
        int _qgs_fy = eroStandComm.DefaultValue.DefaultValueForInt;
        string _qgs_xcw = string.Empty;
        string _qgs_rm = string.Empty;
        string _qgs_pl = string.Empty;
        string _qgs_pldx = string.Empty;
        decimal _qgs_cxl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        string _qgs_gg = string.Empty;
        string _qgs_ssyy = string.Empty;
        string _qgs_tsqk = string.Empty;

        /// <summary>
        /// This tagged string and the byte after it are set independently of each other and of the
        /// flag group below.
        /// </summary>
        string _qgs_cl_yw = string.Empty;//多选
        byte _qgs_cl_xj = eroStandComm.DefaultValue.DefaultValueForByte;

        /// <summary>
        /// This flag and the three strings after it are exposed by PetitionRestriction and the
        /// PetitionRestriction properties that follow. The strings keep their values when the flag
        /// is false.
        /// </summary>
        bool _qgs_jyqfz = false;
        string _qgs_jyqfz_gg = string.Empty;
        string _qgs_jyqfz_xh = string.Empty;
        string _qgs_jyqfz_qt = string.Empty;


        /// <summary>
        /// Fields with the _ywlc_ prefix are exposed by the properties from ProcessDate through
        /// ProcessQcwblResult.
        /// </summary>
        DateTime _ywlc_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The mfst and qlxs sub-groups have the same shape: a tagged name string, a date, a
        /// decimal and a string. Their properties (ProcessMfst and ProcessQlxs) never share
        /// storage.
        /// </summary>
        string _ywlc_mfst_yymc = string.Empty;//多选
        DateTime _ywlc_mfst_fyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        decimal _ywlc_mfst_fyjl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        string _ywlc_mfst_yf = string.Empty;

        string _ywlc_qlxs_ywmc = string.Empty;//多选
        DateTime _ywlc_qlxs_fyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        decimal _ywlc_qlxs_fyjl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        string _ywlc_qlxs_yf = string.Empty;

        /// <summary>
        /// This byte is paired with a string that is exposed through the lower-case property
        /// ywlc_lygc_tesk, so the pair has differently styled serialized names.
        /// </summary>
        byte _ywlc_lygc = eroStandComm.DefaultValue.DefaultValueForByte;
        string _ywlc_lygc_tesk = string.Empty;

        /// <summary>
        /// A start time, a byte count of days capped at 255, and a string rate. This rate is text,
        /// while PetitionRate and AppealRate are decimal.
        /// </summary>
        DateTime _ywlc_kscxsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        byte _ywlc_cxts = eroStandComm.DefaultValue.DefaultValueForByte;
        string _ywlc_cxl = string.Empty;

        /// <summary>
        /// This sub-group mixes a time, a decimal and two bytes, followed by free-text strings.
        /// None of the values are checked against each other.
        /// </summary>
        DateTime _ywlc_plpcsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        decimal _ywlc_pldx = eroStandComm.DefaultValue.DefaultValueForDecimal;
        byte _ywlc_fzy_ot = eroStandComm.DefaultValue.DefaultValueForByte;
        byte _ywlc_fzy_fx = eroStandComm.DefaultValue.DefaultValueForByte;
        string _ywlc_fzy_ft = string.Empty;
        string _ywlc_fzy_qt = string.Empty;
        /// <summary>
        /// The request string, its reason and its date are three independent fields. Setting the
        /// date does not require the request text to be present.
        /// </summary>
        string _ywlc_qg = string.Empty;
        string _ywlc_qg_yy = string.Empty;
        DateTime _ywlc_qg_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;

        string _ywlc_gcwbl = string.Empty;
        string _ywlc_qcwbl_jg = string.Empty;


        /// <summary>
        /// Fields with the _zqyc_ prefix form the largest group. They are exposed by the properties
        /// from AppealCaseDate through zqyc_fmjl_clysid.
        /// </summary>
        DateTime _zqyc_ssrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        byte _zqyc_sqzb = eroStandComm.DefaultValue.DefaultValueForByte;
        string _zqyc_ycff = string.Empty;
        string _zqyc_ccycbz = string.Empty;
        string _zqyc_ywmc = string.Empty;
        decimal _zqyc_ywjl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        string _zqyc_yyph = string.Empty;
        decimal _zqyc_xsyjl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        string _zqyc_gytj = string.Empty;
        string _zqyc_fbcc_tz = string.Empty;
        /// <summary>
        /// This count is a byte, limited to 0 to 255. The decimal after it is set separately and is
        /// not computed from the count.
        /// </summary>
        byte _zqyc_fbcc_cs = eroStandComm.DefaultValue.DefaultValueForByte;
        decimal _zqyc_fbcc_ys = eroStandComm.DefaultValue.DefaultValueForDecimal;
        string _zqyc_fbcc_sz = string.Empty;
        string _zqyc_fbcc_qt = string.Empty;
        string _zqyc_fzsnssbz = string.Empty;
        string _zqyc_jydgj_dg = string.Empty;
        decimal _zqyc_jydgj_cr = eroStandComm.DefaultValue.DefaultValueForDecimal;
        decimal _zqyc_jydgj_zr = eroStandComm.DefaultValue.DefaultValueForDecimal;
        byte _zqyc_jydgj_sb = eroStandComm.DefaultValue.DefaultValueForByte;
        string _zqyc_ssgc = string.Empty;
        string _zqyc_ssgc_sm = string.Empty;
        /// <summary>
        /// This decimal is exposed as AppealRate. It is separate from _zqyc_fmjl_cxl, which is
        /// exposed as AppealRecordRateValue, and setting one leaves the other unchanged.
        /// </summary>
        decimal _zqyc_cxl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        DateTime _zqyc_qsnsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _zqyc_qcqk = string.Empty;
        string _zqyc_tsqk = string.Empty;
        /// <summary>
        /// The _zqyc_fmjl_ sub-group holds four DateTime fields, each starting at the shared date
        /// constant. No ordering between these times is enforced.
        /// </summary>
        DateTime _zqyc_fmjl_gssj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        DateTime _zqyc_fmjl_pssj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        DateTime _zqyc_fmjl_tpmcsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _zqyc_fmjl_tpxz = string.Empty;
        string _zqyc_fmjl_mcfs = string.Empty;
        DateTime _zqyc_fmjl_mcsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _zqyc_fmjl_teqk = string.Empty;
        /// <summary>
        /// These two decimals sit beside the string before them. None of the three is derived from
        /// the others.
        /// </summary>
        decimal _zqyc_fmjl_teqk_sc = eroStandComm.DefaultValue.DefaultValueForDecimal;
        decimal _zqyc_fmjl_teqk_jdc = eroStandComm.DefaultValue.DefaultValueForDecimal;
        string _zqyc_qg = string.Empty;
        string _zqyc_qg_yy = string.Empty;
        decimal _zqyc_fmjl_cxl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        string _zqyc_fmjl_gsj = string.Empty;
        decimal _zqyc_fmlj_jl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        string _zqyc_fmjl_rcdjc = string.Empty;
        string _zqyc_fmjl_rcdjc_sm = string.Empty;
        string _zqyc_fmjl_cljg = string.Empty;

        /// <summary>
        /// These two strings are a name-and-id pair, exposed as AppealRecordJudge and the
        /// lower-case zqyc_fmjl_clysid. They are set independently.
        /// </summary>
        string _zqyc_fmlj_clys = string.Empty;
        string _zqyc_fmjl_clysid = string.Empty;

        /// <summary>
        /// The closing fields hold a unit id, a state byte and a last-modified date.
        /// </summary>
        string _dwid = string.Empty;
        /// <summary>
        /// The state is a bare byte, with no enum or range check, so every value from 0 to 255 is
        /// accepted.
        /// </summary>
        byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Nothing in the class updates this date when other properties change. It moves only when
        /// its own setter is called.
        /// </summary>
        DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The body is empty. When an object is created with new, the field initializers above run
        /// before this body and supply all the defaults. Data-contract deserialization bypasses
        /// both the constructor and the initializers.
        /// </summary>
        public OperationLogEntry2()
        { }

        /// <summary>
        /// LogId is the first of the pass-through properties. Like every property here, it stores
        /// whatever it receives, including null, which replaces the empty-string default. The
        /// getter then returns null.
        /// </summary>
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

        /// <summary>
        /// The data-contract serializer writes a DateTime with its Kind, so Utc, Local and
        /// Unspecified values are written differently. Values set here should use one consistent
        /// Kind.
        /// </summary>
        [DataMember]
        public DateTime LogDate
        {
            get { return _rq; }
            set { _rq = value; }
        }

        /// <summary>
        /// Ordinal member sorting puts this lower-case name after every capitalized one. For
        /// example, status follows UserId because 's' (0x73) is greater than 'U' (0x55).
        /// </summary>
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
        public string FileId
        {
            get { return _daid; }
            set { _daid = value; }
        }

        [DataMember]
        public string CaseId
        {
            get { return _ssid; }
            set { _ssid = value; }
        }

        [DataMember]
        public DateTime CaseDate
        {
            get { return _ssrq; }
            set { _ssrq = value; }
        }

        [DataMember]
        public string CaseUnitName
        {
            get { return _ssdwmc; }
            set { _ssdwmc = value; }
        }

        /// <summary>
        /// This lower-case property writes only _ssdwid. CaseUnitName keeps its own value.
        /// </summary>
        [DataMember]
        public string ssdwid
        {
            get { return _ssdwid; }
            set { _ssdwid = value; }
        }

        [DataMember]
        public string CaseOfficer
        {
            get { return _ssys; }
            set { _ssys = value; }
        }

        /// <summary>
        /// This lower-case property writes only _ssysid. CaseOfficer is stored separately.
        /// </summary>
        [DataMember]
        public string ssysid
        {
            get { return _ssysid; }
            set { _ssysid = value; }
        }

        [DataMember]
        public string CaseType//多选字段
        {
            get { return _sslx; }
            set { _sslx = value; }
        }

        [DataMember]
        public DateTime RestrictionGrantDate
        {
            get { return _jyqfz_fzrq; }
            set { _jyqfz_fzrq = value; }
        }

        /// <summary>
        /// Through this byte property, a value above 255 has to be cast by the caller and wraps in
        /// an unchecked context.
        /// </summary>
        [DataMember]
        public byte RestrictionGrantYears
        {
            get { return _jyqfz_fzrq_nx; }
            set { _jyqfz_fzrq_nx = value; }
        }

        [DataMember]
        public string RestrictionGrantReason//多选
        {
            get { return _jyqfz_fzsq; }
            set { _jyqfz_fzsq = value; }
        }

        /// <summary>
        /// Because this day count is a byte, 256 days or more cannot be stored. The caller's cast
        /// decides whether such a value wraps or throws.
        /// </summary>
        [DataMember]
        public byte RestrictionGrantDays
        {
            get { return _jyqfz_fzsd_day; }
            set { _jyqfz_fzsd_day = value; }
        }

        [DataMember]
        public string RestrictionCaseLocation
        {
            get { return _jyqfz_ssqk_zgwz; }
            set { _jyqfz_ssqk_zgwz = value; }
        }

        /// <summary>
        /// This duration is decimal. ReleaseCaseDuration further down is a string, so code copying
        /// one into the other must convert explicitly.
        /// </summary>
        [DataMember]
        public decimal RestrictionCaseDuration
        {
            get { return _jyqfz_ssqk_gqsd; }
            set { _jyqfz_ssqk_gqsd = value; }
        }

        /// <summary>
        /// This flag does not gate the two byte properties that follow. All three can be set in any
        /// order and combination.
        /// </summary>
        [DataMember]
        public bool RestrictionCaseControlled
        {
            get { return _jyqfz_ssqk_kzgj; }
            set { _jyqfz_ssqk_kzgj = value; }
        }
        [DataMember]
        public byte RestrictionCaseControlStart
        {
            get { return _jyqfz_ssqk_kzgj_start; }
            set { _jyqfz_ssqk_kzgj_start = value; }
        }

        [DataMember]
        public byte RestrictionCaseControlEnd
        {
            get { return _jyqfz_ssqk_kzgj_end; }
            set { _jyqfz_ssqk_kzgj_end = value; }
        }
        [DataMember]
        public string RestrictionCaseProcess//多选
        {
            get { return _jyqfz_ssqk_ssgc; }
            set { _jyqfz_ssqk_ssgc = value; }
        }
        [DataMember]
        public string RestrictionCaseProcessNote
        {
            get { return _jyqfz_ssqk_ssgc_sm; }
            set { _jyqfz_ssqk_ssgc_sm = value; }
        }

        [DataMember]
        public string RestrictionRightType//多选
        {
            get { return _jyqfz_gnjyq_lx; }
            set { _jyqfz_gnjyq_lx = value; }
        }

        [DataMember]
        public string RestrictionRightObject//多选
        {
            get { return _jyqfz_gnjyq_dx; }
            set { _jyqfz_gnjyq_dx = value; }
        }

        [DataMember]
        public bool RestrictionRightWritten
        {
            get { return _jyqfz_gnjyq_ws; }
            set { _jyqfz_gnjyq_ws = value; }
        }
        /// <summary>
        /// This decimal is stored whether or not RestrictionRightWritten is true.
        /// </summary>
        [DataMember]
        public decimal RestrictionRightWrittenHistory
        {
            get { return _jyqfz_gnjyq_ws_ls; }
            set { _jyqfz_gnjyq_ws_ls = value; }
        }
        [DataMember]
        public bool RestrictionRightWrittenApproval
        {
            get { return _jyqfz_gnjyq_ws_pzws; }
            set { _jyqfz_gnjyq_ws_pzws = value; }
        }

        [DataMember]
        public string RestrictionComplaint
        {
            get { return _jyqfz_tsqk; }
            set { _jyqfz_tsqk = value; }
        }

        [DataMember]
        public DateTime ReleaseRequestDate
        {
            get { return _jyqqc_qqrq; }
            set { _jyqqc_qqrq = value; }
        }

        [DataMember]
        public string ReleaseRequestReason//多选
        {
            get { return _jyqqc_qqyy; }
            set { _jyqqc_qqyy = value; }
        }

        [DataMember]
        public string ReleaseCaseLocation
        {
            get { return _jyqqc_ssqk_zgwz; }
            set { _jyqqc_ssqk_zgwz = value; }
        }

        /// <summary>
        /// This duration is a string, so the value is not checked as a number here. Any text, or an
        /// empty string, is accepted.
        /// </summary>
        [DataMember]
        public string ReleaseCaseDuration
        {
            get { return _jyqqc_ssqk_gqsd; }
            set { _jyqqc_ssqk_gqsd = value; }
        }

        /// <summary>
        /// As with the restriction group, this flag does not control the start and end bytes after
        /// it.
        /// </summary>
        [DataMember]
        public bool ReleaseCaseControlled
        {
            get { return _jyqqc_ssqk_kzgj; }
            set { _jyqqc_ssqk_kzgj = value; }
        }
        [DataMember]
        public byte ReleaseCaseControlStart
        {
            get { return _jyqqc_ssqk_kzgj_start; }
            set { _jyqqc_ssqk_kzgj_start = value; }
        }

        [DataMember]
        public byte ReleaseCaseControlEnd
        {
            get { return _jyqqc_ssqk_kzgj_end; }
            set { _jyqqc_ssqk_kzgj_end = value; }
        }

        [DataMember]
        public string ReleaseCaseProcess//多选
        {
            get { return _jyqqc_ssqk_ssgc; }
            set { _jyqqc_ssqk_ssgc = value; }
        }

        [DataMember]
        public string ReleaseCaseNote
        {
            get { return _jyqqc_ssqk_sm; }
            set { _jyqqc_ssqk_sm = value; }
        }
        [DataMember]
        public string ReleaseRightType//多选
        {
            get { return _jyqqc_gnjyq_lx; }
            set { _jyqqc_gnjyq_lx = value; }
        }

        [DataMember]
        public string ReleaseRightStatus
        {
            get { return _jyqqc_gnjyq_qk; }
            set { _jyqqc_gnjyq_qk = value; }
        }

        [DataMember]
        public string ReleaseRightStatusNote
        {
            get { return _jyqqc_gnjyq_qksm; }
            set { _jyqqc_gnjyq_qksm = value; }
        }

        [DataMember]
        public string ReleaseComplaint
        {
            get { return _jyqqc_tsqk; }
            set { _jyqqc_tsqk = value; }
        }


        [DataMember]
        public DateTime PenaltyCaseDate
        {
            get { return _pxmz_mz_ssrq; }
            set { _pxmz_mz_ssrq = value; }
        }

        [DataMember]
        public string PenaltyAppeal
        {
            get { return _pxmz_mz_mzsq; }
            set { _pxmz_mz_mzsq = value; }
        }

        /// <summary>
        /// Any value above 255 has to be cast before it can be assigned to this byte property.
        /// </summary>
        [DataMember]
        public byte PenaltyAppealYear
        {
            get { return _pxmz_mz_mzsq_y; }
            set { _pxmz_mz_mzsq_y = value; }
        }
        [DataMember]
        public string PenaltyPart//多选
        {
            get { return _pxmz_mz_mzbw; }
            set { _pxmz_mz_mzbw = value; }
        }
        [DataMember]
        public string PenaltyFineType//多选
        {
            get { return _pxmz_mz_mzj_zl; }
            set { _pxmz_mz_mzj_zl = value; }
        }
        /// <summary>
        /// This byte count is not compared with the contents of PenaltyFineType.
        /// </summary>
        [DataMember]
        public byte PenaltyFineCount
        {
            get { return _pxmz_mz_mzj_gs; }
            set { _pxmz_mz_mzj_gs = value; }
        }


        [DataMember]
        public string PenaltyComplaint
        {
            get { return _pxmz_mz_tsqk; }
            set { _pxmz_mz_tsqk = value; }
        }

        [DataMember]
        public DateTime PenaltyHearingDate
        {
            get { return _pxmz_mz_yyrq; }
            set { _pxmz_mz_yyrq = value; }
        }

        [DataMember]
        public DateTime PenaltyReleaseDate
        {
            get { return _pxmz_qc_qcrq; }
            set { _pxmz_qc_qcrq = value; }
        }

        [DataMember]
        public string PenaltyReleaseReason
        {
            get { return _pxmz_qc_yy; }
            set { _pxmz_qc_yy = value; }
        }

        [DataMember]
        public string PenaltyReleaseFine//多选
        {
            get { return _pxmz_qc_mzj; }
            set { _pxmz_qc_mzj = value; }
        }

        /// <summary>
        /// This note carries the multi-choice tag but is an ordinary string, like every other
        /// tagged member.
        /// </summary>
        [DataMember]
        public string PenaltyReleaseFineNote//多选
        {
            get { return _pxmz_qc_mzj_sm; }
            set { _pxmz_qc_mzj_sm = value; }
        }

        /// <summary>
        /// This byte count is independent of the PenaltyReleaseFine string above it.
        /// </summary>
        [DataMember]
        public byte PenaltyReleaseFineCount
        {
            get { return _pxmz_qc_mzj_gs; }
            set { _pxmz_qc_mzj_gs = value; }
        }


        [DataMember]
        public string PenaltyReleaseComplaint
        {
            get { return _pxmz_qc_tsqk; }
            set { _pxmz_qc_tsqk = value; }
        }

        [DataMember]
        public DateTime HearingCaseDate
        {
            get { return _slgjz_ssrq; }
            set { _slgjz_ssrq = value; }
        }

        [DataMember]
        public string HearingMethod
        {
            get { return _slgjz_mzff; }
            set { _slgjz_mzff = value; }
        }
        [DataMember]
        public string HearingMatter//多选
        {
            get { return _slgjz_mzyw; }
            set { _slgjz_mzyw = value; }
        }

        /// <summary>
        /// This value is a decimal, unlike most of the string-typed values in this group.
        /// </summary>
        [DataMember]
        public decimal HearingRecord
        {
            get { return _slgjz_mzjl; }
            set { _slgjz_mzjl = value; }
        }

        [DataMember]
        public string HearingRelated
        {
            get { return _slgjz_mzxg; }
            set { _slgjz_mzxg = value; }
        }

        [DataMember]
        public string HearingPublicity
        {
            get { return _slgjz_fbqk; }
            set { _slgjz_fbqk = value; }
        }

        /// <summary>
        /// The left and right values are stored in separate fields. Setting HearingLeftLeg never
        /// changes HearingRightLeg.
        /// </summary>
        [DataMember]
        public string HearingLeftLeg//多选
        {
            get { return _slgjz_zuo_slg; }
            set { _slgjz_zuo_slg = value; }
        }
        [DataMember]
        public string HearingRightLeg//多选
        {
            get { return _slgjz_you_slg; }
            set { _slgjz_you_slg = value; }
        }

        [DataMember]
        public string HearingLeftStep
        {
            get { return _slgjz_zuo_lc; }
            set { _slgjz_zuo_lc = value; }
        }

        [DataMember]
        public string HearingRightStep
        {
            get { return _slgjz_you_lc; }
            set { _slgjz_you_lc = value; }
        }

        [DataMember]
        public string HearingLeftPosture
        {
            get { return _slgjz_zuo_zg; }
            set { _slgjz_zuo_zg = value; }
        }

        [DataMember]
        public string HearingRightPosture
        {
            get { return _slgjz_you_zg; }
            set { _slgjz_you_zg = value; }
        }

        [DataMember]
        public string HearingRequest
        {
            get { return _slgjz_qgf; }
            set { _slgjz_qgf = value; }
        }

        [DataMember]
        public string HearingMethodOfCase
        {
            get { return _slgjz_ssfs; }
            set { _slgjz_ssfs = value; }
        }

        [DataMember]
        public string HearingBodyLeft
        {
            get { return _slgjz_bw_zou; }
            set { _slgjz_bw_zou = value; }
        }

        [DataMember]
        public string HearingBodyRight
        {
            get { return _slgjz_bw_you; }
            set { _slgjz_bw_you = value; }
        }

        /// <summary>
        /// This length is decimal, while HearingLeftCurveLength further down is a string. The two
        /// values are not linked.
        /// </summary>
        [DataMember]
        public decimal HearingLeftLength
        {
            get { return _slgjz_qccd_zuo; }
            set { _slgjz_qccd_zuo = value; }
        }
        [DataMember]
        public decimal HearingRightLength
        {
            get { return _slgjz_qccd_you; }
            set { _slgjz_qccd_you = value; }
        }
        /// <summary>
        /// This level is a byte, so it holds 0 to 255. No smaller range is enforced here.
        /// </summary>
        [DataMember]
        public byte HearingLeftCurveLevel
        {
            get { return _slgjz_zx_zuo_sx; }
            set { _slgjz_zx_zuo_sx = value; }
        }
        [DataMember]
        public string HearingLeftCurveTrain//多选
        {
            get { return _slgjz_zx_zuo_pxxg; }
            set { _slgjz_zx_zuo_pxxg = value; }
        }
        [DataMember]
        public string HearingLeftCurveDirect//多选
        {
            get { return _slgjz_zx_zuo_zxxg; }
            set { _slgjz_zx_zuo_zxxg = value; }
        }
        /// <summary>
        /// This length is kept as a string, so no numeric check is made.
        /// </summary>
        [DataMember]
        public string HearingLeftCurveLength
        {
            get { return _slgjz_zx_zuo_qccd; }
            set { _slgjz_zx_zuo_qccd = value; }
        }
        [DataMember]
        public byte HearingRightCurveLevel
        {
            get { return _slgjz_zx_you_sx; }
            set { _slgjz_zx_you_sx = value; }
        }
        [DataMember]
        public string HearingRightCurveTrain
        {
            get { return _slgjz_zx_you_pxxg; }
            set { _slgjz_zx_you_pxxg = value; }
        }
        [DataMember]
        public string HearingRightCurveDirect
        {
            get { return _slgjz_zx_you_zxg; }
            set { _slgjz_zx_you_zxg = value; }
        }
        [DataMember]
        public string HearingRightCurveLength
        {
            get { return _slgjz_zx_you_qccd; }
            set { _slgjz_zx_you_qccd = value; }
        }
        /// <summary>
        /// This rate is decimal, with no limit on range or scale.
        /// </summary>
        [DataMember]
        public decimal HearingCaseRate
        {
            get { return _slgjz_ss_cxl; }
            set { _slgjz_ss_cxl = value; }

        }
        [DataMember]
        public string HearingCaseVehicle
        {
            get { return _slgjz_ss_cl; }
            set { _slgjz_ss_cl = value; }
        }

        [DataMember]
        public string HearingAncillary
        {
            get { return _slgjz_fjss; }
            set { _slgjz_fjss = value; }
        }

        [DataMember]
        public string HearingComplaint
        {
            get { return _slgjz_tsqk; }
            set { _slgjz_tsqk = value; }
        }

        [DataMember]
        public DateTime TrialCaseDate
        {
            get { return _sjgjz_ssrq; }
            set { _sjgjz_ssrq = value; }
        }
        [DataMember]
        public string TrialSubject//多选
        {
            get { return _sjgjz_ssxdy; }
            set { _sjgjz_ssxdy = value; }
        }

        [DataMember]
        public string TrialPhoto//多选
        {
            get { return _sjgjz_mzyp; }
            set { _sjgjz_mzyp = value; }
        }

        [DataMember]
        public string TrialMethod//多选
        {
            get { return _sjgjz_mzfs; }
            set { _sjgjz_mzfs = value; }
        }

        [DataMember]
        public string TrialMeans//多选
        {
            get { return _sjgjz_ssff; }
            set { _sjgjz_ssff = value; }
        }

        /// <summary>
        /// Both TrialLeftSide and TrialRightSide are decimal, while TrialLeftPart and
        /// TrialRightPart below are strings.
        /// </summary>
        [DataMember]
        public decimal TrialLeftSide
        {
            get { return _sjgjz_qc_zuo; }
            set { _sjgjz_qc_zuo = value; }
        }
        [DataMember]
        public decimal TrialRightSide
        {
            get { return _sjgjz_qc_you; }
            set { _sjgjz_qc_you = value; }
        }
        [DataMember]
        public string TrialLeftPart
        {
            get { return _sjgjz_bm_zuo; }
            set { _sjgjz_bm_zuo = value; }
        }
        [DataMember]
        public string TrialRightPart
        {
            get { return _sjgjz_bm_you; }
            set { _sjgjz_bm_you = value; }
        }

        [DataMember]
        public string TrialProcess//多选
        {
            get { return _sjgjz_ssgc; }
            set { _sjgjz_ssgc = value; }
        }
        [DataMember]
        public string TrialProcessNote
        {
            get { return _sjgjz_ssgc_sm; }
            set { _sjgjz_ssgc_sm = value; }
        }

        [DataMember]
        public string TrialRecordName
        {
            get { return _sjgjz_jlgz_ywmc; }
            set { _sjgjz_jlgz_ywmc = value; }
        }
        [DataMember]
        public string TrialRecordDetail
        {
            get { return _sjgjz_jlgz_ywjl; }
            set { _sjgjz_jlgz_ywjl = value; }
        }

        [DataMember]
        public DateTime PetitionDate
        {
            get { return _qgs_ssrq; }
            set { _qgs_ssrq = value; }
        }

        [DataMember]
        public string PetitionLocation
        {
            get { return _qgs_zgwz; }
            set { _qgs_zgwz = value; }
        }

        [DataMember]
        public string PetitionObject
        {
            get { return _qgs_zgdx; }
            set { _qgs_zgdx = value; }
        }

        /// <summary>
        /// This start value is not checked against PetitionDurationEnd.
        /// </summary>
        [DataMember]
        public decimal PetitionDurationStart
        {
            get { return _qgs_gqsd_sq; }
            set { _qgs_gqsd_sq = value; }
        }
        [DataMember]
        public decimal PetitionDurationEnd
        {
            get { return _qgs_gqsd_sh; }
            set { _qgs_gqsd_sh = value; }
        }
        /// <summary>
        /// Although this property pairs with PetitionControlEnd, it keeps its lower-case
        /// field-style name, and that name is what gets serialized.
        /// </summary>
        [DataMember]
        public byte qgs_kzgj_start
        {
            get { return _qgs_kzgj_start; }
            set { _qgs_kzgj_start = value; }
        }
        [DataMember]
        public byte PetitionControlEnd
        {
            get { return _qgs_kzgj_end; }
            set { _qgs_kzgj_end = value; }
        }
        [DataMember]
        public string PetitionNumber
        {
            get { return _qgs_xgh; }
            set { _qgs_xgh = value; }
        }

        /// <summary>
        /// Assigning a decimal amount here needs an explicit cast, which truncates toward zero, so
        /// 99.9m becomes 99.
        /// </summary>
        [DataMember]
        public int PetitionCost
        {
            get { return _qgs_fy; }
            set { _qgs_fy = value; }
        }

        [DataMember]
        public string PetitionSeat
        {
            get { return _qgs_xcw; }
            set { _qgs_xcw = value; }
        }

        [DataMember]
        public string PetitionName
        {
            get { return _qgs_rm; }
            set { _qgs_rm = value; }
        }

        [DataMember]
        public string PetitionFrequency
        {
            get { return _qgs_pl; }
            set { _qgs_pl = value; }
        }

        [DataMember]
        public string PetitionFrequencyObject
        {
            get { return _qgs_pldx; }
            set { _qgs_pldx = value; }
        }

        /// <summary>
        /// This rate is decimal, unlike ProcessRate, which is a string.
        /// </summary>
        [DataMember]
        public decimal PetitionRate
        {
            get { return _qgs_cxl; }
            set { _qgs_cxl = value; }
        }

        [DataMember]
        public string PetitionNotice
        {
            get { return _qgs_gg; }
            set { _qgs_gg = value; }
        }

        /// <summary>
        /// This lower-case property name is serialized exactly as written.
        /// </summary>
        [DataMember]
        public string qgs_ssyy
        {
            get { return _qgs_ssyy; }
            set { _qgs_ssyy = value; }
        }

        [DataMember]
        public string PetitionComplaint
        {
            get { return _qgs_tsqk; }
            set { _qgs_tsqk = value; }
        }

        [DataMember]
        public string PetitionDisposalMatter//多选
        {
            get { return _qgs_cl_yw; }
            set { _qgs_cl_yw = value; }
        }

        /// <summary>
        /// This level is a plain byte with no limit below 255.
        /// </summary>
        [DataMember]
        public byte PetitionDisposalLevel
        {
            get { return _qgs_cl_xj; }
            set { _qgs_cl_xj = value; }
        }

        /// <summary>
        /// This flag does not clear or check the three PetitionRestriction strings that follow.
        /// </summary>
        [DataMember]
        public bool PetitionRestriction
        {
            get { return _qgs_jyqfz; }
            set { _qgs_jyqfz = value; }
        }

        [DataMember]
        public string PetitionRestrictionNotice
        {
            get { return _qgs_jyqfz_gg; }
            set { _qgs_jyqfz_gg = value; }
        }

        [DataMember]
        public string PetitionRestrictionSerial
        {
            get { return _qgs_jyqfz_xh; }
            set { _qgs_jyqfz_xh = value; }
        }

        [DataMember]
        public string PetitionRestrictionOther
        {
            get { return _qgs_jyqfz_qt; }
            set { _qgs_jyqfz_qt = value; }
        }

        [DataMember]
        public DateTime ProcessDate
        {
            get { return _ywlc_rq; }
            set { _ywlc_rq = value; }
        }

        [DataMember]
        public string ProcessMfstName//多选
        {
            get { return _ywlc_mfst_yymc; }
            set { _ywlc_mfst_yymc = value; }
        }

        [DataMember]
        public DateTime ProcessMfstDate
        {
            get { return _ywlc_mfst_fyrq; }
            set { _ywlc_mfst_fyrq = value; }
        }

        /// <summary>
        /// This decimal and ProcessQlxsRecord are two separate fields with the same type and role
        /// in their sub-groups.
        /// </summary>
        [DataMember]
        public decimal ProcessMfstRecord
        {
            get { return _ywlc_mfst_fyjl; }
            set { _ywlc_mfst_fyjl = value; }
        }

        [DataMember]
        public string ProcessMfstUsage
        {
            get { return _ywlc_mfst_yf; }
            set { _ywlc_mfst_yf = value; }
        }

        [DataMember]
        public string ProcessQlxsName//多选
        {
            get { return _ywlc_qlxs_ywmc; }
            set { _ywlc_qlxs_ywmc = value; }
        }

        [DataMember]
        public DateTime ProcessQlxsDate
        {
            get { return _ywlc_qlxs_fyrq; }
            set { _ywlc_qlxs_fyrq = value; }
        }

        [DataMember]
        public decimal ProcessQlxsRecord
        {
            get { return _ywlc_qlxs_fyjl; }
            set { _ywlc_qlxs_fyjl = value; }
        }

        [DataMember]
        public string ProcessQlxsUsage
        {
            get { return _ywlc_qlxs_yf; }
            set { _ywlc_qlxs_yf = value; }
        }

        /// <summary>
        /// This byte pairs with the string exposed by ywlc_lygc_tesk. Neither one is checked
        /// against the other.
        /// </summary>
        [DataMember]
        public byte ProcessLygc
        {
            get { return _ywlc_lygc; }
            set { _ywlc_lygc = value; }
        }

        [DataMember]
        public string ywlc_lygc_tesk
        {
            get { return _ywlc_lygc_tesk; }
            set { _ywlc_lygc_tesk = value; }
        }

        [DataMember]
        public DateTime ProcessStartTime
        {
            get { return _ywlc_kscxsj; }
            set { _ywlc_kscxsj = value; }
        }

        /// <summary>
        /// At most 255 days can be stored in this byte.
        /// </summary>
        [DataMember]
        public byte ProcessRepeatDays
        {
            get { return _ywlc_cxts; }
            set { _ywlc_cxts = value; }
        }

        /// <summary>
        /// This rate is text, so a value such as "12.5" stays a string and is not parsed.
        /// </summary>
        [DataMember]
        public string ProcessRate
        {
            get { return _ywlc_cxl; }
            set { _ywlc_cxl = value; }
        }

        [DataMember]
        public DateTime ProcessBatchTime
        {
            get { return _ywlc_plpcsj; }
            set { _ywlc_plpcsj = value; }
        }

        /// <summary>
        /// Despite the word Object in its name, this property holds a decimal.
        /// </summary>
        [DataMember]
        public decimal ProcessBatchObject
        {
            get { return _ywlc_pldx; }
            set { _ywlc_pldx = value; }
        }

        /// <summary>
        /// These officer bytes each accept any value from 0 to 255.
        /// </summary>
        [DataMember]
        public byte ProcessOfficerOt
        {
            get { return _ywlc_fzy_ot; }
            set { _ywlc_fzy_ot = value; }
        }

        [DataMember]
        public byte ProcessOfficerDirection
        {
            get { return _ywlc_fzy_fx; }
            set { _ywlc_fzy_fx = value; }
        }

        [DataMember]
        public string ProcessOfficerFt
        {
            get { return _ywlc_fzy_ft; }
            set { _ywlc_fzy_ft = value; }
        }

        [DataMember]
        public string ProcessOfficerQt
        {
            get { return _ywlc_fzy_qt; }
            set { _ywlc_fzy_qt = value; }
        }

        [DataMember]
        public string ProcessRequest
        {
            get { return _ywlc_qg; }
            set { _ywlc_qg = value; }
        }

        [DataMember]
        public string ProcessRequestReason
        {
            get { return _ywlc_qg_yy; }
            set { _ywlc_qg_yy = value; }
        }

        /// <summary>
        /// This date is set separately from ProcessRequest and ProcessRequestReason.
        /// </summary>
        [DataMember]
        public DateTime ProcessRequestDate
        {
            get { return _ywlc_qg_rq; }
            set { _ywlc_qg_rq = value; }
        }

        [DataMember]
        public string ProcessGcwbl
        {
            get { return _ywlc_gcwbl; }
            set { _ywlc_gcwbl = value; }
        }

        [DataMember]
        public string ProcessQcwblResult
        {
            get { return _ywlc_qcwbl_jg; }
            set { _ywlc_qcwbl_jg = value; }
        }

        [DataMember]
        public DateTime AppealCaseDate
        {
            get { return _zqyc_ssrq; }
            set { _zqyc_ssrq = value; }
        }

        /// <summary>
        /// This byte holds 0 to 255 and is not validated further.
        /// </summary>
        [DataMember]
        public byte AppealApplicationBase
        {
            get { return _zqyc_sqzb; }
            set { _zqyc_sqzb = value; }
        }

        [DataMember]
        public string AppealMethod
        {
            get { return _zqyc_ycff; }
            set { _zqyc_ycff = value; }
        }

        [DataMember]
        public string AppealFlag
        {
            get { return _zqyc_ccycbz; }
            set { _zqyc_ccycbz = value; }
        }

        [DataMember]
        public string AppealBusinessName
        {
            get { return _zqyc_ywmc; }
            set { _zqyc_ywmc = value; }
        }

        [DataMember]
        public decimal AppealBusinessRecord
        {
            get { return _zqyc_ywjl; }
            set { _zqyc_ywjl = value; }
        }

        [DataMember]
        public string AppealNumber
        {
            get { return _zqyc_yyph; }
            set { _zqyc_yyph = value; }
        }

        [DataMember]
        public decimal AppealRecordRate
        {
            get { return _zqyc_xsyjl; }
            set { _zqyc_xsyjl = value; }
        }

        [DataMember]
        public string AppealCondition
        {
            get { return _zqyc_gytj; }
            set { _zqyc_gytj = value; }
        }

        [DataMember]
        public string AppealPublishType
        {
            get { return _zqyc_fbcc_tz; }
            set { _zqyc_fbcc_tz = value; }
        }

        /// <summary>
        /// This byte count is not used to compute AppealPublishRatio.
        /// </summary>
        [DataMember]
        public byte AppealPublishCount
        {
            get { return _zqyc_fbcc_cs; }
            set { _zqyc_fbcc_cs = value; }
        }

        [DataMember]
        public decimal AppealPublishRatio
        {
            get { return _zqyc_fbcc_ys; }
            set { _zqyc_fbcc_ys = value; }
        }

        [DataMember]
        public string AppealPublishSet
        {
            get { return _zqyc_fbcc_sz; }
            set { _zqyc_fbcc_sz = value; }
        }

        [DataMember]
        public string AppealPublishOther
        {
            get { return _zqyc_fbcc_qt; }
            set { _zqyc_fbcc_qt = value; }
        }

        [DataMember]
        public string AppealTagFlag
        {
            get { return _zqyc_fzsnssbz; }
            set { _zqyc_fzsnssbz = value; }
        }

        [DataMember]
        public string AppealCheckDevice
        {
            get { return _zqyc_jydgj_dg; }
            set { _zqyc_jydgj_dg = value; }
        }

        [DataMember]
        public decimal AppealCheckCr
        {
            get { return _zqyc_jydgj_cr; }
            set { _zqyc_jydgj_cr = value; }
        }

        [DataMember]
        public decimal AppealCheckZr
        {
            get { return _zqyc_jydgj_zr; }
            set { _zqyc_jydgj_zr = value; }
        }

        /// <summary>
        /// This byte sits next to the two decimals above, and no relation among the three is
        /// enforced.
        /// </summary>
        [DataMember]
        public byte AppealCheckSb
        {
            get { return _zqyc_jydgj_sb; }
            set { _zqyc_jydgj_sb = value; }
        }

        [DataMember]
        public string AppealProcess//多选
        {
            get { return _zqyc_ssgc; }
            set { _zqyc_ssgc = value; }
        }

        [DataMember]
        public string AppealProcessNote
        {
            get { return _zqyc_ssgc_sm; }
            set { _zqyc_ssgc_sm = value; }
        }

        /// <summary>
        /// This property reads _zqyc_cxl. AppealRecordRateValue reads a different field, so the two
        /// can differ.
        /// </summary>
        [DataMember]
        public decimal AppealRate
        {
            get { return _zqyc_cxl; }
            set { _zqyc_cxl = value; }
        }

        [DataMember]
        public DateTime AppealStartTime
        {
            get { return _zqyc_qsnsj; }
            set { _zqyc_qsnsj = value; }
        }

        [DataMember]
        public string AppealReleaseStatus
        {
            get { return _zqyc_qcqk; }
            set { _zqyc_qcqk = value; }
        }

        [DataMember]
        public string AppealComplaint
        {
            get { return _zqyc_tsqk; }
            set { _zqyc_tsqk = value; }
        }

        /// <summary>
        /// The four AppealRecord times are independent. The class does not require them to occur in
        /// any order.
        /// </summary>
        [DataMember]
        public DateTime AppealRecordDeclareTime
        {
            get { return _zqyc_fmjl_gssj; }
            set { _zqyc_fmjl_gssj = value; }
        }

        [DataMember]
        public DateTime AppealRecordPassTime
        {
            get { return _zqyc_fmjl_pssj; }
            set { _zqyc_fmjl_pssj = value; }
        }

        [DataMember]
        public DateTime AppealRecordPhotoTime
        {
            get { return _zqyc_fmjl_tpmcsj; }
            set { _zqyc_fmjl_tpmcsj = value; }
        }

        [DataMember]
        public string AppealRecordPhotoType
        {
            get { return _zqyc_fmjl_tpxz; }
            set { _zqyc_fmjl_tpxz = value; }
        }

        [DataMember]
        public string AppealRecordNameMethod
        {
            get { return _zqyc_fmjl_mcfs; }
            set { _zqyc_fmjl_mcfs = value; }
        }

        [DataMember]
        public DateTime AppealRecordNameTime
        {
            get { return _zqyc_fmjl_mcsj; }
            set { _zqyc_fmjl_mcsj = value; }
        }

        [DataMember]
        public string AppealRecordSpecial
        {
            get { return _zqyc_fmjl_teqk; }
            set { _zqyc_fmjl_teqk = value; }
        }

        [DataMember]
        public decimal AppealRecordSpecialSc
        {
            get { return _zqyc_fmjl_teqk_sc; }
            set { _zqyc_fmjl_teqk_sc = value; }
        }

        [DataMember]
        public decimal AppealRecordSpecialJdc
        {
            get { return _zqyc_fmjl_teqk_jdc; }
            set { _zqyc_fmjl_teqk_jdc = value; }
        }

        [DataMember]
        public string AppealRequest
        {
            get { return _zqyc_qg; }
            set { _zqyc_qg = value; }
        }

        [DataMember]
        public string AppealRequestReason
        {
            get { return _zqyc_qg_yy; }
            set { _zqyc_qg_yy = value; }
        }

        /// <summary>
        /// This property reads _zqyc_fmjl_cxl and is kept apart from AppealRate.
        /// </summary>
        [DataMember]
        public decimal AppealRecordRateValue
        {
            get { return _zqyc_fmjl_cxl; }
            set { _zqyc_fmjl_cxl = value; }
        }

        [DataMember]
        public string AppealRecordCode
        {
            get { return _zqyc_fmjl_gsj; }
            set { _zqyc_fmjl_gsj = value; }
        }

        /// <summary>
        /// This property reads the field _zqyc_fmlj_jl, so search for that exact name when tracing
        /// where it is stored.
        /// </summary>
        [DataMember]
        public decimal AppealRecordTotal
        {
            get { return _zqyc_fmlj_jl; }
            set { _zqyc_fmlj_jl = value; }
        }

        [DataMember]
        public string AppealRecordAbbrev
        {
            get { return _zqyc_fmjl_rcdjc; }
            set { _zqyc_fmjl_rcdjc = value; }
        }

        [DataMember]
        public string AppealRecordAbbrevNote
        {
            get { return _zqyc_fmjl_rcdjc_sm; }
            set { _zqyc_fmjl_rcdjc_sm = value; }
        }

        [DataMember]
        public string AppealRecordResult
        {
            get { return _zqyc_fmjl_cljg; }
            set { _zqyc_fmjl_cljg = value; }
        }

        /// <summary>
        /// This property reads _zqyc_fmlj_clys, while the id beside it is stored in
        /// _zqyc_fmjl_clysid.
        /// </summary>
        [DataMember]
        public string AppealRecordJudge
        {
            get { return _zqyc_fmlj_clys; }
            set { _zqyc_fmlj_clys = value; }
        }


        /// <summary>
        /// This is the last property of the _zqyc_ group, and its lower-case name is what gets
        /// serialized.
        /// </summary>
        [DataMember]
        public string zqyc_fmjl_clysid//多选
        {
            get { return _zqyc_fmjl_clysid; }
            set { _zqyc_fmjl_clysid = value; }
        }

        /// <summary>
        /// The unit id is stored on its own and is not compared with ssdwid.
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// State is the last non-date member. Any byte value is stored unchanged.
        /// </summary>
        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// Ordinal member sorting writes last_modified after every capitalized member name, because
        /// 'l' (0x6C) is greater than any upper-case letter.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }


    }
}
