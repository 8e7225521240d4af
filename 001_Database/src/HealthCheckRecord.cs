/*
 * Holds one person's series of checkup entries as a flat, serializable record. Each stage keeps
 * two flags, an exam date, two text fields and a result, and some stages add remark text and a
 * pair of decimal readings. The class has no logic: every public property passes straight through
 * to one private field, so whatever a caller assigns, including null, is stored and serialized
 * unchanged. Fields start at empty strings, false, or the shared constants from
 * eroStandComm.DefaultValue, and the public property names form the serialized shape of the data
 * contract.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;

    /// <summary>
    /// DataContract makes serialization opt-in, so only the properties marked DataMember are
    /// written. None of them sets Name or Order, so each element takes its property name and
    /// members are written in ordinal alphabetical order. Renaming a property breaks data already
    /// stored under the old name. When DataContractSerializer reads an instance it runs neither
    /// constructors nor field initializers. Any member missing from the input therefore stays at
    /// its type default (null string, false, zero, DateTime.MinValue), not at the start values set
    /// below.
    /// </summary>
    [DataContract]
    public class HealthCheckRecord
    {
        #region 声明字段
        /// <summary>
        /// The two identifier strings start empty rather than null, so reading UserId or RecordId
        /// on a record built with new gives string.Empty. Nothing here checks that they are set or
        /// unique.
        /// </summary>
        string _yhid = string.Empty;
        string _etid = string.Empty;
        /// <summary>
        /// This is the Base group. The same six-field pattern (flag, checked flag, date, two
        /// strings, result) repeats for every stage below, and each field is read and written only
        /// through its matching property further down.
        /// </summary>
        bool _jkjc_my_gf = false;
        bool _jkjc_my_tzsf = false;
        /// <summary>
        /// DateTime is a value type and can never be null, so every exam date starts at the shared
        /// DefaultValueForNullDate constant. Code that needs to know whether a date was entered has
        /// to compare against that constant.
        /// </summary>
        DateTime _jkjc_my_tjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _jkjc_my_tgfypj = string.Empty;
        string _jkjc_my_gwys = string.Empty;
        /// <summary>
        /// The Base result is an int starting at DefaultValueForInt. Year3, Year6 and Stage2 also
        /// use int, but Year8, Year12, Year18, Stage2B and Stage3 through Stage6 hold their result
        /// as a string, so code that walks all stages cannot treat the result fields alike.
        /// </summary>
        int _jkjc_my_xss = eroStandComm.DefaultValue.DefaultValueForInt;

        bool _jkjc_3y_gf = false;
        bool _jkjc_3y_tzsf = false;
        DateTime _jkjc_3y_tjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _jkjc_3y_tgfypj = string.Empty;
        string _jkjc_3y_gwys = string.Empty;
        int _jkjc_3y_xss = eroStandComm.DefaultValue.DefaultValueForInt;

        /// <summary>
        /// Year6 is the last Year stage with an int result; from Year8 onward the result switches
        /// to string.
        /// </summary>
        bool _jkjc_6y_gf = false;
        bool _jkjc_6y_tzsf = false; 
        DateTime _jkjc_6y_tjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _jkjc_6y_tgfypj = string.Empty;
        string _jkjc_6y_gwys = string.Empty;
        int _jkjc_6y_xss = eroStandComm.DefaultValue.DefaultValueForInt;

        bool _jkjc_8y_gf = false;
        bool _jkjc_8y_tzsf = false;
        DateTime _jkjc_8y_tjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _jkjc_8y_tgfypj = string.Empty;
        string _jkjc_8y_gwys = string.Empty;
        /// <summary>
        /// From the Year8 group on, the result starts as string.Empty rather than
        /// DefaultValueForInt, so an unset result reads as empty text instead of a numeric
        /// constant.
        /// </summary>
        string _jkjc_8y_xss = string.Empty;

        bool _jkjc_12y_gf = false;
        bool _jkjc_12y_tzsf = false;
        DateTime _jkjc_12y_tjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _jkjc_12y_tgfypj = string.Empty;
        string _jkjc_12y_gwys = string.Empty;
        string _jkjc_12y_xss = string.Empty;

        /// <summary>
        /// Year18 has no matching remark field in the block further down, unlike Base, Year3, Year6
        /// and Year12, so it carries only the six common fields.
        /// </summary>
        bool _jkjc_18y_gf = false;
        bool _jkjc_18y_tzsf = false;
        DateTime _jkjc_18y_tjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _jkjc_18y_tgfypj = string.Empty;
        string _jkjc_18y_gwys = string.Empty;
        string _jkjc_18y_xss = string.Empty;

        /// <summary>
        /// Stage groups follow the Year groups. Stage2 is the only Stage group whose result is an
        /// int, while its date and texts start at the same defaults as the others.
        /// </summary>
        bool _jkjc_2s_gf = false;
        bool _jkjc_2s_tzsf = false;
        DateTime _jkjc_2s_tjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _jkjc_2s_tgfypj = string.Empty;
        string _jkjc_2s_gwys = string.Empty;
        int _jkjc_2s_xss = eroStandComm.DefaultValue.DefaultValueForInt;

        /// <summary>
        /// Stage2B sits between Stage2 and Stage3 with its own full set of six fields. Like Year8
        /// and Year18 it has no remark field, and its result is a string even though Stage2's is an
        /// int.
        /// </summary>
        bool _jkjc_2sb_gf = false;
        bool _jkjc_2sb_tzsf = false;
        DateTime _jkjc_2sb_tjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _jkjc_2sb_tgfypj = string.Empty;
        string _jkjc_2sb_gwys = string.Empty;
        string _jkjc_2sb_xss = string.Empty;

        /// <summary>
        /// Stage3 through Stage6 share the string-result layout. Only Stage4, Stage5 and Stage6
        /// also get the pair of decimal fields declared near the end.
        /// </summary>
        bool _jkjc_3s_gf = false;
        bool _jkjc_3s_tzsf = false;
        DateTime _jkjc_3s_tjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _jkjc_3s_tgfypj = string.Empty;
        string _jkjc_3s_gwys = string.Empty;
        string _jkjc_3s_xss = string.Empty;

        bool _jkjc_4s_gf = false;
        bool _jkjc_4s_tzsf = false;
        DateTime _jkjc_4s_tjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _jkjc_4s_tgfypj = string.Empty;
        string _jkjc_4s_gwys = string.Empty;
        string _jkjc_4s_xss = string.Empty;

        bool _jkjc_5s_gf = false;
        bool _jkjc_5s_tzsf = false;
        DateTime _jkjc_5s_tjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _jkjc_5s_tgfypj = string.Empty;
        string _jkjc_5s_gwys = string.Empty;
        string _jkjc_5s_xss = string.Empty;

        bool _jkjc_6s_gf = false;
        bool _jkjc_6s_tzsf = false;
        DateTime _jkjc_6s_tjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _jkjc_6s_tgfypj = string.Empty;
        string _jkjc_6s_gwys = string.Empty;
        string _jkjc_6s_xss = string.Empty;
        

        /// <summary>
        /// Remark strings are kept apart from the stage groups and exist for nine stages: Base,
        /// Year3, Year6, Year12 and Stage2 through Stage6. Each starts as string.Empty.
        /// </summary>
        string _jkjc_my_ybj = string.Empty;
        string _jkjc_3y_ybj = string.Empty;
        string _jkjc_6y_ybj = string.Empty;
        string _jkjc_12y_ybj = string.Empty;
        string _jkjc_2s_ybj = string.Empty;
        string _jkjc_3s_ybj = string.Empty;
        string _jkjc_4s_ybj = string.Empty;
        /// <summary>
        /// Stage4 through Stage6 each add two decimals that start at DefaultValueForDecimal.
        /// Because decimal cannot be null, an unset reading can only be told apart by comparing
        /// with that constant.
        /// </summary>
        decimal _jkjc_4s_sl_zuo = eroStandComm.DefaultValue.DefaultValueForDecimal;
        decimal _jkjc_4s_sl_you = eroStandComm.DefaultValue.DefaultValueForDecimal;
        string _jkjc_5s_ybj = string.Empty;
        decimal _jkjc_5s_sl_zuo = eroStandComm.DefaultValue.DefaultValueForDecimal;
        decimal _jkjc_5s_sl_you = eroStandComm.DefaultValue.DefaultValueForDecimal;

        /// <summary>
        /// Declaration order in this region has no effect on the serialized order, which follows
        /// the property names alone.
        /// </summary>
        string _jkjc_6s_ybj = string.Empty;
        decimal _jkjc_6s_sl_zuo = eroStandComm.DefaultValue.DefaultValueForDecimal;
        decimal _jkjc_6s_sl_you = eroStandComm.DefaultValue.DefaultValueForDecimal;
        #endregion

        #region 属性
        /// <summary>
        /// The setter stores null exactly as given, replacing the empty-string start value.
        /// DataContractSerializer then writes the member as nil rather than as an empty element.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string RecordId
        {
            get { return _etid; }
            set { _etid = value; }
        }
        /// <summary>
        /// Flag and Checked are two independent booleans for each stage. No property here ties one
        /// to the other or to the exam date, so setting Checked leaves the date untouched and the
        /// reverse.
        /// </summary>
        [DataMember]
        public bool BaseFlag
        {
            get { return _jkjc_my_gf; }
            set { _jkjc_my_gf = value; }
        }

        [DataMember]
        public bool BaseChecked
        {
            get { return _jkjc_my_tzsf; }
            set { _jkjc_my_tzsf = value; }
        }
        [DataMember]
        public DateTime BaseExamDate
        {
            get { return _jkjc_my_tjrq; }
            set { _jkjc_my_tjrq = value; }
        }
        [DataMember]
        public string BaseEvaluation
        {
            get { return _jkjc_my_tgfypj; }
            set { _jkjc_my_tgfypj = value; }
        }
        [DataMember]
        public string BaseReviewer
        {
            get { return _jkjc_my_gwys; }
            set { _jkjc_my_gwys = value; }
        }
        /// <summary>
        /// BaseResult returns whatever int was last assigned. On a new record that is
        /// DefaultValueForInt, but after deserializing input that lacks this member it is 0,
        /// because initializers are skipped there.
        /// </summary>
        [DataMember]
        public int BaseResult
        {
            get { return _jkjc_my_xss; }
            set { _jkjc_my_xss = value; }
        }

        /// <summary>
        /// The Year3 properties map one-to-one onto the _jkjc_3y_ fields and use the same types as
        /// the Base properties, including an int result.
        /// </summary>
        [DataMember]
        public bool Year3Flag
        {
            get { return _jkjc_3y_gf; }
            set { _jkjc_3y_gf = value; }
        }

        [DataMember]
        public bool Year3Checked
        {
            get { return _jkjc_3y_tzsf; }
            set { _jkjc_3y_tzsf = value; }
        }
        [DataMember]
        public DateTime Year3ExamDate
        {
            get { return _jkjc_3y_tjrq; }
            set { _jkjc_3y_tjrq = value; }
        }
        [DataMember]
        public string Year3Evaluation
        {
            get { return _jkjc_3y_tgfypj; }
            set { _jkjc_3y_tgfypj = value; }
        }
        [DataMember]
        public string Year3Reviewer
        {
            get { return _jkjc_3y_gwys; }
            set { _jkjc_3y_gwys = value; }
        }
        [DataMember]
        public int Year3Result
        {
            get { return _jkjc_3y_xss; }
            set { _jkjc_3y_xss = value; }
        }

        [DataMember]
        public bool Year6Flag
        {
            get { return _jkjc_6y_gf; }
            set { _jkjc_6y_gf = value; }
        }


        [DataMember]
        public bool Year6Checked
        {
            get { return _jkjc_6y_tzsf; }
            set { _jkjc_6y_tzsf = value; }
        }
        [DataMember]
        public DateTime Year6ExamDate
        {
            get { return _jkjc_6y_tjrq; }
            set { _jkjc_6y_tjrq = value; }
        }
        [DataMember]
        public string Year6Evaluation
        {
            get { return _jkjc_6y_tgfypj; }
            set { _jkjc_6y_tgfypj = value; }
        }
        [DataMember]
        public string Year6Reviewer
        {
            get { return _jkjc_6y_gwys; }
            set { _jkjc_6y_gwys = value; }
        }
        /// <summary>
        /// Year6Result is an int, while the next stage's Year8Result is a string. Moving a caller
        /// from one stage to the other needs a type change as well as a different property name.
        /// </summary>
        [DataMember]
        public int Year6Result
        {
            get { return _jkjc_6y_xss; }
            set { _jkjc_6y_xss = value; }
        }

        [DataMember]
        public bool Year8Flag
        {
            get { return _jkjc_8y_gf; }
            set { _jkjc_8y_gf = value; }
        }

        [DataMember]
        public bool Year8Checked
        {
            get { return _jkjc_8y_tzsf; }
            set { _jkjc_8y_tzsf = value; }
        }
        [DataMember]
        public DateTime Year8ExamDate
        {
            get { return _jkjc_8y_tjrq; }
            set { _jkjc_8y_tjrq = value; }
        }
        [DataMember]
        public string Year8Evaluation
        {
            get { return _jkjc_8y_tgfypj; }
            set { _jkjc_8y_tgfypj = value; }
        }
        [DataMember]
        public string Year8Reviewer
        {
            get { return _jkjc_8y_gwys; }
            set { _jkjc_8y_gwys = value; }
        }
        /// <summary>
        /// Year8Result returns a string. A new record gives string.Empty, while a null assigned by
        /// a caller comes back as null, so readers must handle both.
        /// </summary>
        [DataMember]
        public string Year8Result
        {
            get { return _jkjc_8y_xss; }
            set { _jkjc_8y_xss = value; }
        }

        [DataMember]
        public bool Year12Flag
        {
            get { return _jkjc_12y_gf; }
            set { _jkjc_12y_gf = value; }
        }

        [DataMember]
        public bool Year12Checked
        {
            get { return _jkjc_12y_tzsf; }
            set { _jkjc_12y_tzsf = value; }
        }
        [DataMember]
        public DateTime Year12ExamDate
        {
            get { return _jkjc_12y_tjrq; }
            set { _jkjc_12y_tjrq = value; }
        }
        [DataMember]
        public string Year12Evaluation
        {
            get { return _jkjc_12y_tgfypj; }
            set { _jkjc_12y_tgfypj = value; }
        }
        [DataMember]
        public string Year12Reviewer
        {
            get { return _jkjc_12y_gwys; }
            set { _jkjc_12y_gwys = value; }
        }
        /// <summary>
        /// Year12Result follows the same string rules as Year8Result. Unlike Year8, Year12 also has
        /// a Year12Remark further down.
        /// </summary>
        [DataMember]
        public string Year12Result
        {
            get { return _jkjc_12y_xss; }
            set { _jkjc_12y_xss = value; }
        }

        [DataMember]
        public bool Year18Flag
        {
            get { return _jkjc_18y_gf; }
            set { _jkjc_18y_gf = value; }
        }

        [DataMember]
        public bool Year18Checked
        {
            get { return _jkjc_18y_tzsf; }
            set { _jkjc_18y_tzsf = value; }
        }
        [DataMember]
        public DateTime Year18ExamDate
        {
            get { return _jkjc_18y_tjrq; }
            set { _jkjc_18y_tjrq = value; }
        }
        [DataMember]
        public string Year18Evaluation
        {
            get { return _jkjc_18y_tgfypj; }
            set { _jkjc_18y_tgfypj = value; }
        }
        [DataMember]
        public string Year18Reviewer
        {
            get { return _jkjc_18y_gwys; }
            set { _jkjc_18y_gwys = value; }
        }
        /// <summary>
        /// Year18 exposes only these six members, with no remark or decimal properties, the same as
        /// Year8.
        /// </summary>
        [DataMember]
        public string Year18Result
        {
            get { return _jkjc_18y_xss; }
            set { _jkjc_18y_xss = value; }
        }

        /// <summary>
        /// Under ordinal ordering, Stage2B members serialize before Stage2 ones: "Stage2BChecked"
        /// precedes "Stage2Checked" because 'B' sorts before 'C'.
        /// </summary>
        [DataMember]
        public bool Stage2Flag
        {
            get { return _jkjc_2s_gf; }
            set { _jkjc_2s_gf = value; }
        }

        [DataMember]
        public bool Stage2Checked
        {
            get { return _jkjc_2s_tzsf; }
            set { _jkjc_2s_tzsf = value; }
        }
        [DataMember]
        public DateTime Stage2ExamDate
        {
            get { return _jkjc_2s_tjrq; }
            set { _jkjc_2s_tjrq = value; }
        }
        [DataMember]
        public string Stage2Evaluation
        {
            get { return _jkjc_2s_tgfypj; }
            set { _jkjc_2s_tgfypj = value; }
        }
        [DataMember]
        public string Stage2Reviewer
        {
            get { return _jkjc_2s_gwys; }
            set { _jkjc_2s_gwys = value; }
        }
        /// <summary>
        /// Stage2Result is the only int result among the Stage properties; Stage2BResult just after
        /// it is a string.
        /// </summary>
        [DataMember]
        public int Stage2Result
        {
            get { return _jkjc_2s_xss; }
            set { _jkjc_2s_xss = value; }
        }

        [DataMember]
        public bool Stage2BFlag
        {
            get { return _jkjc_2sb_gf; }
            set { _jkjc_2sb_gf = value; }
        }

        [DataMember]
        public bool Stage2BChecked
        {
            get { return _jkjc_2sb_tzsf; }
            set { _jkjc_2sb_tzsf = value; }
        }
        [DataMember]
        public DateTime Stage2BExamDate
        {
            get { return _jkjc_2sb_tjrq; }
            set { _jkjc_2sb_tjrq = value; }
        }
        [DataMember]
        public string Stage2BEvaluation
        {
            get { return _jkjc_2sb_tgfypj; }
            set { _jkjc_2sb_tgfypj = value; }
        }
        [DataMember]
        public string Stage2BReviewer
        {
            get { return _jkjc_2sb_gwys; }
            set { _jkjc_2sb_gwys = value; }
        }
        /// <summary>
        /// Stage2BResult is stored as a string, and no Stage2B member has a remark or decimal
        /// counterpart.
        /// </summary>
        [DataMember]
        public string Stage2BResult
        {
            get { return _jkjc_2sb_xss; }
            set { _jkjc_2sb_xss = value; }
        }

        [DataMember]
        public bool Stage3Flag
        {
            get { return _jkjc_3s_gf; }
            set { _jkjc_3s_gf = value; }
        }

        [DataMember]
        public bool Stage3Checked
        {
            get { return _jkjc_3s_tzsf; }
            set { _jkjc_3s_tzsf = value; }
        }
        [DataMember]
        public DateTime Stage3ExamDate
        {
            get { return _jkjc_3s_tjrq; }
            set { _jkjc_3s_tjrq = value; }
        }
        [DataMember]
        public string Stage3Evaluation
        {
            get { return _jkjc_3s_tgfypj; }
            set { _jkjc_3s_tgfypj = value; }
        }
        [DataMember]
        public string Stage3Reviewer
        {
            get { return _jkjc_3s_gwys; }
            set { _jkjc_3s_gwys = value; }
        }
        [DataMember]
        public string Stage3Result
        {
            get { return _jkjc_3s_xss; }
            set { _jkjc_3s_xss = value; }
        }

        [DataMember]
        public bool Stage4Flag
        {
            get { return _jkjc_4s_gf; }
            set { _jkjc_4s_gf = value; }
        }

        [DataMember]
        public bool Stage4Checked
        {
            get { return _jkjc_4s_tzsf; }
            set { _jkjc_4s_tzsf = value; }
        }
        [DataMember]
        public DateTime Stage4ExamDate
        {
            get { return _jkjc_4s_tjrq; }
            set { _jkjc_4s_tjrq = value; }
        }
        [DataMember]
        public string Stage4Evaluation
        {
            get { return _jkjc_4s_tgfypj; }
            set { _jkjc_4s_tgfypj = value; }
        }
        [DataMember]
        public string Stage4Reviewer
        {
            get { return _jkjc_4s_gwys; }
            set { _jkjc_4s_gwys = value; }
        }
        /// <summary>
        /// Stage4Result is a string. Stage4 is the first stage that also exposes Stage4LeftSight
        /// and Stage4RightSight.
        /// </summary>
        [DataMember]
        public string Stage4Result
        {
            get { return _jkjc_4s_xss; }
            set { _jkjc_4s_xss = value; }
        }

        [DataMember]
        public bool Stage5Flag
        {
            get { return _jkjc_5s_gf; }
            set { _jkjc_5s_gf = value; }
        }

        [DataMember]
        public bool Stage5Checked
        {
            get { return _jkjc_5s_tzsf; }
            set { _jkjc_5s_tzsf = value; }
        }
        [DataMember]
        public DateTime Stage5ExamDate
        {
            get { return _jkjc_5s_tjrq; }
            set { _jkjc_5s_tjrq = value; }
        }
        [DataMember]
        public string Stage5Evaluation
        {
            get { return _jkjc_5s_tgfypj; }
            set { _jkjc_5s_tgfypj = value; }
        }
        [DataMember]
        public string Stage5Reviewer
        {
            get { return _jkjc_5s_gwys; }
            set { _jkjc_5s_gwys = value; }
        }
        [DataMember]
        public string Stage5Result
        {
            get { return _jkjc_5s_xss; }
            set { _jkjc_5s_xss = value; }
        }

        [DataMember]
        public bool Stage6Flag
        {
            get { return _jkjc_6s_gf; }
            set { _jkjc_6s_gf = value; }
        }
        [DataMember]
        public bool Stage6Checked
        {
            get { return _jkjc_6s_tzsf; }
            set { _jkjc_6s_tzsf = value; }
        }
        [DataMember]
        public DateTime Stage6ExamDate
        {
            get { return _jkjc_6s_tjrq; }
            set { _jkjc_6s_tjrq = value; }
        }
        [DataMember]
        public string Stage6Evaluation
        {
            get { return _jkjc_6s_tgfypj; }
            set { _jkjc_6s_tgfypj = value; }
        }
        [DataMember]
        public string Stage6Reviewer
        {
            get { return _jkjc_6s_gwys; }
            set { _jkjc_6s_gwys = value; }
        }
        /// <summary>
        /// Stage6Result closes the per-stage groups. The remark and decimal properties below are
        /// declared separately but wrap fields with the same _jkjc_ stage prefixes as the groups
        /// above.
        /// </summary>
        [DataMember]
        public string Stage6Result
        {
            get { return _jkjc_6s_xss; }
            set { _jkjc_6s_xss = value; }
        }
        
        /// <summary>
        /// Each Remark property wraps one _ybj field. Year8, Year18 and Stage2B have no such
        /// property, so code that writes a remark for every stage has to skip those three.
        /// </summary>
        [DataMember]
        public string BaseRemark
        {
            get { return _jkjc_my_ybj; }
            set { _jkjc_my_ybj = value; }
        }
        [DataMember]
        public string Year3Remark
        {
            get { return _jkjc_3y_ybj; }
            set { _jkjc_3y_ybj = value; }
        }
        [DataMember]
        public string Year6Remark
        {
            get { return _jkjc_6y_ybj; }
            set { _jkjc_6y_ybj = value; }
        }
        [DataMember]
        public string Year12Remark
        {
            get { return _jkjc_12y_ybj; }
            set { _jkjc_12y_ybj = value; }
        }
        [DataMember]
        public string Stage2Remark
        {
            get { return _jkjc_2s_ybj; }
            set { _jkjc_2s_ybj = value; }
        }
        [DataMember]
        public string Stage3Remark
        {
            get { return _jkjc_3s_ybj; }
            set { _jkjc_3s_ybj = value; }
        }
        [DataMember]
        public string Stage4Remark
        {
            get { return _jkjc_4s_ybj; }
            set { _jkjc_4s_ybj = value; }
        }
        /// <summary>
        /// Stage4LeftSight and Stage4RightSight accept any decimal, including negative values, with
        /// no range check, and serialize it as given.
        /// </summary>
        [DataMember]
        public decimal Stage4LeftSight
        {
            get { return _jkjc_4s_sl_zuo; }
            set { _jkjc_4s_sl_zuo = value; }
        }
        [DataMember]
        public decimal Stage4RightSight
        {
            get { return _jkjc_4s_sl_you; }
            set { _jkjc_4s_sl_you = value; }
        }

        [DataMember]
        public string Stage5Remark
        {
            get { return _jkjc_5s_ybj; }
            set { _jkjc_5s_ybj = value; }
        }
        /// <summary>
        /// Stage5LeftSight reads _jkjc_5s_sl_zuo and Stage5RightSight reads _jkjc_5s_sl_you, the
        /// same left/right pairing of field suffixes used for Stage4.
        /// </summary>
        [DataMember]
        public decimal Stage5LeftSight
        {
            get { return _jkjc_5s_sl_zuo; }
            set { _jkjc_5s_sl_zuo = value; }
        }
        [DataMember]
        public decimal Stage5RightSight
        {
            get { return _jkjc_5s_sl_you; }
            set { _jkjc_5s_sl_you = value; }
        }

        [DataMember]
        public string Stage6Remark
        {
            get { return _jkjc_6s_ybj; }
            set { _jkjc_6s_ybj = value; }
        }
        /// <summary>
        /// Within Stage6 the ordinal name order is Checked, Evaluation, ExamDate, Flag, LeftSight,
        /// Remark, Result, Reviewer, RightSight. So Stage6LeftSight is written before Stage6Remark,
        /// and Stage6RightSight comes last, after Stage6Reviewer.
        /// </summary>
        [DataMember]
        public decimal Stage6LeftSight
        {
            get { return _jkjc_6s_sl_zuo; }
            set { _jkjc_6s_sl_zuo = value; }
        }
        [DataMember]
        public decimal Stage6RightSight
        {
            get { return _jkjc_6s_sl_you; }
            set { _jkjc_6s_sl_you = value; }
        }
        #endregion
    }
}
