/*
 * Holds one log record about an assessment as a plain data contract. It covers who logged it and
 * when (LogId, OperatorId, OperatorName, LogDate, status, LogRemark, UserId), the records it links
 * to (BiId, CheckId, GroupId, AssessmentId, UnitId), and the assessment's date, total, grade and
 * item scores, plus ReassessDate, Remarks, State and last_modified. Each property only reads or
 * writes its private field, with no check, computation or side effect, so values are stored
 * exactly as callers set them. Objects built with new start from empty strings or DefaultValue
 * constants, and every public property carries DataMember.
 */
using System;
using System.Xml.Serialization;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    /// <summary>
    /// Because the class has DataContract, DataContractSerializer writes only members marked
    /// DataMember. It uses the property names, not the private field names, so renaming LogId or
    /// any other property changes the serialized member name. None of the members sets Order, so
    /// they are written alphabetically.
    /// </summary>
    [DataContractAttribute]
    public class LogAssessmentBi
    {

        #region 成员变量
        /// <summary>
        /// Strings start as string.Empty, so a new object reads no nulls. The setter still accepts
        /// null, though. DataContractSerializer also skips field initializers when it rebuilds an
        /// object, so a string missing from the payload comes back null, not empty.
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
        /// DateTime cannot be null, so dates begin at DefaultValue.DefaultValueForNullDate; compare
        /// with that constant to see whether LogDate was set. An object rebuilt from a payload that
        /// omits the date gets DateTime.MinValue instead.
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
        /// status is a free string kept apart from the byte State further down; setting one never
        /// changes the other. Its lower-case name is also its serialized name.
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
        /// BiId, CheckId, GroupId and AssessmentId are plain strings that start empty; the class
        /// checks neither their format nor whether they match anything.
        /// </summary>
        private string _biid = string.Empty;
        /// <summary>
        /// 成员变量:biid
        /// </summary>
        [DataMemberAttribute()]
        public string BiId
        {
            get { return _biid; }
            set { _biid = value; }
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

        private DateTime _bi_pgrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 成员变量:bi_pgrq
        /// </summary>
        [DataMemberAttribute()]
        public DateTime AssessmentDate
        {
            get { return _bi_pgrq; }
            set { _bi_pgrq = value; }
        }

        /// <summary>
        /// AssessmentScore is stored, not derived. For example, setting JsScore = 3 and XzScore = 4
        /// leaves it at whatever it held before, possibly still DefaultValue.DefaultValueForInt, so
        /// any total must be assigned by the caller.
        /// </summary>
        private int _bi_pgzf = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:bi_pgzf
        /// </summary>
        [DataMemberAttribute()]
        public int AssessmentScore
        {
            get { return _bi_pgzf; }
            set { _bi_pgzf = value; }
        }

        /// <summary>
        /// The grade is a separate string, not computed from AssessmentScore, so the two can
        /// disagree when only one is updated.
        /// </summary>
        private string _bi_pgdj = string.Empty;
        /// <summary>
        /// 成员变量:bi_pgdj
        /// </summary>
        [DataMemberAttribute()]
        public string AssessmentGrade
        {
            get { return _bi_pgdj; }
            set { _bi_pgdj = value; }
        }

        /// <summary>
        /// bi_pgys and bi_pgysid keep their raw names as property and serialized names. The pair is
        /// not kept in step, so setting one leaves the other unchanged.
        /// </summary>
        private string _bi_pgys = string.Empty;
        /// <summary>
        /// 成员变量:pgys
        /// </summary>
        [DataMemberAttribute()]
        public string bi_pgys
        {
            get { return _bi_pgys; }
            set { _bi_pgys = value; }
        }

        private string _bi_pgysid = string.Empty;
        /// <summary>
        /// 成员变量:bi_pgysid
        /// </summary>
        [DataMemberAttribute()]
        public string bi_pgysid
        {
            get { return _bi_pgysid; }
            set { _bi_pgysid = value; }
        }

        /// <summary>
        /// Each int from here down to SxltScore starts at DefaultValue.DefaultValueForInt, which is
        /// not necessarily zero. Each accepts any int, including negative values, with no range
        /// check.
        /// </summary>
        private int _bi_js = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:bi_js
        /// </summary>
        [DataMemberAttribute()]
        public int JsScore
        {
            get { return _bi_js; }
            set { _bi_js = value; }
        }

        private int _bi_xz = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:bi_xz
        /// </summary>
        [DataMemberAttribute()]
        public int XzScore
        {
            get { return _bi_xz; }
            set { _bi_xz = value; }
        }

        private int _bi_xs = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:bi_xs
        /// </summary>
        [DataMemberAttribute()]
        public int XsScore
        {
            get { return _bi_xs; }
            set { _bi_xs = value; }
        }

        private int _bi_cy = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:bi_cy
        /// </summary>
        [DataMemberAttribute()]
        public int CyScore
        {
            get { return _bi_cy; }
            set { _bi_cy = value; }
        }

        private int _bi_kzdb = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:bi_kzdb
        /// </summary>
        [DataMemberAttribute()]
        public int KzdbScore
        {
            get { return _bi_kzdb; }
            set { _bi_kzdb = value; }
        }

        private int _bi_kzxb = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:bi_kzxb
        /// </summary>
        [DataMemberAttribute()]
        public int KzxbScore
        {
            get { return _bi_kzxb; }
            set { _bi_kzxb = value; }
        }

        private int _bi_rc = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:bi_rc
        /// </summary>
        [DataMemberAttribute()]
        public int RcScore
        {
            get { return _bi_rc; }
            set { _bi_rc = value; }
        }

        /// <summary>
        /// Unlike its neighbours, this int keeps the raw name bi_cyzy as both its property and
        /// serialized name, so code that reads it must use that name.
        /// </summary>
        private int _bi_cyzy = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:bi_cyzy
        /// </summary>
        [DataMemberAttribute()]
        public int bi_cyzy
        {
            get { return _bi_cyzy; }
            set { _bi_cyzy = value; }
        }

        private int _bi_pdxz = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:bi_pdxz
        /// </summary>
        [DataMemberAttribute()]
        public int PdxzScore
        {
            get { return _bi_pdxz; }
            set { _bi_pdxz = value; }
        }

        private int _bi_sxlt = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:bi_sxlt
        /// </summary>
        [DataMemberAttribute()]
        public int SxltScore
        {
            get { return _bi_sxlt; }
            set { _bi_sxlt = value; }
        }

        /// <summary>
        /// ReassessDate is not compared with AssessmentDate, so an earlier or equal date is kept as
        /// given.
        /// </summary>
        private DateTime _bi_pgrq_xc = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 成员变量:bi_pgrq_xc
        /// </summary>
        [DataMemberAttribute()]
        public DateTime ReassessDate
        {
            get { return _bi_pgrq_xc; }
            set { _bi_pgrq_xc = value; }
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
        /// State is a byte starting at DefaultValue.DefaultValueForByte, so an int must be cast
        /// before it is assigned. In an unchecked context, (byte)300 wraps to 44.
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
        /// No other setter touches last_modified. Changing scores or remarks leaves the old
        /// timestamp until this property is assigned directly.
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
