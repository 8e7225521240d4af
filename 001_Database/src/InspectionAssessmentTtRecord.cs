/*
 * Holds one flat set of values for a Tt assessment as a serializable data contract. Each private
 * field backs one public property with a plain getter and setter. Only the properties carry
 * DataMember, so they, not the fields, make up the serialized shape. Nothing checks, converts or
 * derives a value. The total score, grade and eleven item scores are stored independently and can
 * be set or read in any order. The log, user, unit, state and timestamp members match those of the
 * Vte and Yc record classes.
 */
using System;
using eroStandComm;
using System.Data.Common;
using System.Data.SqlClient;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// DataContractSerializer builds instances without running the constructor or the field
    /// initializers below. A member missing from incoming data is therefore left at its CLR default
    /// (null string, DateTime.MinValue, 0), not at string.Empty or a DefaultValue constant.
    /// </summary>
    [DataContractAttribute()]
    public class InspectionAssessmentTtRecord
    {
        #region 构造函数
        /// <summary>
		/// 没有完全初始化的数据库记录类
		/// </summary>
		public InspectionAssessmentTtRecord()
		{
		}
        #endregion

        #region 成员变量
        /// <summary>
        /// Strings start as string.Empty, so a record made with new returns no null until a setter
        /// runs; the setters store null unchanged.
        /// </summary>
        private string _rzid=string.Empty;
        private string _czyid=string.Empty;
        private string _czyxm=string.Empty;
        /// <summary>
        /// Dates start at DefaultValue.DefaultValueForNullDate rather than default(DateTime), so
        /// code testing for an unset date must compare with that constant.
        /// </summary>
        private DateTime _rq=DefaultValue.DefaultValueForNullDate;
        private string _status=string.Empty;
        private string _rzbz=string.Empty;
        private string _yhid=string.Empty;
        private string _ttid=string.Empty;
        private string _ckid=string.Empty;
        private string _grid=string.Empty;
        private string _pgid=string.Empty;
        private DateTime _tt_pgrq=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Integer members start at DefaultValue.DefaultValueForInt, so a test for an unassigned
        /// score must compare with that constant rather than 0.
        /// </summary>
        private int _tt_pgzf=DefaultValue.DefaultValueForInt;
        private string _tt_pgdj=string.Empty;
        private string _tt_pgys=string.Empty;
        private string _tt_pgysid=string.Empty;
        /// <summary>
        /// The eleven item scores _tt_T0 to _tt_T10 have no link to _tt_pgzf here, so whoever
        /// writes the record keeps the total and the items consistent.
        /// </summary>
        private int _tt_T0=DefaultValue.DefaultValueForInt;
        private int _tt_T1=DefaultValue.DefaultValueForInt;
        private int _tt_T2=DefaultValue.DefaultValueForInt;
        private int _tt_T3=DefaultValue.DefaultValueForInt;
        private int _tt_T4=DefaultValue.DefaultValueForInt;
        private int _tt_T5=DefaultValue.DefaultValueForInt;
        private int _tt_T6=DefaultValue.DefaultValueForInt;
        private int _tt_T7=DefaultValue.DefaultValueForInt;
        private int _tt_T8=DefaultValue.DefaultValueForInt;
        private int _tt_T9=DefaultValue.DefaultValueForInt;
        private int _tt_T10=DefaultValue.DefaultValueForInt;
        private DateTime _tt_pgrq_xc=DefaultValue.DefaultValueForNullDate;
        private string _bzsm=string.Empty;
        private string _dwid=string.Empty;
        /// <summary>
        /// A byte field limits StateFlag to 0 to 255; a caller casting a wider int in an unchecked
        /// context gets it wrapped, for example 256 becomes 0.
        /// </summary>
        private byte _zt=DefaultValue.DefaultValueForByte;
        private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
        #endregion

        #region 属性
        /// <summary>
        /// No DataMember sets Name, so each contract element is named exactly like its property,
        /// including the lowercase status, tt_pgys, tt_pgysid and last_modified; renaming a
        /// property changes the serialized shape.
        /// </summary>
        [DataMember()]
        public string LogId
        {
            get { return _rzid; }
            set { _rzid= value; }
        }
        [DataMember()]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid= value; }
        }
        [DataMember()]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm= value; }
        }
        [DataMember()]
        public DateTime LogDate
        {
            get { return _rq; }
            set { _rq= value; }
        }
        [DataMember()]
        public string status
        {
            get { return _status; }
            set { _status= value; }
        }
        [DataMember()]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz= value; }
        }
        [DataMember()]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid= value; }
        }
        [DataMember()]
        public string TtId
        {
            get { return _ttid; }
            set { _ttid= value; }
        }
        [DataMember()]
        public string CheckId
        {
            get { return _ckid; }
            set { _ckid= value; }
        }
        [DataMember()]
        public string GroupId
        {
            get { return _grid; }
            set { _grid= value; }
        }
        [DataMember()]
        public string AssessmentId
        {
            get { return _pgid; }
            set { _pgid= value; }
        }
        [DataMember()]
        public DateTime TtAssessmentDate
        {
            get { return _tt_pgrq; }
            set { _tt_pgrq= value; }
        }
        [DataMember()]
        public int TtAssessmentScore
        {
            get { return _tt_pgzf; }
            set { _tt_pgzf= value; }
        }
        [DataMember()]
        public string TtAssessmentGrade
        {
            get { return _tt_pgdj; }
            set { _tt_pgdj= value; }
        }
        [DataMember()]
        public string tt_pgys
        {
            get { return _tt_pgys; }
            set { _tt_pgys= value; }
        }
        [DataMember()]
        public string tt_pgysid
        {
            get { return _tt_pgysid; }
            set { _tt_pgysid= value; }
        }
        /// <summary>
        /// With no Order set, members are serialized in ordinal name order, so TtItemScore10 is
        /// written between TtItemScore1 and TtItemScore2, not after TtItemScore9; readers should
        /// match by name.
        /// </summary>
        [DataMember()]
        public int TtItemScore0
        {
            get { return _tt_T0; }
            set { _tt_T0= value; }
        }
        [DataMember()]
        public int TtItemScore1
        {
            get { return _tt_T1; }
            set { _tt_T1= value; }
        }
        [DataMember()]
        public int TtItemScore2
        {
            get { return _tt_T2; }
            set { _tt_T2= value; }
        }
        [DataMember()]
        public int TtItemScore3
        {
            get { return _tt_T3; }
            set { _tt_T3= value; }
        }
        [DataMember()]
        public int TtItemScore4
        {
            get { return _tt_T4; }
            set { _tt_T4= value; }
        }
        [DataMember()]
        public int TtItemScore5
        {
            get { return _tt_T5; }
            set { _tt_T5= value; }
        }
        [DataMember()]
        public int TtItemScore6
        {
            get { return _tt_T6; }
            set { _tt_T6= value; }
        }
        [DataMember()]
        public int TtItemScore7
        {
            get { return _tt_T7; }
            set { _tt_T7= value; }
        }
        [DataMember()]
        public int TtItemScore8
        {
            get { return _tt_T8; }
            set { _tt_T8= value; }
        }
        [DataMember()]
        public int TtItemScore9
        {
            get { return _tt_T9; }
            set { _tt_T9= value; }
        }
        [DataMember()]
        public int TtItemScore10
        {
            get { return _tt_T10; }
            set { _tt_T10= value; }
        }
        [DataMember()]
        public DateTime TtReviewDate
        {
            get { return _tt_pgrq_xc; }
            set { _tt_pgrq_xc= value; }
        }
        [DataMember()]
        public string Remark
        {
            get { return _bzsm; }
            set { _bzsm= value; }
        }
        [DataMember()]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid= value; }
        }
        [DataMember()]
        public byte StateFlag
        {
            get { return _zt; }
            set { _zt= value; }
        }
        /// <summary>
        /// Only stored: no setter here touches last_modified when another member changes, so the
        /// code that writes a record must set it itself.
        /// </summary>
        [DataMember()]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified= value; }
        }
        #endregion

    }

}
