/*
 * Holds one scoring entry as a data contract of byte scores plus identifying strings. Each private
 * field is exposed only through a [DataMember] property that reads or writes it unchanged. Nothing
 * in the class adds up, bounds or cross-checks the scores, so callers compute and store every
 * total themselves. Instances are tied to other records only by the string ids they carry, such as
 * ExamId.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class HealthCheckScores
    {
        /// <summary>
        /// Empty; defaults come from the field initializers, which DataContractSerializer does not
        /// run when it deserializes.
        /// </summary>
        public HealthCheckScores()
        {

        }
        /// <summary>
        /// 用户自己的id
        /// </summary>
        string _yhid = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        string _pfid = string.Empty;
        [DataMember]
        public string ScoreId
        {
            get { return _pfid; }
            set { _pfid = value; }
        }
        string _etid = string.Empty;
        [DataMember]
        public string ExamId
        {
            get { return _etid; }
            set { _etid = value; }
        }
        /// <summary>
        /// Held as a byte, not a DateTime, so it carries a small number from 0 to 255 rather than a
        /// timestamp.
        /// </summary>
        byte _pfsj = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte ScoreTime
        {
            get { return _pfsj; }
            set { _pfsj = value; }
        }
        byte _xl = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte MentalScore
        {
            get { return _xl; }
            set { _xl = value; }
        }
        /// <summary>
        /// 呼吸
        /// </summary>
        byte _hx = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte RespiratoryScore
        {
            get { return _hx; }
            set { _hx = value; }
        }
        byte _fy = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte NutritionScore
        {
            get { return _fy; }
            set { _fy = value; }
        }
        byte _zl = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte TreatmentScore
        {
            get { return _zl; }
            set { _zl = value; }
        }
        byte _pf = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Not derived from the four scores above; it is whatever the caller assigns. Scores of 2,
        /// 2, 1 and 2 do not produce 7 here unless 7 is set explicitly.
        /// </summary>
        [DataMember]
        public byte TotalScore
        {
            get { return _pf; }
            set { _pf = value; }
        }
        /// <summary>
        /// 总分
        /// </summary>
        byte _zf = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// A second stored total, independent of TotalScore; nothing keeps the two equal.
        /// </summary>
        [DataMember]
        public byte CompositeScore
        {
            get { return _zf; }
            set { _zf = value; }
        }
        /// <summary>
        /// 评价人
        /// </summary>
        string _pfr = string.Empty;
        [DataMember]
        public string Scorer
        {
            get { return _pfr; }
            set { _pfr = value; }
        }
        /// <summary>
        /// 评价人的id
        /// </summary>
        string _pfrid = string.Empty;
        /// <summary>
        /// Keeps the raw name pfrid, so that is also its serialized member name.
        /// </summary>
        [DataMember]
        public string pfrid
        {
            get { return _pfrid; }
            set { _pfrid = value; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Byte status from 0 to 255, starting at DefaultValue.DefaultValueForByte.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// 当前记录单位id
        /// </summary>
        string _dwid = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// 最后更新时间
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Not touched by any setter, so it reflects only what the caller last wrote.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
