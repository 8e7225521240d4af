/*
 * Holds one log record as private fields, each exposed through a public property with a plain get
 * and set and marked as a data member, so the object can be written and read back by
 * DataContractSerializer. The properties do no checking or conversion: any value, including null
 * for a string, is stored and returned exactly as given. When the object is built with new, the
 * fields start from string.Empty, false or members of eroStandComm.DefaultValue. No member reads
 * or updates another, so callers keep related values, such as a string and the flag sharing its
 * name stem, consistent themselves.
 */
namespace Database
{

    /// <summary>
    /// DataContractAttribute makes serialization opt-in, so only members marked DataMember are
    /// written and a new property without that attribute is left out of the payload without any
    /// error. With no Name or Order given, each member travels under its property name, case
    /// included, and members are written in alphabetical order. Renaming a property such as status
    /// or last_modified therefore changes the element the other side must match.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class CaseLog
    {
        /// <summary>
        /// None of the backing fields carries an attribute, so the serializer reaches them only
        /// through the properties below. The property names, not these field names, form the data
        /// contract, and reordering or renaming the fields changes nothing on the wire.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// DateTime cannot hold null, so every date field starts from
        /// eroStandComm.DefaultValue.DefaultValueForNullDate when the object is constructed.
        /// DataContractSerializer runs neither constructors nor field initializers when it
        /// deserializes, so a date element missing from the incoming data leaves default(DateTime)
        /// here instead. The same applies to every initializer in this list; an omitted string
        /// arrives as null, not string.Empty.
        /// </summary>
        private System.DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _fzid = string.Empty;
        private string _zaid = string.Empty;
        private System.DateTime _fzrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Age is a byte (0 to 255) while Weight and SecondaryWeight are Int16 (-32768 to 32767).
        /// Storing an int into either needs an explicit cast, and an unchecked cast wraps rather
        /// than failing: (byte)300 gives 44 and (short)40000 gives -25536.
        /// </summary>
        private System.Byte _nl = eroStandComm.DefaultValue.DefaultValueForByte;
        private System.Int16 _yl = eroStandComm.DefaultValue.DefaultValueForInt16;
        private string _sznl = string.Empty;
        private System.Int16 _jztl_yl = eroStandComm.DefaultValue.DefaultValueForInt16;
        private string _jztl_sznl = string.Empty;
        /// <summary>
        /// Cost and Investment are decimal, so amounts keep their exact base-ten digits and no
        /// rounding happens in this class. The default comes from
        /// eroStandComm.DefaultValue.DefaultValueForDecimal rather than being written here.
        /// </summary>
        private decimal _sc = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// The lcpj strings come in three groups sharing the prefixes _sc_, _tz_ and _sgtz_, each
        /// with the suffixes 1, 2 and 6. Each is an independent string; nothing in the class
        /// derives one from another or from the decimal beside it.
        /// </summary>
        private string _sc_lcpj1 = string.Empty;
        private string _sc_lcpj2 = string.Empty;
        private string _sc_lcpj6 = string.Empty;
        private decimal _tz = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _tz_lcpj1 = string.Empty;
        private string _tz_lcpj2 = string.Empty;
        private string _tz_lcpj6 = string.Empty;
        private string _sgtz_lcpj1 = string.Empty;
        private string _sgtz_lcpj2 = string.Empty;
        private string _sgtz_lcpj6 = string.Empty;
        private string _tgfypj = string.Empty;
        private string _wyfs = string.Empty;
        private string _fyqk = string.Empty;
        private string _ycqk = string.Empty;
        private string _sjydjc = string.Empty;
        private string _xlfypg = string.Empty;
        private string _qtjc = string.Empty;
        private string _zhpg = string.Empty;
        private string _gycs = string.Empty;
        private string _zg = string.Empty;
        private System.DateTime _yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _yyrq_xiqi = string.Empty;
        private string _yyys = string.Empty;
        private string _fzdwid = string.Empty;
        private string _fzdwmc = string.Empty;
        private string _fzys = string.Empty;
        private System.Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _jqid = string.Empty;
        private string _lybsc_zz = string.Empty;
        private string _gwys_cq = string.Empty;
        private string _gwys_cs = string.Empty;
        private string _gwys_ch = string.Empty;
        private string _gwys_qt = string.Empty;
        private string _lybsc_stjc_sfy = string.Empty;
        private string _lybsc_stjc_tfy = string.Empty;
        private string _lybsc_stjc_rlfy = string.Empty;
        private string _lybsc_yww_lqtt = string.Empty;
        private string _lybsc_fww_tt = string.Empty;
        private string _lybsc_fww_szzc = string.Empty;
        private string _lybsc_jzl_zsz = string.Empty;
        private string _lybsc_jzl_ysz = string.Empty;
        private string _lybsc_jzl_zxz = string.Empty;
        private string _lybsc_jzl_yxz = string.Empty;
        private string _lybsc_yczs = string.Empty;
        private string _lybsc_qt = string.Empty;
        private string _lybsc_qt_mx = string.Empty;
        private string _lybsc_cl = string.Empty;
        /// <summary>
        /// These eleven flags each share a name stem with one of the _lybsc_ strings above, with
        /// _yc added. They start false and are set separately; writing a string does not touch its
        /// flag, and writing a flag does not touch its string.
        /// </summary>
        private bool _lybsc_stjc_sfy_yc = false;
        private bool _lybsc_stjc_tfy_yc = false;
        private bool _lybsc_stjc_rlfy_yc = false;
        private bool _lybsc_yww_lqtt_yc = false;
        private bool _lybsc_fww_tt_yc = false;
        private bool _lybsc_fww_szzc_yc = false;
        private bool _lybsc_jzl_zsz_yc = false;
        private bool _lybsc_jzl_ysz_yc = false;
        private bool _lybsc_jzl_zxz_yc = false;
        private bool _lybsc_jzl_yxz_yc = false;
        private bool _lybsc_yczs_yc = false;

        /// <summary>
        /// Both accessors are needed by the serializer: it reads through get when writing and
        /// assigns through set when reading. A DataMember property with no setter makes
        /// DataContractSerializer reject the type with InvalidDataContractException, so the setter
        /// must stay.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string LogId
        {
            get { return _rzid; }
            set { _rzid = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public System.DateTime LogDate
        {
            get { return _rq; }
            set { _rq = value; }
        }

        /// <summary>
        /// The data member is named status in lower case, because the name is taken from the
        /// property exactly as written.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        /// <summary>
        /// ResponsibleId, ResponsibleDate, ResponsibleUnitId, ResponsibleUnitName and
        /// ResponsibleDoctor are separate values. Setting the id does not fill the name or the
        /// doctor.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string ResponsibleId
        {
            get { return _fzid; }
            set { _fzid = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string CaseId
        {
            get { return _zaid; }
            set { _zaid = value; }
        }

        /// <summary>
        /// ResponsibleDate reads and writes _fzrq. In CaseReview, the field with the same name sits
        /// behind ReviewDate instead, so code that maps one class onto the other has to pair them
        /// by property.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public System.DateTime ResponsibleDate
        {
            get { return _fzrq; }
            set { _fzrq = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public System.Byte Age
        {
            get { return _nl; }
            set { _nl = value; }
        }

        /// <summary>
        /// Weight here is Int16, while CaseReview.Weight is a byte. Copying this value there needs
        /// a cast, and 300 would become 44 under an unchecked conversion.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public System.Int16 Weight
        {
            get { return _yl; }
            set { _yl = value; }
        }

        /// <summary>
        /// AgeUnit is a free string kept apart from the byte Age. The class does not convert Age by
        /// it or check it against any list.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string AgeUnit
        {
            get { return _sznl; }
            set { _sznl = value; }
        }

        /// <summary>
        /// SecondaryWeight and SecondaryUnit mirror the Weight and AgeUnit pair in type but are
        /// stored in their own fields, _jztl_yl and _jztl_sznl.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public System.Int16 SecondaryWeight
        {
            get { return _jztl_yl; }
            set { _jztl_yl = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string SecondaryUnit
        {
            get { return _jztl_sznl; }
            set { _jztl_sznl = value; }
        }

        /// <summary>
        /// Cost stores whatever decimal it is given, negative values included. No scale or
        /// precision is enforced here.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public decimal Cost
        {
            get { return _sc; }
            set { _sc = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string CostAssessment1
        {
            get { return _sc_lcpj1; }
            set { _sc_lcpj1 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string CostAssessment2
        {
            get { return _sc_lcpj2; }
            set { _sc_lcpj2 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string CostAssessment6
        {
            get { return _sc_lcpj6; }
            set { _sc_lcpj6 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public decimal Investment
        {
            get { return _tz; }
            set { _tz = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string InvestmentAssessment1
        {
            get { return _tz_lcpj1; }
            set { _tz_lcpj1 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string InvestmentAssessment2
        {
            get { return _tz_lcpj2; }
            set { _tz_lcpj2 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string InvestmentAssessment6
        {
            get { return _tz_lcpj6; }
            set { _tz_lcpj6 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string PostInvestmentAssessment1
        {
            get { return _sgtz_lcpj1; }
            set { _sgtz_lcpj1 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string PostInvestmentAssessment2
        {
            get { return _sgtz_lcpj2; }
            set { _sgtz_lcpj2 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string PostInvestmentAssessment6
        {
            get { return _sgtz_lcpj6; }
            set { _sgtz_lcpj6 = value; }
        }

        /// <summary>
        /// From here to Remarks each property is a single free-text string with no length limit or
        /// format rule in this class.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string ReferralEvaluation
        {
            get { return _tgfypj; }
            set { _tgfypj = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ExitMode
        {
            get { return _wyfs; }
            set { _wyfs = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string DrugUsage
        {
            get { return _fyqk; }
            set { _fyqk = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string AbnormalSituation
        {
            get { return _ycqk; }
            set { _ycqk = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ExamDetails
        {
            get { return _sjydjc; }
            set { _sjydjc = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string PsychologicalEvaluation
        {
            get { return _xlfypg; }
            set { _xlfypg = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string OtherExam
        {
            get { return _qtjc; }
            set { _qtjc = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ComprehensiveEvaluation
        {
            get { return _zhpg; }
            set { _zhpg = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ProcessSteps
        {
            get { return _gycs; }
            set { _gycs = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string Remarks
        {
            get { return _zg; }
            set { _zg = value; }
        }

        /// <summary>
        /// AppointmentDate is a DateTime, while AppointmentTime is a separate string backed by
        /// _yyrq_xiqi. Changing the date does not recompute or clear the string.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public System.DateTime AppointmentDate
        {
            get { return _yyrq; }
            set { _yyrq = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string AppointmentTime
        {
            get { return _yyrq_xiqi; }
            set { _yyrq_xiqi = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string AppointmentDoctor
        {
            get { return _yyys; }
            set { _yyys = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ResponsibleUnitId
        {
            get { return _fzdwid; }
            set { _fzdwid = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ResponsibleUnitName
        {
            get { return _fzdwmc; }
            set { _fzdwmc = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ResponsibleDoctor
        {
            get { return _fzys; }
            set { _fzys = value; }
        }

        /// <summary>
        /// State is a byte, so only 0 to 255 fit; its meaning is not defined anywhere in this
        /// class.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public System.Byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// last_modified is a plain stored value. No other setter updates it, so it changes only
        /// when a caller assigns it.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        /// <summary>
        /// ProcessId reads and writes _jqid.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string ProcessId
        {
            get { return _jqid; }
            set { _jqid = value; }
        }

        /// <summary>
        /// Some properties keep the field's own name without the underscore, such as lybsc_zz.
        /// Those exact names, case and underscores included, become the serialized element names.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string lybsc_zz
        {
            get { return _lybsc_zz; }
            set { _lybsc_zz = value; }
        }

        /// <summary>
        /// The four PostDoctor properties wrap the _gwys_ fields with the suffixes cq, cs, ch and
        /// qt, one string each.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string PostDoctorCheckup
        {
            get { return _gwys_cq; }
            set { _gwys_cq = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string PostDoctorCheckin
        {
            get { return _gwys_cs; }
            set { _gwys_cs = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string PostDoctorStorage
        {
            get { return _gwys_ch; }
            set { _gwys_ch = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string PostDoctorOther
        {
            get { return _gwys_qt; }
            set { _gwys_qt = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string lybsc_stjc_sfy
        {
            get { return _lybsc_stjc_sfy; }
            set { _lybsc_stjc_sfy = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string lybsc_stjc_tfy
        {
            get { return _lybsc_stjc_tfy; }
            set { _lybsc_stjc_tfy = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string lybsc_stjc_rlfy
        {
            get { return _lybsc_stjc_rlfy; }
            set { _lybsc_stjc_rlfy = value; }
        }

        /// <summary>
        /// ScreeningDrugSideEffect wraps _lybsc_yww_lqtt. Its flag is ScreeningDrugSideEffectFlag
        /// further down, which is backed by _lybsc_yww_lqtt_yc.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string ScreeningDrugSideEffect
        {
            get { return _lybsc_yww_lqtt; }
            set { _lybsc_yww_lqtt = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string lybsc_fww_tt
        {
            get { return _lybsc_fww_tt; }
            set { _lybsc_fww_tt = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string lybsc_fww_szzc
        {
            get { return _lybsc_fww_szzc; }
            set { _lybsc_fww_szzc = value; }
        }

        /// <summary>
        /// The four ScreeningIndex properties wrap _lybsc_jzl_zsz, _ysz, _zxz and _yxz in that
        /// order. Each has a matching Flag property backed by the field with _yc added.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string ScreeningIndexLeft
        {
            get { return _lybsc_jzl_zsz; }
            set { _lybsc_jzl_zsz = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ScreeningIndexRight
        {
            get { return _lybsc_jzl_ysz; }
            set { _lybsc_jzl_ysz = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ScreeningIndexLowerLeft
        {
            get { return _lybsc_jzl_zxz; }
            set { _lybsc_jzl_zxz = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ScreeningIndexLowerRight
        {
            get { return _lybsc_jzl_yxz; }
            set { _lybsc_jzl_yxz = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ScreeningAbnormalSigns
        {
            get { return _lybsc_yczs; }
            set { _lybsc_yczs = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string lybsc_qt
        {
            get { return _lybsc_qt; }
            set { _lybsc_qt = value; }
        }

        /// <summary>
        /// lybsc_qt_mx is its own string. Setting lybsc_qt does not fill or clear it.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string lybsc_qt_mx
        {
            get { return _lybsc_qt_mx; }
            set { _lybsc_qt_mx = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string lybsc_cl
        {
            get { return _lybsc_cl; }
            set { _lybsc_cl = value; }
        }

        /// <summary>
        /// Being a bool, each flag defaults to false. A payload that omits the element and one that
        /// sends false therefore leave the same value, so false cannot tell "not sent" from "sent
        /// as false".
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public bool lybsc_stjc_sfy_yc
        {
            get { return _lybsc_stjc_sfy_yc; }
            set { _lybsc_stjc_sfy_yc = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public bool lybsc_stjc_tfy_yc
        {
            get { return _lybsc_stjc_tfy_yc; }
            set { _lybsc_stjc_tfy_yc = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public bool lybsc_stjc_rlfy_yc
        {
            get { return _lybsc_stjc_rlfy_yc; }
            set { _lybsc_stjc_rlfy_yc = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public bool ScreeningDrugSideEffectFlag
        {
            get { return _lybsc_yww_lqtt_yc; }
            set { _lybsc_yww_lqtt_yc = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public bool lybsc_fww_tt_yc
        {
            get { return _lybsc_fww_tt_yc; }
            set { _lybsc_fww_tt_yc = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public bool lybsc_fww_szzc_yc
        {
            get { return _lybsc_fww_szzc_yc; }
            set { _lybsc_fww_szzc_yc = value; }
        }

        /// <summary>
        /// ScreeningIndexLeftFlag wraps _lybsc_jzl_zsz_yc and pairs by field name with
        /// ScreeningIndexLeft. The three Flag properties after it follow the same pattern for
        /// Right, LowerLeft and LowerRight.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public bool ScreeningIndexLeftFlag
        {
            get { return _lybsc_jzl_zsz_yc; }
            set { _lybsc_jzl_zsz_yc = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public bool ScreeningIndexRightFlag
        {
            get { return _lybsc_jzl_ysz_yc; }
            set { _lybsc_jzl_ysz_yc = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public bool ScreeningIndexLowerLeftFlag
        {
            get { return _lybsc_jzl_zxz_yc; }
            set { _lybsc_jzl_zxz_yc = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public bool ScreeningIndexLowerRightFlag
        {
            get { return _lybsc_jzl_yxz_yc; }
            set { _lybsc_jzl_yxz_yc = value; }
        }

        /// <summary>
        /// ScreeningAbnormalSignsFlag wraps _lybsc_yczs_yc, the last of the eleven flag pairs, and
        /// matches ScreeningAbnormalSigns.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public bool ScreeningAbnormalSignsFlag
        {
            get { return _lybsc_yczs_yc; }
            set { _lybsc_yczs_yc = value; }
        }
    }
}
