/*
 * Holds one dated check record as a data contract: forty-one private fields, each exposed through
 * a [DataMember] property with a plain getter and setter, so DataContractSerializer reads and
 * writes every value unchanged. Two decimal values sit beside nine string fields with the sc_, tz_
 * and sgtz_ prefixes, and no member computes one from another. A group of jkda_ fields ties the
 * record to the health file, and created, updated and deleted stamps sit beside them; the class
 * itself fills none of these.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Deserialization does not run the field initializers below, so members absent from a payload
    /// stay at null, 0, false or DateTime.MinValue.
    /// </summary>
    [DataContract]
    public class VisitRecord3
    {
        private string _yhid = string.Empty;
        private string _tjid = string.Empty;
        private string _etid = string.Empty;
        private DateTime _tjrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Age is a byte (0 to 255) while _yl is an int. A wider value must be cast by the caller,
        /// and an unchecked cast of 300 to byte stores 44.
        /// </summary>
        private byte _nl = DefaultValue.DefaultValueForByte;
        private int _yl = DefaultValue.DefaultValueForInt;
        private string _sznl = string.Empty;
        private string _tjdwid = string.Empty;
        private string _tjdwmc = string.Empty;
        private string _tjys = string.Empty;
        /// <summary>
        /// _sc and _tz are decimals, unlike the prefixed string fields below. No conversion,
        /// rounding or recalculation links them in this class.
        /// </summary>
        private decimal _sc = DefaultValue.DefaultValueForDecimal;
        private decimal _tz = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Three strings per prefix, suffixed 1, 2 and 6. All nine start as string.Empty and stay
        /// independent of the decimals above.
        /// </summary>
        private string _sc_lcpj1 = string.Empty;
        private string _sc_lcpj2 = string.Empty;
        private string _sc_lcpj6 = string.Empty;
        private string _tz_lcpj1 = string.Empty;
        private string _tz_lcpj2 = string.Empty;
        private string _tz_lcpj6 = string.Empty;
        private string _sgtz_lcpj1 = string.Empty;
        private string _sgtz_lcpj2 = string.Empty;
        private string _sgtz_lcpj6 = string.Empty;
        private string _tgfypj = string.Empty;
        private string _gwys = string.Empty;
        /// <summary>
        /// Int16 seeded from DefaultValue.DefaultValueForInt16, range -32768 to 32767; an unchecked
        /// cast of 40000 stores -25536.
        /// </summary>
        private short _xss = DefaultValue.DefaultValueForInt16;
        private string _xss_pj = string.Empty;
        /// <summary>
        /// _jkda_gf through _jkda_gfid form the health-file group described on their properties.
        /// Nothing here requires them to be set together, so the flag can be true while the other
        /// fields remain empty.
        /// </summary>
        private bool _jkda_gf = false;
        private byte _jkda_sx = DefaultValue.DefaultValueForByte;
        private string _jkda_sdmc = string.Empty;
        private string _jkda_sd = string.Empty;
        private string _jkda_gfid = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The three date and name pairs are independent stamps; setting a name never fills its
        /// date, nor the reverse.
        /// </summary>
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        private string _cjczyxm = string.Empty;
        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        private string _gxczyxm = string.Empty;
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        private string _scczyxm = string.Empty;
        private string _ybj = string.Empty;
        private decimal _sl_zuo = DefaultValue.DefaultValueForDecimal;
        private decimal _sl_you = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// 用户id(分库键)
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        /// <summary>
        /// 记录唯一标识
        /// </summary>
        [DataMember]
        public string CheckId
        {
            get { return _tjid; }
            set { _tjid = value; }
        }
        /// <summary>
        /// No DataMember in this class sets a Name, so each serialized element takes the property
        /// name. Renaming EntryId or any other property changes the contract seen by peers.
        /// </summary>
        [DataMember]
        public string EntryId
        {
            get { return _etid; }
            set { _etid = value; }
        }
        /// <summary>
        /// 测定日期
        /// </summary>
        [DataMember]
        public DateTime CheckDate
        {
            get { return _tjrq; }
            set { _tjrq = value; }
        }
        [DataMember]
        public byte Age
        {
            get { return _nl; }
            set { _nl = value; }
        }
        [DataMember]
        public int Quantity
        {
            get { return _yl; }
            set { _yl = value; }
        }
        [DataMember]
        public string Category
        {
            get { return _sznl; }
            set { _sznl = value; }
        }
        [DataMember]
        public string CheckUnitId
        {
            get { return _tjdwid; }
            set { _tjdwid = value; }
        }
        [DataMember]
        public string CheckUnitName
        {
            get { return _tjdwmc; }
            set { _tjdwmc = value; }
        }
        [DataMember]
        public string Examiner
        {
            get { return _tjys; }
            set { _tjys = value; }
        }
        [DataMember]
        public decimal ValueA
        {
            get { return _sc; }
            set { _sc = value; }
        }
        [DataMember]
        public decimal ValueB
        {
            get { return _tz; }
            set { _tz = value; }
        }
        [DataMember]
        public string MeasureAvg1
        {
            get { return _sc_lcpj1; }
            set { _sc_lcpj1 = value; }
        }
        [DataMember]
        public string MeasureAvg2
        {
            get { return _sc_lcpj2; }
            set { _sc_lcpj2 = value; }
        }
        [DataMember]
        public string MeasureAvg6
        {
            get { return _sc_lcpj6; }
            set { _sc_lcpj6 = value; }
        }
        [DataMember]
        public string ValueAvg1
        {
            get { return _tz_lcpj1; }
            set { _tz_lcpj1 = value; }
        }
        [DataMember]
        public string ValueAvg2
        {
            get { return _tz_lcpj2; }
            set { _tz_lcpj2 = value; }
        }
        [DataMember]
        public string ValueAvg6
        {
            get { return _tz_lcpj6; }
            set { _tz_lcpj6 = value; }
        }
        [DataMember]
        public string RawValueAvg1
        {
            get { return _sgtz_lcpj1; }
            set { _sgtz_lcpj1 = value; }
        }
        [DataMember]
        public string RawValueAvg2
        {
            get { return _sgtz_lcpj2; }
            set { _sgtz_lcpj2 = value; }
        }
        [DataMember]
        public string RawValueAvg6
        {
            get { return _sgtz_lcpj6; }
            set { _sgtz_lcpj6 = value; }
        }
        [DataMember]
        public string ExtraAverage
        {
            get { return _tgfypj; }
            set { _tgfypj = value; }
        }
        [DataMember]
        public string Doctor
        {
            get { return _gwys; }
            set { _gwys = value; }
        }
        [DataMember]
        public short Sequence
        {
            get { return _xss; }
            set { _xss = value; }
        }
        [DataMember]
        public string SequenceAverage
        {
            get { return _xss_pj; }
            set { _xss_pj = value; }
        }
        /// <summary>
        /// 是否把数据更新到健康档案
        /// </summary>
        [DataMember]
        public bool HasFileFlag
        {
            get { return _jkda_gf; }
            set { _jkda_gf = value; }
        }
        /// <summary>
        /// 健康档案的场景（哪个时间段的数据）
        /// </summary>
        [DataMember]
        public byte FileType
        {
            get { return _jkda_sx; }
            set { _jkda_sx = value; }
        }
        /// <summary>
        /// 场景的名称
        /// </summary>
        [DataMember]
        public string FileSealedName
        {
            get { return _jkda_sdmc; }
            set { _jkda_sdmc = value; }
        }
        /// <summary>
        /// 场景的时点
        /// </summary>
        [DataMember]
        public string FileSealed
        {
            get { return _jkda_sd; }
            set { _jkda_sd = value; }
        }
        /// <summary>
        /// 指向刷新至健康档案的时间段数据
        /// </summary>
        [DataMember]
        public string jkda_gfid
        {
            get { return _jkda_gfid; }
            set { _jkda_gfid = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// Status is a byte with no link to DeleteDate or DeletedBy, so setting one leaves the
        /// others as they were.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _cjrq; }
            set { _cjrq = value; }
        }
        [DataMember]
        public string CreatedBy
        {
            get { return _cjczyxm; }
            set { _cjczyxm = value; }
        }
        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _gxrq; }
            set { _gxrq = value; }
        }
        [DataMember]
        public string UpdatedBy
        {
            get { return _gxczyxm; }
            set { _gxczyxm = value; }
        }
        [DataMember]
        public DateTime DeleteDate
        {
            get { return _scrq; }
            set { _scrq = value; }
        }
        [DataMember]
        public string DeletedBy
        {
            get { return _scczyxm; }
            set { _scczyxm = value; }
        }
        /// <summary>
        /// PeriodCode is a plain string with no format check.
        /// </summary>
        [DataMember]
        public string PeriodCode
        {
            get { return _ybj; }
            set { _ybj = value; }
        }
        /// <summary>
        /// LeftCount and RightCount are decimals, so fractional values are kept exactly as
        /// assigned, with no rounding here.
        /// </summary>
        [DataMember]
        public decimal LeftCount
        {
            get { return _sl_zuo; }
            set { _sl_zuo = value; }
        }
        [DataMember]
        public decimal RightCount
        {
            get { return _sl_you; }
            set { _sl_you = value; }
        }
    }
}
