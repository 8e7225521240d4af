/*
 * Holds one log record for the LogAssessmentDg assessment as a data contract of independent
 * get/set properties. Beside the log fields shared with the sibling classes and the DgId, CheckId,
 * GroupId, AssessmentId and UnitId links, it stores the assessment's date, total and grade. It
 * also stores many int counters whose field names share the prefixes dg_I_, dg_II_, dg_III_,
 * dg_ys_ and dg_qt_, each exposed under a Grade... property, plus the OtherNote text. No member
 * computes or checks another, so any relation between a group value and its sub-items, or between
 * items and the total, exists only if callers keep it.
 */
using System;
using System.Xml.Serialization;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    /// <summary>
    /// DataContractSerializer writes only the DataMember properties, using their property names,
    /// for example GradeIQgcg rather than _dg_I_qgcg. Members are written alphabetically because
    /// none sets Order, so renaming any property changes the serialized form.
    /// </summary>
    [DataContractAttribute]
    public class LogAssessmentDg
    {

        #region 成员变量
        /// <summary>
        /// New objects start with empty strings, but setters accept null. Deserialization does not
        /// run these initializers, so a member absent from the payload stays null.
        /// </summary>
        private string _rzid = string.Empty;
        /// <summary>
        /// 成员变量:日志id
        /// </summary>
        [DataMemberAttribute()]
        public string LogId
        {
            get { return _rzid; }
            set { _rzid = value; }
        }

        private string _czyid = string.Empty;
        /// <summary>
        /// 成员变量:操作员id
        /// </summary>
        [DataMemberAttribute()]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }
        private string _czyxm = string.Empty;
        /// <summary>
        /// 成员变量:操作员姓名
        /// </summary>
        [DataMemberAttribute()]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }

        /// <summary>
        /// DateTime cannot be null, so LogDate begins at DefaultValue.DefaultValueForNullDate.
        /// Compare with that constant to see whether a date was set; after deserialization without
        /// this member it is DateTime.MinValue.
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 成员变量:日期
        /// </summary>
        [DataMemberAttribute()]
        public DateTime LogDate
        {
            get { return _rq; }
            set { _rq = value; }
        }

        /// <summary>
        /// The status string and the byte State are stored separately, and changing one does not
        /// touch the other.
        /// </summary>
        private string _status = string.Empty;
        /// <summary>
        /// 成员变量:状态
        /// </summary>
        [DataMemberAttribute()]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }

        private string _rzbz = string.Empty;
        /// <summary>
        /// 成员变量:日志备注
        /// </summary>
        [DataMemberAttribute()]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }

        private string _yhid = string.Empty;
        /// <summary>
        /// 成员变量:用户id
        /// </summary>
        [DataMemberAttribute()]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        /// <summary>
        /// DgId is an unchecked string that starts empty, and the class does not compare it with
        /// CheckId, GroupId or AssessmentId.
        /// </summary>
        private string _dgid = string.Empty;
        /// <summary>
        /// 成员变量:dgid
        /// </summary>
        [DataMemberAttribute()]
        public string DgId
        {
            get { return _dgid; }
            set { _dgid = value; }
        }

        private string _ckid = string.Empty;
        /// <summary>
        /// 成员变量:ckid
        /// </summary>
        [DataMemberAttribute()]
        public string CheckId
        {
            get { return _ckid; }
            set { _ckid = value; }
        }

        private string _grid = string.Empty;
        /// <summary>
        /// 成员变量:grid
        /// </summary>
        [DataMemberAttribute()]
        public string GroupId
        {
            get { return _grid; }
            set { _grid = value; }
        }

        private string _pgid = string.Empty;
        /// <summary>
        /// 成员变量:pgid
        /// </summary>
        [DataMemberAttribute()]
        public string AssessmentId
        {
            get { return _pgid; }
            set { _pgid = value; }
        }

        private DateTime _dg_pgrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 成员变量:dg_pgrq
        /// </summary>
        [DataMemberAttribute()]
        public DateTime AssessmentDate
        {
            get { return _dg_pgrq; }
            set { _dg_pgrq = value; }
        }

        /// <summary>
        /// AssessmentScore is not derived from the Grade... counters. Setting GradeI = 3 and
        /// GradeII = 2 leaves it at its previous value, for example
        /// DefaultValue.DefaultValueForInt.
        /// </summary>
        private int _dg_pgzf = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_pgzf
        /// </summary>
        [DataMemberAttribute()]
        public int AssessmentScore
        {
            get { return _dg_pgzf; }
            set { _dg_pgzf = value; }
        }

        /// <summary>
        /// AssessmentGrade is a string and is unrelated to the int Grade... properties below. It is
        /// not computed from AssessmentScore either.
        /// </summary>
        private string _dg_pgdj = string.Empty;
        /// <summary>
        /// 成员变量:dg_pgdj
        /// </summary>
        [DataMemberAttribute()]
        public string AssessmentGrade
        {
            get { return _dg_pgdj; }
            set { _dg_pgdj = value; }
        }

        /// <summary>
        /// dg_pgys and dg_pgysid are exposed and serialized under these raw names. They are set
        /// independently of each other.
        /// </summary>
        private string _dg_pgys = string.Empty;
        /// <summary>
        /// 成员变量:dg_pgys
        /// </summary>
        [DataMemberAttribute()]
        public string dg_pgys
        {
            get { return _dg_pgys; }
            set { _dg_pgys = value; }
        }

        private string _dg_pgysid = string.Empty;
        /// <summary>
        /// 成员变量:dg_pgysid
        /// </summary>
        [DataMemberAttribute()]
        public string dg_pgysid
        {
            get { return _dg_pgysid; }
            set { _dg_pgysid = value; }
        }

        /// <summary>
        /// GradeI is stored on its own. Assigning GradeIQgcg = 1 and GradeITg = 2 leaves GradeI
        /// unchanged rather than making it 3, so any total over the dg_I_ members must be set by
        /// the caller.
        /// </summary>
        private int _dg_I = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_I
        /// </summary>
        [DataMemberAttribute()]
        public int GradeI
        {
            get { return _dg_I; }
            set { _dg_I = value; }
        }

        /// <summary>
        /// The seven GradeI... sub-counters below each start at DefaultValue.DefaultValueForInt,
        /// not necessarily zero. They accept any int, including negative values.
        /// </summary>
        private int _dg_I_qgcg = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_I_qgcg
        /// </summary>
        [DataMemberAttribute()]
        public int GradeIQgcg
        {
            get { return _dg_I_qgcg; }
            set { _dg_I_qgcg = value; }
        }

        private int _dg_I_qgqktg = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_I_qgqktg
        /// </summary>
        [DataMemberAttribute()]
        public int GradeIQgqktg
        {
            get { return _dg_I_qgqktg; }
            set { _dg_I_qgqktg = value; }
        }

        private int _dg_I_tg = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_I_tg
        /// </summary>
        [DataMemberAttribute()]
        public int GradeITg
        {
            get { return _dg_I_tg; }
            set { _dg_I_tg = value; }
        }

        private int _dg_I_nsylg = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_I_nsylg
        /// </summary>
        [DataMemberAttribute()]
        public int GradeINsylg
        {
            get { return _dg_I_nsylg; }
            set { _dg_I_nsylg = value; }
        }

        private int _dg_I_xqylg = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_I_xqylg
        /// </summary>
        [DataMemberAttribute()]
        public int GradeIXqylg
        {
            get { return _dg_I_xqylg; }
            set { _dg_I_xqylg = value; }
        }

        private int _dg_I_bdg = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_I_bdg
        /// </summary>
        [DataMemberAttribute()]
        public int GradeIBdg
        {
            get { return _dg_I_bdg; }
            set { _dg_I_bdg = value; }
        }

        private int _dg_I_txg = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_I_txg
        /// </summary>
        [DataMemberAttribute()]
        public int GradeITxg
        {
            get { return _dg_I_txg; }
            set { _dg_I_txg = value; }
        }

        /// <summary>
        /// GradeII is independent of the four GradeII... members that follow. Changing any of them
        /// does not update it.
        /// </summary>
        private int _dg_II = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_II
        /// </summary>
        [DataMemberAttribute()]
        public int GradeII
        {
            get { return _dg_II; }
            set { _dg_II = value; }
        }

        /// <summary>
        /// Like the other sub-counters, GradeIISqelg has no range check, and its initial
        /// DefaultValue.DefaultValueForInt is what a never-assigned item reads as.
        /// </summary>
        private int _dg_II_sqelg = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_II_sqelg
        /// </summary>
        [DataMemberAttribute()]
        public int GradeIISqelg
        {
            get { return _dg_II_sqelg; }
            set { _dg_II_sqelg = value; }
        }

        private int _dg_II_zlg = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_II_zlg
        /// </summary>
        [DataMemberAttribute()]
        public int GradeIIZlg
        {
            get { return _dg_II_zlg; }
            set { _dg_II_zlg = value; }
        }

        private int _dg_II_fqylg = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_II_fqylg
        /// </summary>
        [DataMemberAttribute()]
        public int GradeIIFqylg
        {
            get { return _dg_II_fqylg; }
            set { _dg_II_fqylg = value; }
        }

        private int _dg_II_sjmg = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_II_sjmg
        /// </summary>
        [DataMemberAttribute()]
        public int GradeIISjmg
        {
            get { return _dg_II_sjmg; }
            set { _dg_II_sjmg = value; }
        }

        /// <summary>
        /// GradeIII is stored apart from GradeIIIDng, GradeIIITgz, GradeIIIWg and GradeIIIYqg, and
        /// the class keeps no sum or consistency between them.
        /// </summary>
        private int _dg_III = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_III
        /// </summary>
        [DataMemberAttribute()]
        public int GradeIII
        {
            get { return _dg_III; }
            set { _dg_III = value; }
        }

        /// <summary>
        /// The GradeIII... members all start from the same DefaultValue constant, so an item that
        /// was never set cannot be told apart from one set to that same value.
        /// </summary>
        private int _dg_III_dng = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_III_dng
        /// </summary>
        [DataMemberAttribute()]
        public int GradeIIIDng
        {
            get { return _dg_III_dng; }
            set { _dg_III_dng = value; }
        }

        private int _dg_III_tgz = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_III_tgz
        /// </summary>
        [DataMemberAttribute()]
        public int GradeIIITgz
        {
            get { return _dg_III_tgz; }
            set { _dg_III_tgz = value; }
        }

        private int _dg_III_wg = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_III_wg
        /// </summary>
        [DataMemberAttribute()]
        public int GradeIIIWg
        {
            get { return _dg_III_wg; }
            set { _dg_III_wg = value; }
        }

        private int _dg_III_yqg = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_III_yqg
        /// </summary>
        [DataMemberAttribute()]
        public int GradeIIIYqg
        {
            get { return _dg_III_yqg; }
            set { _dg_III_yqg = value; }
        }

        /// <summary>
        /// GradeYs and its two sub-members GradeYsFz and GradeYsBq follow the same pattern: three
        /// separate ints with no link between them.
        /// </summary>
        private int _dg_ys = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_ys
        /// </summary>
        [DataMemberAttribute()]
        public int GradeYs
        {
            get { return _dg_ys; }
            set { _dg_ys = value; }
        }

        private int _dg_ys_fz = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_ys_fz
        /// </summary>
        [DataMemberAttribute()]
        public int GradeYsFz
        {
            get { return _dg_ys_fz; }
            set { _dg_ys_fz = value; }
        }

        private int _dg_ys_bq = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_ys_bq
        /// </summary>
        [DataMemberAttribute()]
        public int GradeYsBq
        {
            get { return _dg_ys_bq; }
            set { _dg_ys_bq = value; }
        }

        /// <summary>
        /// GradeQt is not derived from GradeQtYe, GradeQtBph or GradeQtZxbg. Setting those leaves
        /// GradeQt unchanged.
        /// </summary>
        private int _dg_qt = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_qt
        /// </summary>
        [DataMemberAttribute()]
        public int GradeQt
        {
            get { return _dg_qt; }
            set { _dg_qt = value; }
        }

        private int _dg_qt_ye = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_qt_ye
        /// </summary>
        [DataMemberAttribute()]
        public int GradeQtYe
        {
            get { return _dg_qt_ye; }
            set { _dg_qt_ye = value; }
        }

        private int _dg_qt_bph = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_qt_bph
        /// </summary>
        [DataMemberAttribute()]
        public int GradeQtBph
        {
            get { return _dg_qt_bph; }
            set { _dg_qt_bph = value; }
        }

        private int _dg_qt_zxbg = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dg_qt_zxbg
        /// </summary>
        [DataMemberAttribute()]
        public int GradeQtZxbg
        {
            get { return _dg_qt_zxbg; }
            set { _dg_qt_zxbg = value; }
        }

        /// <summary>
        /// OtherNote is the only string among the counters. It starts empty and stores any text,
        /// including null, unchanged.
        /// </summary>
        private string _dg_yfxg = string.Empty;
        /// <summary>
        /// 成员变量:dg_yfxg
        /// </summary>
        [DataMemberAttribute()]
        public string OtherNote
        {
            get { return _dg_yfxg; }
            set { _dg_yfxg = value; }
        }

        /// <summary>
        /// ReassessDate is not checked against AssessmentDate, so an earlier or equal date is
        /// stored as given.
        /// </summary>
        private DateTime _dg_pgrq_xc = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 成员变量:dg_pgrq_xc
        /// </summary>
        [DataMemberAttribute()]
        public DateTime ReassessDate
        {
            get { return _dg_pgrq_xc; }
            set { _dg_pgrq_xc = value; }
        }

        private string _bzsm = string.Empty;
        /// <summary>
        /// 成员变量:bzsm
        /// </summary>
        [DataMemberAttribute()]
        public string Remarks
        {
            get { return _bzsm; }
            set { _bzsm = value; }
        }

        private string _dwid = string.Empty;
        /// <summary>
        /// 成员变量:dwid
        /// </summary>
        [DataMemberAttribute()]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// State is a byte starting at DefaultValue.DefaultValueForByte. An int must be cast to
        /// assign it, and in an unchecked context (byte)257 becomes 1.
        /// </summary>
        private Byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 成员变量:zt
        /// </summary>
        [DataMemberAttribute()]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }


        /// <summary>
        /// last_modified changes only when assigned directly. Updating any counter, date or remark
        /// leaves it as it was.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 成员变量:last_modified
        /// </summary>
        [DataMemberAttribute()]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion

    }
}
