/*
 * Defines a serializable report record with many columns: identifiers, dates and people for
 * several stages, four groups of three values each, a result and audit fields. Every column is a
 * private field with an initial default exposed through a [DataMember] property whose get and set
 * just read and write the field, so serialization and callers see the same values. The groups
 * differ in type: the first three use int and the last uses decimal, each with a string result
 * beside its two numbers. Dates and numbers default to DefaultValue constants, and the class
 * computes nothing from them.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;

    using eroStandComm;

    /// <summary>
    /// Opt-in data contract: each of the many properties must keep its [DataMember] attribute or it
    /// silently drops out of serialized data.
    /// </summary>
    [DataContract]
    public class sj_ycf_csbg
    {
        #region 字段

        /// <summary>
        /// String fields start empty for new instances; after DataContractSerializer
        /// deserialization, which skips initializers, an absent member is null instead.
        /// </summary>
        private string _sjid = string.Empty;

        private string _csid = string.Empty;

        /// <summary>
        /// Stored independently of csid and sjid; the class does not require any of the three ids
        /// to be set.
        /// </summary>
        private string _ycfid = string.Empty;

        /// <summary>
        /// Unit id and unit name travel as separate strings, so renaming a unit does not update
        /// records already holding the old name.
        /// </summary>
        private string _cydwid = string.Empty;

        private string _cydwmc = string.Empty;

        private string _cyys = string.Empty;

        /// <summary>
        /// Every DateTime column starts at the same DefaultValue constant, so tests for an unset
        /// date should compare with DefaultValue.DefaultValueForNullDate.
        /// </summary>
        private DateTime _cyrq = DefaultValue.DefaultValueForNullDate;

        private string _sjys = string.Empty;

        /// <summary>
        /// Holds its own time; cyrq is a separate date and neither is derived from the other.
        /// </summary>
        private DateTime _sjsj = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Int columns in the first three groups start at DefaultValue.DefaultValueForInt; changing
        /// a group to decimal would need the decimal default that the last group's fields use.
        /// </summary>
        private int _scxm_21fx_fxl = DefaultValue.DefaultValueForInt;

        private int _scxm_21fx_nlzfx = DefaultValue.DefaultValueForInt;

        /// <summary>
        /// Result stays a free string; the values listed on its property are not enforced.
        /// </summary>
        private string _scxm_21fx_jg = string.Empty;

        private int _scxm_18fx_fxl = DefaultValue.DefaultValueForInt;

        private int _scxm_18fx_nlzfx = DefaultValue.DefaultValueForInt;

        private string _scxm_18fx_jg = string.Empty;

        private int _scxm_13fx_fxl = DefaultValue.DefaultValueForInt;

        private int _scxm_13fx_nlzfx = DefaultValue.DefaultValueForInt;

        private string _scxm_13fx_jg = string.Empty;

        /// <summary>
        /// The last group alone uses decimal, so fractional values fit here but would be truncated
        /// if copied into the int fields of the other groups by an explicit cast.
        /// </summary>
        private decimal _scxm_sjgfx_fxl = DefaultValue.DefaultValueForDecimal;

        private decimal _scxm_sjgfx_nlzfx = DefaultValue.DefaultValueForDecimal;

        /// <summary>
        /// The last group's result stays a string even though its amounts are decimal.
        /// </summary>
        private string _scxm_sjgfx_jg = string.Empty;

        private string _ysjy = string.Empty;

        private string _jcjg = string.Empty;

        private string _jcdwid = string.Empty;

        /// <summary>
        /// Paired with jcdwid; nothing keeps the name and id in step, so both must be set together.
        /// </summary>
        private string _jdwmc = string.Empty;

        /// <summary>
        /// Person names are stored as free text, not as ids, so this class cannot join them back to
        /// an operator record.
        /// </summary>
        private string _jcr = string.Empty;

        private DateTime _jcsj = DefaultValue.DefaultValueForNullDate;

        private string _bgr = string.Empty;

        /// <summary>
        /// Like the other dates, stays at the DefaultValue constant until a caller assigns it.
        /// </summary>
        private DateTime _bgsj = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Distinct from cydwid and jcdwid; all three unit ids are independent strings.
        /// </summary>
        private string _dwid = string.Empty;

        /// <summary>
        /// Byte status with no values listed in the class; any value from 0 to 255 is accepted.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;

        /// <summary>
        /// Three audit pairs follow, each a date plus an operator name, one pair per stage named in
        /// the property comments; the class never fills them itself, so callers must stamp both
        /// halves.
        /// </summary>
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;

        private string _cjczyxm = string.Empty;

        private DateTime _xgrq = DefaultValue.DefaultValueForNullDate;

        private string _xgczyxm = string.Empty;

        /// <summary>
        /// The three audit dates are independent; setting one leaves the others and their name
        /// fields untouched.
        /// </summary>
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;

        private string _scczyxm = string.Empty;

        /// <summary>
        /// Holds an id from outside this record as a string; it is independent of ycfid, and
        /// nothing checks that they correspond.
        /// </summary>
        private string _jqid = string.Empty;

        #endregion


        #region 构造函数

        /// <summary>
        /// Empty constructor; new instances depend entirely on the field initializers for their
        /// defaults.
        /// </summary>
        public sj_ycf_csbg()
        {
        }

        #endregion


        #region 属性

        /// <summary>
        /// 时间ID
        /// </summary>
        [DataMember]
        public string sjid
        {
            set
            {
                // Stored as given; empty is allowed, so a caller checking for an absent id should
                // test for both null and empty.
                _sjid = value;
            }
            get
            {
                return _sjid;
            }
        }

        /// <summary>
        /// 测试ID
        /// </summary>
        [DataMember]
        public string csid
        {
            // Identifier strings are stored without trimming or format checks.
            set
            {
                _csid = value;
            }
            get
            {
                return _csid;
            }
        }

        /// <summary>
        /// 原产粉ID
        /// </summary>
        [DataMember]
        public string ycfid
        {
            set
            {
                _ycfid = value;
            }
            get
            {
                return _ycfid;
            }
        }

        /// <summary>
        /// 承约单位ID
        /// </summary>
        [DataMember]
        public string cydwid
        {
            set
            {
                _cydwid = value;
            }
            get
            {
                return _cydwid;
            }
        }

        /// <summary>
        /// 承约单位名称
        /// </summary>
        [DataMember]
        public string cydwmc
        {
            set
            {
                _cydwmc = value;
            }
            get
            {
                return _cydwmc;
            }
        }

        /// <summary>
        /// 承约员
        /// </summary>
        [DataMember]
        public string cyys
        {
            set
            {
                _cyys = value;
            }
            get
            {
                return _cyys;
            }
        }

        /// <summary>
        /// 承约日期
        /// </summary>
        [DataMember]
        public DateTime cyrq
        {
            // A date set here is not compared with the test or report dates.
            set
            {
                _cyrq = value;
            }
            get
            {
                return _cyrq;
            }
        }

        /// <summary>
        /// 试验员
        /// </summary>
        [DataMember]
        public string sjys
        {
            set
            {
                _sjys = value;
            }
            get
            {
                return _sjys;
            }
        }

        /// <summary>
        /// 试验时间（实际试验时间）
        /// </summary>
        [DataMember]
        public DateTime sjsj
        {
            set
            {
                _sjsj = value;
            }
            get
            {
                return _sjsj;
            }
        }

        /// <summary>
        /// 2+1分血：     （分血量）
        /// </summary>
        [DataMember]
        public int scxm_21fx_fxl
        {
            set
            {
                // Plain assignment; negative or out-of-range amounts are accepted unchanged.
                _scxm_21fx_fxl = value;
            }
            get
            {
                return _scxm_21fx_fxl;
            }
        }

        /// <summary>
        /// 2+1分血：    （保存液）
        /// </summary>
        [DataMember]
        public int scxm_21fx_nlzfx
        {
            set
            {
                _scxm_21fx_nlzfx = value;
            }
            get
            {
                return _scxm_21fx_nlzfx;
            }
        }

        /// <summary>
        /// 2+1分血： （结果：阴性，阳性，无效）
        /// </summary>
        [DataMember]
        public string scxm_21fx_jg
        {
            set
            {
                // No normalization, so null, empty and whitespace stay distinct values.
                _scxm_21fx_jg = value;
            }
            get
            {
                return _scxm_21fx_jg;
            }
        }

        /// <summary>
        /// 1+1分血：    分血量
        /// </summary>
        [DataMember]
        public int scxm_18fx_fxl
        {
            set
            {
                _scxm_18fx_fxl = value;
            }
            get
            {
                return _scxm_18fx_fxl;
            }
        }

        ///<summary>
        ///          保存液
        ///</summary>
        [DataMember]
        public int scxm_18fx_nlzfx
        {
            set
            {
                _scxm_18fx_nlzfx = value;
            }
            get
            {
                return _scxm_18fx_nlzfx;
            }
        }

        ///<summary>
        ///         结果
        ///</summary>
        [DataMember]
        public string scxm_18fx_jg
        {
            set
            {
                _scxm_18fx_jg = value;
            }
            get
            {
                return _scxm_18fx_jg;
            }
        }

        /// <summary>
        /// 1.3分血：    分血量
        /// </summary>
        [DataMember]
        public int scxm_13fx_fxl
        {
            set
            {
                _scxm_13fx_fxl = value;
            }
            get
            {
                return _scxm_13fx_fxl;
            }
        }

        ///<summary>
        ///          保存液
        ///</summary>
        [DataMember]
        public int scxm_13fx_nlzfx
        {
            set
            {
                _scxm_13fx_nlzfx = value;
            }
            get
            {
                return _scxm_13fx_nlzfx;
            }
        }

        ///<summary>
        ///         结果
        ///</summary>
        [DataMember]
        public string scxm_13fx_jg
        {
            set
            {
                _scxm_13fx_jg = value;
            }
            get
            {
                return _scxm_13fx_jg;
            }
        }

        /// <summary>
        /// 实际稀释倍数：分血量
        /// </summary>
        [DataMember]
        public decimal scxm_sjgfx_fxl
        {
            set
            {
                // Assigning an int here widens to decimal implicitly, whereas the int groups need
                // an explicit cast to take a decimal.
                _scxm_sjgfx_fxl = value;
            }
            get
            {
                return _scxm_sjgfx_fxl;
            }
        }

        ///<summary>
        ///         保存液
        ///</summary>
        [DataMember]
        public decimal scxm_sjgfx_nlzfx
        {
            set
            {
                _scxm_sjgfx_nlzfx = value;
            }
            get
            {
                return _scxm_sjgfx_nlzfx;
            }
        }

        ///<summary>
        ///        结果
        ///</summary>
        [DataMember]
        public string scxm_sjgfx_jg
        {
            set
            {
                _scxm_sjgfx_jg = value;
            }
            get
            {
                return _scxm_sjgfx_jg;
            }
        }

        /// <summary>
        /// 原始记录
        /// </summary>
        [DataMember]
        public string ysjy
        {
            set
            {
                // Free text with no length limit applied here.
                _ysjy = value;
            }
            get
            {
                return _ysjy;
            }
        }

        /// <summary>
        /// 结果(定性)
        /// </summary>
        [DataMember]
        public string jcjg
        {
            set
            {
                // Separate from the four per-group result strings; nothing derives it from them,
                // so callers must keep it consistent.
                _jcjg = value;
            }
            get
            {
                return _jcjg;
            }
        }

        /// <summary>
        /// 检测单位ID
        /// </summary>
        [DataMember]
        public string jcdwid
        {
            set
            {
                // Changing jcdwid leaves jdwmc unchanged.
                _jcdwid = value;
            }
            get
            {
                return _jcdwid;
            }
        }

        /// <summary>
        /// 检测单位(单位名称)
        /// </summary>
        [DataMember]
        public string jdwmc
        {
            set
            {
                _jdwmc = value;
            }
            get
            {
                return _jdwmc;
            }
        }

        /// <summary>
        /// 检测人
        /// </summary>
        [DataMember]
        public string jcr
        {
            set
            {
                _jcr = value;
            }
            get
            {
                return _jcr;
            }
        }

        /// <summary>
        /// 检测时间
        /// </summary>
        [DataMember]
        public DateTime jcsj
        {
            set
            {
                // Setting jcsj does not affect bgsj or any other date; ordering between the stage
                // dates is not checked.
                _jcsj = value;
            }
            get
            {
                return _jcsj;
            }
        }

        /// <summary>
        /// 报告人
        /// </summary>
        [DataMember]
        public string bgr
        {
            set
            {
                _bgr = value;
            }
            get
            {
                return _bgr;
            }
        }

        /// <summary>
        /// 报告时间
        /// </summary>
        [DataMember]
        public DateTime bgsj
        {
            set
            {
                _bgsj = value;
            }
            get
            {
                return _bgsj;
            }
        }

        /// <summary>
        /// 数据归属单位ID
        /// </summary>
        [DataMember]
        public string dwid
        {
            set
            {
                _dwid = value;
            }
            get
            {
                return _dwid;
            }
        }

        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public byte zt
        {
            set
            {
                // Any byte is stored; no transition rule between states is enforced.
                _zt = value;
            }
            get
            {
                return _zt;
            }
        }

        /// <summary>
        /// 创建日期
        /// </summary>
        [DataMember]
        public DateTime cjrq
        {
            set
            {
                // No timestamp is taken automatically; the caller passes the value, for example
                // DateTime.Now at save time.
                _cjrq = value;
            }
            get
            {
                return _cjrq;
            }
        }

        /// <summary>
        /// 操作员姓名
        /// </summary>
        [DataMember]
        public string cjczyxm
        {
            set
            {
                _cjczyxm = value;
            }
            get
            {
                return _cjczyxm;
            }
        }

        /// <summary>
        /// 修改日期
        /// </summary>
        [DataMember]
        public DateTime xgrq
        {
            set
            {
                // Must be set by the caller on each change; the class has no change tracking.
                _xgrq = value;
            }
            get
            {
                return _xgrq;
            }
        }

        /// <summary>
        /// 操作员姓名
        /// </summary>
        [DataMember]
        public string xgczyxm
        {
            set
            {
                _xgczyxm = value;
            }
            get
            {
                return _xgczyxm;
            }
        }

        /// <summary>
        /// 生成日期
        /// </summary>
        [DataMember]
        public DateTime scrq
        {
            set
            {
                _scrq = value;
            }
            get
            {
                return _scrq;
            }
        }

        /// <summary>
        /// 操作员姓名
        /// </summary>
        [DataMember]
        public string scczyxm
        {
            set
            {
                _scczyxm = value;
            }
            get
            {
                return _scczyxm;
            }
        }

        /// <summary>
        /// 外部系统中原产粉ID(HIV二次成，尿酶法胆固醇等需要外部系统检查使用)
        /// </summary>
        [DataMember]
        public string jqid
        {
            set
            {
                // Accepts any string unchanged.
                _jqid = value;
            }
            get
            {
                return _jqid;
            }
        }

        #endregion
    }
}
