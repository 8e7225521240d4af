/*
 * Carries one record as a data contract of twelve private fields, each exposed unchanged through a
 * [DataMember] property, with DiagnosisDate and last_modified as the only dates and Status as the
 * only Byte.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// sj_lasc_gja_blzd实体类
    /// </summary>
    [DataContract]
    public class sj_lasc_gja_blzd
    {
        #region Model

        private string _yhid = string.Empty;
        private string _djid = string.Empty;
        private string _blzd = string.Empty;
        private string _blzd_mx = string.Empty;
        /// <summary>
        /// An unset DiagnosisDate holds DefaultValue.DefaultValueForNullDate, since DateTime cannot
        /// be null; a check for a missing date must compare with that constant.
        /// </summary>
        private DateTime _zdrq = DefaultValue.DefaultValueForNullDate;
        private string _zdr = string.Empty;
        private string _zdrid = string.Empty;
        private string _zdjgid = string.Empty;
        private string _zdjgmc = string.Empty;
        private string _dwid = string.Empty;
        private Byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; 
        /// <summary>
        /// 用户标识
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        /// <summary>
        /// 多次检查记录标识
        /// </summary>
        [DataMember]
        public string RecordId
        {
            get { return _djid; }
            set { _djid = value; }
        }
        /// <summary>
        /// 病理诊断
        /// </summary>
        [DataMember]
        public string DiagnosisCode
        {
            // DiagnosisCode and DiagnosisDetail are separate strings; setting one never changes
            // the other.
            get { return _blzd; }
            set { _blzd = value; }
        }
        /// <summary>
        /// 病理诊断明细
        /// </summary>
        [DataMember]
        public string DiagnosisDetail
        {
            get { return _blzd_mx; }
            set { _blzd_mx = value; }
        }
        [DataMember]
        public DateTime DiagnosisDate
        {
            get { return _zdrq; }
            set { _zdrq = value; }
        }
        [DataMember]
        public string DiagnosedBy
        {
            get { return _zdr; }
            set { _zdr = value; }
        }
        /// <summary>
        /// zdrid keeps its field name as its public and serialized name; DiagnosedBy is a separate
        /// string with nothing tying the two together.
        /// </summary>
        [DataMember]
        public string zdrid
        {
            get { return _zdrid; }
            set { _zdrid = value; }
        }
        /// <summary>
        /// The institution id and name are stored independently, so a changed id leaves the old
        /// name in place until it is assigned too.
        /// </summary>
        [DataMember]
        public string DiagnosingInstitutionId
        {
            get { return _zdjgid; }
            set { _zdjgid = value; }
        }
        [DataMember]
        public string DiagnosingInstitutionName
        {
            get { return _zdjgmc; }
            set { _zdjgmc = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public Byte Status
        {
            // Status accepts any Byte from 0 to 255 without checks.
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// 最后修改时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            // last_modified changes only when assigned; no other setter updates it.
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion Model

    }
}
