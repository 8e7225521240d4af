/*
 * Holds one log record for the LogAssessmentDd assessment as a data contract of independent
 * get/set properties. It has the same log fields as its sibling classes (LogId, OperatorId,
 * OperatorName, LogDate, status, LogRemark, UserId), its own DdId, and the shared CheckId,
 * GroupId, AssessmentId and UnitId links. It also carries the assessment's date, total, grade, a
 * set of int item scores, ReassessDate, Remarks, State and last_modified. Nothing is computed or
 * validated: each setter stores its value as given, and objects built with new start from empty
 * strings or DefaultValue constants.
 */
using System;
using System.Xml.Serialization;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    /// <summary>
    /// DataContractSerializer serializes only the DataMember properties here, under their property
    /// names and in alphabetical order, because none sets Order. Renaming a property such as
    /// DdScore therefore changes the serialized data.
    /// </summary>
    [DataContractAttribute]
    public class LogAssessmentDd
    {

        #region 成员变量
        /// <summary>
        /// string.Empty is only the starting value for objects made with new. Setters accept null,
        /// and DataContractSerializer does not run field initializers, so a string missing from
        /// incoming data ends up null.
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
        /// Because DateTime cannot be null, LogDate starts at DefaultValue.DefaultValueForNullDate;
        /// test against that constant, not null, to see whether it was set. After deserialization
        /// without this member it is DateTime.MinValue.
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
        /// The string status and the byte State are separate fields; assigning one leaves the other
        /// unchanged.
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
        /// DdId has the same role in this class that BiId and DgId have in the sibling classes. It
        /// is an unchecked string that starts empty.
        /// </summary>
        private string _ddid = string.Empty;
        /// <summary>
        /// 成员变量:ddid
        /// </summary>
        [DataMemberAttribute()]
        public string DdId
        {
            get { return _ddid; }
            set { _ddid = value; }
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

        private DateTime _dd_pgrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 成员变量:dd_pgrq
        /// </summary>
        [DataMemberAttribute()]
        public DateTime AssessmentDate
        {
            get { return _dd_pgrq; }
            set { _dd_pgrq = value; }
        }

        /// <summary>
        /// The total is stored, not summed. Setting NlScore = 2 and DdScore = 5 does not change
        /// AssessmentScore, which keeps its previous value until assigned.
        /// </summary>
        private int _dd_pgzf = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dd_pgzf
        /// </summary>
        [DataMemberAttribute()]
        public int AssessmentScore
        {
            get { return _dd_pgzf; }
            set { _dd_pgzf = value; }
        }

        /// <summary>
        /// AssessmentGrade is free text with no link to AssessmentScore, so the two can drift apart
        /// when only one is updated.
        /// </summary>
        private string _dd_pgdj = string.Empty;
        /// <summary>
        /// 成员变量:dd_pgdj
        /// </summary>
        [DataMemberAttribute()]
        public string AssessmentGrade
        {
            get { return _dd_pgdj; }
            set { _dd_pgdj = value; }
        }

        /// <summary>
        /// dd_pgys and dd_pgysid use their raw names as property and serialized names. They are set
        /// independently, with no check that they belong together.
        /// </summary>
        private string _dd_pgys = string.Empty;
        /// <summary>
        /// 成员变量:dd_pgys
        /// </summary>
        [DataMemberAttribute()]
        public string dd_pgys
        {
            get { return _dd_pgys; }
            set { _dd_pgys = value; }
        }

        private string _dd_pgysid = string.Empty;
        /// <summary>
        /// 成员变量:dd_pgysid
        /// </summary>
        [DataMemberAttribute()]
        public string dd_pgysid
        {
            get { return _dd_pgysid; }
            set { _dd_pgysid = value; }
        }

        /// <summary>
        /// The item scores from NlScore down to PhScore each start at
        /// DefaultValue.DefaultValueForInt, not necessarily zero. They take any int without a range
        /// check.
        /// </summary>
        private int _dd_nl = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dd_nl
        /// </summary>
        [DataMemberAttribute()]
        public int NlScore
        {
            get { return _dd_nl; }
            set { _dd_nl = value; }
        }

        private int _dd_dd = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dd_dd
        /// </summary>
        [DataMemberAttribute()]
        public int DdScore
        {
            get { return _dd_dd; }
            set { _dd_dd = value; }
        }

        private int _dd_ys = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dd_ys
        /// </summary>
        [DataMemberAttribute()]
        public int YsScore
        {
            get { return _dd_ys; }
            set { _dd_ys = value; }
        }

        private int _dd_gj = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dd_gj
        /// </summary>
        [DataMemberAttribute()]
        public int GjScore
        {
            get { return _dd_gj; }
            set { _dd_gj = value; }
        }

        private int _dd_px = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dd_px
        /// </summary>
        [DataMemberAttribute()]
        public int PxScore
        {
            get { return _dd_px; }
            set { _dd_px = value; }
        }

        private int _dd_yw = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dd_yw
        /// </summary>
        [DataMemberAttribute()]
        public int YwScore
        {
            get { return _dd_yw; }
            set { _dd_yw = value; }
        }

        private int _dd_yd = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dd_yd
        /// </summary>
        [DataMemberAttribute()]
        public int YdScore
        {
            get { return _dd_yd; }
            set { _dd_yd = value; }
        }

        /// <summary>
        /// RcScore shares its property name with a member of LogAssessmentBi, but the two classes
        /// are unrelated types, and assigning one never affects the other.
        /// </summary>
        private int _dd_rc = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dd_rc
        /// </summary>
        [DataMemberAttribute()]
        public int RcScore
        {
            get { return _dd_rc; }
            set { _dd_rc = value; }
        }
        private int _dd_hd = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dd_hd
        /// </summary>
        [DataMemberAttribute()]
        public int HdScore
        {
            get { return _dd_hd; }
            set { _dd_hd = value; }
        }

        private int _dd_ph = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 成员变量:dd_ph
        /// </summary>
        [DataMemberAttribute()]
        public int PhScore
        {
            get { return _dd_ph; }
            set { _dd_ph = value; }
        }


        /// <summary>
        /// ReassessDate is kept as given, with no check that it follows AssessmentDate.
        /// </summary>
        private DateTime _dd_pgrq_xc = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 成员变量:dd_pgrq_xc
        /// </summary>
        [DataMemberAttribute()]
        public DateTime ReassessDate
        {
            get { return _dd_pgrq_xc; }
            set { _dd_pgrq_xc = value; }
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
        /// State is a byte, so callers passing an int must cast it. Values above 255 wrap in an
        /// unchecked context, for example (byte)256 becomes 0.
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
        /// last_modified is not refreshed by any other setter. It keeps its old value until code
        /// assigns it explicitly.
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
