/*
 * Holds one flat set of values for a Yc assessment as a serializable data contract, sharing the
 * log, user, unit, state and timestamp members of the Tt and Vte record classes. Besides the total
 * score and grade, it carries a yc_type string, a boolean flag with a related id string, six
 * integer item members and three free-text strings. Each is a plain field behind a DataMember
 * property with no checks. No value is derived from another, and setting the flag leaves the id
 * untouched.
 */
using System;
using eroStandComm;
using System.Data.Common;
using System.Data.SqlClient;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Deserialization skips the constructor and field initializers, so absent members end up null,
    /// DateTime.MinValue or 0 rather than the declared defaults; only the bool field lands on the
    /// same value either way.
    /// </summary>
    [DataContractAttribute()]
    public class InspectionAssessmentYcRecord
    {
        #region 构造函数
        /// <summary>
		/// 没有完全初始化的数据库记录类
		/// </summary>
		public InspectionAssessmentYcRecord()
		{
		}
        #endregion

        #region 成员变量
        /// <summary>
        /// String fields begin as string.Empty after new, and the setters store null as given.
        /// </summary>
        private string _rzid=string.Empty;
        private string _czyid=string.Empty;
        private string _czyxm=string.Empty;
        /// <summary>
        /// Dates begin at DefaultValue.DefaultValueForNullDate, so tests for an unset date compare
        /// with that constant, not default(DateTime).
        /// </summary>
        private DateTime _rq=DefaultValue.DefaultValueForNullDate;
        private string _status=string.Empty;
        private string _rzbz=string.Empty;
        private string _yhid=string.Empty;
        private string _ycid=string.Empty;
        private string _ckid=string.Empty;
        private string _grid=string.Empty;
        private string _pgid=string.Empty;
        /// <summary>
        /// A free string: nothing here restricts which values yc_type may hold.
        /// </summary>
        private string _yc_type=string.Empty;
        private DateTime _yc_pgrq=DefaultValue.DefaultValueForNullDate;
        private int _yc_pgzf=DefaultValue.DefaultValueForInt;
        private string _yc_pgdj=string.Empty;
        /// <summary>
        /// Initialized to false, which equals the CLR default, so this flag reads the same whether
        /// the object came from new or from a payload lacking it.
        /// </summary>
        private bool _yc_nmyc=false;
        /// <summary>
        /// Independent of _yc_nmyc; a record can hold true with an empty id, or false with an id,
        /// because no setter links them.
        /// </summary>
        private string _yc_nmyc_sjid=string.Empty;
        private string _yc_pgys=string.Empty;
        private string _yc_pgysid=string.Empty;
        /// <summary>
        /// The six item members start at DefaultValue.DefaultValueForInt, and YcAssessmentScore is
        /// not computed from them here.
        /// </summary>
        private int _yc_gj=DefaultValue.DefaultValueForInt;
        private int _yc_cs=DefaultValue.DefaultValueForInt;
        private int _yc_hd=DefaultValue.DefaultValueForInt;
        private int _yc_kz=DefaultValue.DefaultValueForInt;
        private int _yc_yy=DefaultValue.DefaultValueForInt;
        private int _yc_mc=DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The doubled prefix exists only in the field name; the contract name comes from the
        /// property, YcMj.
        /// </summary>
        private string _yc_yc_mj=string.Empty;
        private string _yc_gyjh=string.Empty;
        private string _yc_hlcs=string.Empty;
        private DateTime _yc_pgrq_xc=DefaultValue.DefaultValueForNullDate;
        private string _bzsm=string.Empty;
        private string _dwid=string.Empty;
        private byte _zt=DefaultValue.DefaultValueForByte;
        private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
        #endregion

        #region 属性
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
        public string YcId
        {
            get { return _ycid; }
            set { _ycid= value; }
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
        /// <summary>
        /// The lowercase property name yc_type is the serialized element name exactly as spelled.
        /// </summary>
        [DataMember()]
        public string yc_type
        {
            get { return _yc_type; }
            set { _yc_type= value; }
        }
        [DataMember()]
        public DateTime YcAssessmentDate
        {
            get { return _yc_pgrq; }
            set { _yc_pgrq= value; }
        }
        [DataMember()]
        public int YcAssessmentScore
        {
            get { return _yc_pgzf; }
            set { _yc_pgzf= value; }
        }
        [DataMember()]
        public string YcAssessmentGrade
        {
            get { return _yc_pgdj; }
            set { _yc_pgdj= value; }
        }
        [DataMember()]
        public bool YcNmycFlag
        {
            get { return _yc_nmyc; }
            set { _yc_nmyc= value; }
        }
        [DataMember()]
        public string YcNmycDataId
        {
            get { return _yc_nmyc_sjid; }
            set { _yc_nmyc_sjid= value; }
        }
        [DataMember()]
        public string yc_pgys
        {
            get { return _yc_pgys; }
            set { _yc_pgys= value; }
        }
        [DataMember()]
        public string yc_pgysid
        {
            get { return _yc_pgysid; }
            set { _yc_pgysid= value; }
        }
        /// <summary>
        /// Without Order, the items serialize by name as YcItemCs, YcItemGj, YcItemHd, YcItemKz,
        /// YcItemMc, YcItemYy, not in declaration order.
        /// </summary>
        [DataMember()]
        public int YcItemGj
        {
            get { return _yc_gj; }
            set { _yc_gj= value; }
        }
        [DataMember()]
        public int YcItemCs
        {
            get { return _yc_cs; }
            set { _yc_cs= value; }
        }
        [DataMember()]
        public int YcItemHd
        {
            get { return _yc_hd; }
            set { _yc_hd= value; }
        }
        [DataMember()]
        public int YcItemKz
        {
            get { return _yc_kz; }
            set { _yc_kz= value; }
        }
        [DataMember()]
        public int YcItemYy
        {
            get { return _yc_yy; }
            set { _yc_yy= value; }
        }
        [DataMember()]
        public int YcItemMc
        {
            get { return _yc_mc; }
            set { _yc_mc= value; }
        }
        [DataMember()]
        public string YcMj
        {
            get { return _yc_yc_mj; }
            set { _yc_yc_mj= value; }
        }
        [DataMember()]
        public string YcGyjh
        {
            get { return _yc_gyjh; }
            set { _yc_gyjh= value; }
        }
        [DataMember()]
        public string YcHlcs
        {
            get { return _yc_hlcs; }
            set { _yc_hlcs= value; }
        }
        [DataMember()]
        public DateTime YcReviewDate
        {
            get { return _yc_pgrq_xc; }
            set { _yc_pgrq_xc= value; }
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
        /// <summary>
        /// A byte backs StateFlag, so only 0 to 255 fit; unchecked casts from int wrap, for example
        /// 256 becomes 0.
        /// </summary>
        [DataMember()]
        public byte StateFlag
        {
            get { return _zt; }
            set { _zt= value; }
        }
        /// <summary>
        /// Nothing updates last_modified automatically; whoever writes the record sets it.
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
