/*
 * Holds a second record keyed by yhid and ycfid, with test results stored as strings and matching
 * bool flags. It is a DataContract whose members are all pass-through DataMember properties over
 * private fields. Strings start empty, bools start false, and the byte and DateTime fields start
 * at DefaultValue constants. No property validates, converts or cross-checks what it stores.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Members are serialized by property name, in alphabetical order, and none is marked required.
    /// A missing member deserializes to its runtime default, because field initializers do not run
    /// during DataContractSerializer deserialization.
    /// </summary>
    [DataContract]
    public class sj_ycf_jbqk_extend
    {
        #region Model

        private string _yhid = string.Empty;

        private string _ycfid = string.Empty;

        private string _ar_grid = string.Empty;

        /// <summary>
        /// This flag is independent of the sbsc_ detail fields below. Setting it to false does not
        /// clear the dates, units or results already stored.
        /// </summary>
        private bool _sbsc = false;

        /// <summary>
        /// A date that was never set keeps the DefaultValue date. When it is missing from
        /// serialized data it becomes DateTime.MinValue instead.
        /// </summary>
        private DateTime _sbsc_scrq = DefaultValue.DefaultValueForNullDate;

        private string _sbsc_scdwid = string.Empty;

        private string _sbsc_scdwmc = string.Empty;

        private string _sbsc_hiv_jg = string.Empty;

        /// <summary>
        /// Stored separately from the string result in sbsc_hiv_jg. Nothing here derives one from
        /// the other, and the TP and hepatitis B flags work the same way.
        /// </summary>
        private bool _sbsc_hiv_yxqz = false;

        private string _sbsc_tp_jg = string.Empty;

        private bool _sbsc_tp_yxqz = false;

        private string _sbsc_hbsag = string.Empty;

        private string _sbsc_hbsab = string.Empty;

        private string _sbsc_hbeag = string.Empty;

        private string _sbsc_hbeab = string.Empty;

        private string _sbsc_hbcab = string.Empty;

        private bool _sbsc_yg_yxqz = false;

        private string _bz = string.Empty;

        /// <summary>
        /// Any byte value is accepted, and no state transitions are defined in this class.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;

        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string yhid
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        [DataMember]
        public string ycfid
        {
            set { _ycfid = value; }
            get { return _ycfid; }
        }
        /// <summary>
        /// 个人唯一号
        /// </summary>
        [DataMember]
        public string ar_grid
        {
            set { _ar_grid = value; }
            get { return _ar_grid; }
        }
        [DataMember]
        public bool sbsc
        {
            set { _sbsc = value; }
            get { return _sbsc; }
        }
        /// <summary>
        /// 时间
        /// </summary>
        [DataMember]
        public DateTime sbsc_scrq
        {
            set { _sbsc_scrq = value; }
            get { return _sbsc_scrq; }
        }
        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember]
        public string sbsc_scdwid
        {
            set { _sbsc_scdwid = value; }
            get { return _sbsc_scdwid; }
        }
        /// <summary>
        /// 单位
        /// </summary>
        [DataMember]
        public string sbsc_scdwmc
        {
            set { _sbsc_scdwmc = value; }
            get { return _sbsc_scdwmc; }
        }
        /// <summary>
        /// HIV结果
        /// </summary>
        [DataMember]
        public string sbsc_hiv_jg
        {
            set { _sbsc_hiv_jg = value; }
            get { return _sbsc_hiv_jg; }
        }
        [DataMember]
        public bool sbsc_hiv_yxqz
        {
            set { _sbsc_hiv_yxqz = value; }
            get { return _sbsc_hiv_yxqz; }
        }
        /// <summary>
        /// 结果
        /// </summary>
        [DataMember]
        public string sbsc_tp_jg
        {
            set { _sbsc_tp_jg = value; }
            get { return _sbsc_tp_jg; }
        }
        [DataMember]
        public bool sbsc_tp_yxqz
        {
            set { _sbsc_tp_yxqz = value; }
            get { return _sbsc_tp_yxqz; }
        }
        /// <summary>
        /// 乙肝表面抗原
        /// </summary>
        [DataMember]
        public string sbsc_hbsag
        {
            set { _sbsc_hbsag = value; }
            get { return _sbsc_hbsag; }
        }
        /// <summary>
        /// 乙肝表面抗体
        /// </summary>
        [DataMember]
        public string sbsc_hbsab
        {
            set { _sbsc_hbsab = value; }
            get { return _sbsc_hbsab; }
        }
        /// <summary>
        /// 乙肝e抗原
        /// </summary>
        [DataMember]
        public string sbsc_hbeag
        {
            set { _sbsc_hbeag = value; }
            get { return _sbsc_hbeag; }
        }
        /// <summary>
        /// 乙肝e抗体
        /// </summary>
        [DataMember]
        public string sbsc_hbeab
        {
            set { _sbsc_hbeab = value; }
            get { return _sbsc_hbeab; }
        }
        /// <summary>
        /// 乙肝核心抗体
        /// </summary>
        [DataMember]
        public string sbsc_hbcab
        {
            set { _sbsc_hbcab = value; }
            get { return _sbsc_hbcab; }
        }
        [DataMember]
        public bool sbsc_yg_yxqz
        {
            set { _sbsc_yg_yxqz = value; }
            get { return _sbsc_yg_yxqz; }
        }
        /// <summary>
        /// 备注
        /// </summary>
        [DataMember]
        public string bz
        {
            set { _bz = value; }
            get { return _bz; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public byte zt
        {
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// 上次保存时的时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            // Only changes when a caller assigns it; editing other properties leaves the stored
            // time as it was.
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model

    }
}
