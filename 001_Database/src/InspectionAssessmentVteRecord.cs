/*
 * Holds one flat set of values for a Vte assessment as a serializable data contract, with the same
 * log, user, unit, state and timestamp members as the Tt and Yc record classes. Each private field
 * backs one DataMember property with a plain getter and setter. There is no validation or
 * computation, so the total score, grade and forty integer weight members are independent values,
 * set and read in any order. The weight fields are declared in suffix groups 0, 51–55, 31–39,
 * 21–28 and 11–117, and each property repeats its field's suffix.
 */
using System;
using eroStandComm;
using System.Data.Common;
using System.Data.SqlClient;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Deserialization bypasses the constructor and the field initializers, so members absent from
    /// the payload stay null, DateTime.MinValue or 0 instead of the defaults declared below. No
    /// Name or Order is set on any member, so the property names and their ordinal order define the
    /// contract.
    /// </summary>
    [DataContractAttribute()]
    public class InspectionAssessmentVteRecord
    {
        #region 构造函数
        /// <summary>
		/// 没有完全初始化的数据库记录类
		/// </summary>
		public InspectionAssessmentVteRecord()
		{
		}
        #endregion

        #region 成员变量
        /// <summary>
        /// Strings start as string.Empty only for objects made with new; every setter accepts null
        /// without a check.
        /// </summary>
        private string _rzid=string.Empty;
        private string _czyid=string.Empty;
        private string _czyxm=string.Empty;
        /// <summary>
        /// The date starts at DefaultValue.DefaultValueForNullDate instead of default(DateTime), so
        /// an unset-date test must compare with that constant.
        /// </summary>
        private DateTime _rq=DefaultValue.DefaultValueForNullDate;
        private string _status=string.Empty;
        private string _rzbz=string.Empty;
        private string _yhid=string.Empty;
        /// <summary>
        /// Backs the property vteid, whose lowercase contract name differs in casing from TtId and
        /// YcId in the sibling classes; renaming it to match would change the serialized element.
        /// </summary>
        private string _vteid=string.Empty;
        private string _ckid=string.Empty;
        private string _grid=string.Empty;
        private string _pgid=string.Empty;
        private DateTime _vte_pgrq=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The total score starts at DefaultValue.DefaultValueForInt and is not computed from the
        /// weights below; the caller that fills them keeps it consistent.
        /// </summary>
        private int _vte_pgzf=DefaultValue.DefaultValueForInt;
        private string _vte_pgdj=string.Empty;
        private string _vte_pgys=string.Empty;
        private string _vte_pgysid=string.Empty;
        /// <summary>
        /// _vte_w0 stands alone ahead of the grouped weights; like the rest it starts at
        /// DefaultValue.DefaultValueForInt, not 0.
        /// </summary>
        private int _vte_w0=DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The group of five, _vte_w51 to _vte_w55, is declared first, before the groups with lower
        /// leading digits; declaration order has no effect on the contract order.
        /// </summary>
        private int _vte_w51=DefaultValue.DefaultValueForInt;
        private int _vte_w52=DefaultValue.DefaultValueForInt;
        private int _vte_w53=DefaultValue.DefaultValueForInt;
        private int _vte_w54=DefaultValue.DefaultValueForInt;
        private int _vte_w55=DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The nine fields _vte_w31 to _vte_w39 form the next group; each maps one-to-one to the
        /// VteWeight property with the same suffix.
        /// </summary>
        private int _vte_w31=DefaultValue.DefaultValueForInt;
        private int _vte_w32=DefaultValue.DefaultValueForInt;
        private int _vte_w33=DefaultValue.DefaultValueForInt;
        private int _vte_w34=DefaultValue.DefaultValueForInt;
        private int _vte_w35=DefaultValue.DefaultValueForInt;
        private int _vte_w36=DefaultValue.DefaultValueForInt;
        private int _vte_w37=DefaultValue.DefaultValueForInt;
        private int _vte_w38=DefaultValue.DefaultValueForInt;
        private int _vte_w39=DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The eight fields _vte_w21 to _vte_w28 follow; there is no _vte_w29, so no VteWeight29
        /// member exists.
        /// </summary>
        private int _vte_w21=DefaultValue.DefaultValueForInt;
        private int _vte_w22=DefaultValue.DefaultValueForInt;
        private int _vte_w23=DefaultValue.DefaultValueForInt;
        private int _vte_w24=DefaultValue.DefaultValueForInt;
        private int _vte_w25=DefaultValue.DefaultValueForInt;
        private int _vte_w26=DefaultValue.DefaultValueForInt;
        private int _vte_w27=DefaultValue.DefaultValueForInt;
        private int _vte_w28=DefaultValue.DefaultValueForInt;
        /// <summary>
        /// This group runs _vte_w11 to _vte_w19 and continues with _vte_w110 to _vte_w117, giving
        /// seventeen fields in all.
        /// </summary>
        private int _vte_w11=DefaultValue.DefaultValueForInt;
        private int _vte_w12=DefaultValue.DefaultValueForInt;
        private int _vte_w13=DefaultValue.DefaultValueForInt;
        private int _vte_w14=DefaultValue.DefaultValueForInt;
        private int _vte_w15=DefaultValue.DefaultValueForInt;
        private int _vte_w16=DefaultValue.DefaultValueForInt;
        private int _vte_w17=DefaultValue.DefaultValueForInt;
        private int _vte_w18=DefaultValue.DefaultValueForInt;
        private int _vte_w19=DefaultValue.DefaultValueForInt;
        private int _vte_w110=DefaultValue.DefaultValueForInt;
        private int _vte_w111=DefaultValue.DefaultValueForInt;
        private int _vte_w112=DefaultValue.DefaultValueForInt;
        private int _vte_w113=DefaultValue.DefaultValueForInt;
        private int _vte_w114=DefaultValue.DefaultValueForInt;
        private int _vte_w115=DefaultValue.DefaultValueForInt;
        private int _vte_w116=DefaultValue.DefaultValueForInt;
        private int _vte_w117=DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The review date is independent of _vte_pgrq; nothing requires it to fall after the
        /// assessment date.
        /// </summary>
        private DateTime _vte_pgrq_xc=DefaultValue.DefaultValueForNullDate;
        private string _bzsm=string.Empty;
        private string _dwid=string.Empty;
        /// <summary>
        /// A byte limits StateFlag to 0 to 255; an unchecked cast from a larger int wraps, so 300
        /// becomes 44.
        /// </summary>
        private byte _zt=DefaultValue.DefaultValueForByte;
        /// <summary>
        /// last_modified is never refreshed by the other setters; the writer of the record must set
        /// it.
        /// </summary>
        private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
        #endregion

        #region 属性
        /// <summary>
        /// Each property's exact spelling is its contract element name, because DataMember sets no
        /// Name.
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
        /// <summary>
        /// Lowercase status is the serialized name as written; a peer sending Status would not fill
        /// this member.
        /// </summary>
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
        public string vteid
        {
            get { return _vteid; }
            set { _vteid= value; }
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
        public DateTime VteAssessmentDate
        {
            get { return _vte_pgrq; }
            set { _vte_pgrq= value; }
        }
        [DataMember()]
        public int VteAssessmentScore
        {
            get { return _vte_pgzf; }
            set { _vte_pgzf= value; }
        }
        [DataMember()]
        public string VteAssessmentGrade
        {
            get { return _vte_pgdj; }
            set { _vte_pgdj= value; }
        }
        /// <summary>
        /// vte_pgys and vte_pgysid keep field-style names as contract names, unlike the
        /// Pascal-cased neighbours.
        /// </summary>
        [DataMember()]
        public string vte_pgys
        {
            get { return _vte_pgys; }
            set { _vte_pgys= value; }
        }
        [DataMember()]
        public string vte_pgysid
        {
            get { return _vte_pgysid; }
            set { _vte_pgysid= value; }
        }
        /// <summary>
        /// Weights are serialized by name in ordinal order: VteWeight0, VteWeight11,
        /// VteWeight110…VteWeight117, VteWeight12…VteWeight19, VteWeight21…VteWeight28,
        /// VteWeight31…VteWeight39, VteWeight51…VteWeight55.
        /// </summary>
        [DataMember()]
        public int VteWeight0
        {
            get { return _vte_w0; }
            set { _vte_w0= value; }
        }
        /// <summary>
        /// VteWeight51 is declared second but is serialized after every VteWeight3x member, under
        /// the ordinal ordering.
        /// </summary>
        [DataMember()]
        public int VteWeight51
        {
            get { return _vte_w51; }
            set { _vte_w51= value; }
        }
        [DataMember()]
        public int VteWeight52
        {
            get { return _vte_w52; }
            set { _vte_w52= value; }
        }
        [DataMember()]
        public int VteWeight53
        {
            get { return _vte_w53; }
            set { _vte_w53= value; }
        }
        [DataMember()]
        public int VteWeight54
        {
            get { return _vte_w54; }
            set { _vte_w54= value; }
        }
        [DataMember()]
        public int VteWeight55
        {
            get { return _vte_w55; }
            set { _vte_w55= value; }
        }
        [DataMember()]
        public int VteWeight31
        {
            get { return _vte_w31; }
            set { _vte_w31= value; }
        }
        [DataMember()]
        public int VteWeight32
        {
            get { return _vte_w32; }
            set { _vte_w32= value; }
        }
        [DataMember()]
        public int VteWeight33
        {
            get { return _vte_w33; }
            set { _vte_w33= value; }
        }
        [DataMember()]
        public int VteWeight34
        {
            get { return _vte_w34; }
            set { _vte_w34= value; }
        }
        [DataMember()]
        public int VteWeight35
        {
            get { return _vte_w35; }
            set { _vte_w35= value; }
        }
        [DataMember()]
        public int VteWeight36
        {
            get { return _vte_w36; }
            set { _vte_w36= value; }
        }
        [DataMember()]
        public int VteWeight37
        {
            get { return _vte_w37; }
            set { _vte_w37= value; }
        }
        [DataMember()]
        public int VteWeight38
        {
            get { return _vte_w38; }
            set { _vte_w38= value; }
        }
        [DataMember()]
        public int VteWeight39
        {
            get { return _vte_w39; }
            set { _vte_w39= value; }
        }
        [DataMember()]
        public int VteWeight21
        {
            get { return _vte_w21; }
            set { _vte_w21= value; }
        }
        [DataMember()]
        public int VteWeight22
        {
            get { return _vte_w22; }
            set { _vte_w22= value; }
        }
        [DataMember()]
        public int VteWeight23
        {
            get { return _vte_w23; }
            set { _vte_w23= value; }
        }
        [DataMember()]
        public int VteWeight24
        {
            get { return _vte_w24; }
            set { _vte_w24= value; }
        }
        [DataMember()]
        public int VteWeight25
        {
            get { return _vte_w25; }
            set { _vte_w25= value; }
        }
        [DataMember()]
        public int VteWeight26
        {
            get { return _vte_w26; }
            set { _vte_w26= value; }
        }
        [DataMember()]
        public int VteWeight27
        {
            get { return _vte_w27; }
            set { _vte_w27= value; }
        }
        [DataMember()]
        public int VteWeight28
        {
            get { return _vte_w28; }
            set { _vte_w28= value; }
        }
        /// <summary>
        /// VteWeight11 is followed on the wire by VteWeight110, because the shorter prefix sorts
        /// first and the character '0' sorts before '2'.
        /// </summary>
        [DataMember()]
        public int VteWeight11
        {
            get { return _vte_w11; }
            set { _vte_w11= value; }
        }
        [DataMember()]
        public int VteWeight12
        {
            get { return _vte_w12; }
            set { _vte_w12= value; }
        }
        [DataMember()]
        public int VteWeight13
        {
            get { return _vte_w13; }
            set { _vte_w13= value; }
        }
        [DataMember()]
        public int VteWeight14
        {
            get { return _vte_w14; }
            set { _vte_w14= value; }
        }
        [DataMember()]
        public int VteWeight15
        {
            get { return _vte_w15; }
            set { _vte_w15= value; }
        }
        [DataMember()]
        public int VteWeight16
        {
            get { return _vte_w16; }
            set { _vte_w16= value; }
        }
        [DataMember()]
        public int VteWeight17
        {
            get { return _vte_w17; }
            set { _vte_w17= value; }
        }
        [DataMember()]
        public int VteWeight18
        {
            get { return _vte_w18; }
            set { _vte_w18= value; }
        }
        [DataMember()]
        public int VteWeight19
        {
            get { return _vte_w19; }
            set { _vte_w19= value; }
        }
        /// <summary>
        /// VteWeight110 sorts before VteWeight12 because the comparison is by character, not by
        /// number: at the 12th character '1' precedes '2'.
        /// </summary>
        [DataMember()]
        public int VteWeight110
        {
            get { return _vte_w110; }
            set { _vte_w110= value; }
        }
        [DataMember()]
        public int VteWeight111
        {
            get { return _vte_w111; }
            set { _vte_w111= value; }
        }
        [DataMember()]
        public int VteWeight112
        {
            get { return _vte_w112; }
            set { _vte_w112= value; }
        }
        [DataMember()]
        public int VteWeight113
        {
            get { return _vte_w113; }
            set { _vte_w113= value; }
        }
        [DataMember()]
        public int VteWeight114
        {
            get { return _vte_w114; }
            set { _vte_w114= value; }
        }
        [DataMember()]
        public int VteWeight115
        {
            get { return _vte_w115; }
            set { _vte_w115= value; }
        }
        [DataMember()]
        public int VteWeight116
        {
            get { return _vte_w116; }
            set { _vte_w116= value; }
        }
        /// <summary>
        /// VteWeight117 is the last of the 11–117 group; on the wire it comes just before
        /// VteWeight12.
        /// </summary>
        [DataMember()]
        public int VteWeight117
        {
            get { return _vte_w117; }
            set { _vte_w117= value; }
        }
        /// <summary>
        /// VteReviewDate also starts at the null-date constant, so an unset review date is told
        /// apart by comparing with DefaultValue.DefaultValueForNullDate.
        /// </summary>
        [DataMember()]
        public DateTime VteReviewDate
        {
            get { return _vte_pgrq_xc; }
            set { _vte_pgrq_xc= value; }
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
        /// The timestamp is a plain value set by callers; the class keeps no change tracking.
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
