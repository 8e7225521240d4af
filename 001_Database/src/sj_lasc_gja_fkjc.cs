/*
 * Holds one record as a data contract of forty private fields, thirty-seven of them strings, each
 * read and written through a [DataMember] property with no check or conversion. Most findings come
 * as a value plus a ...Note string, and the uterus, adnexa and discharge findings also carry
 * detail members, all free text. ExamDate and last_modified are the only dates and Status the only
 * Byte.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// sj_lasc_gja_fkjc实体类
    /// </summary>
    [DataContract]
    public class sj_lasc_gja_fkjc
    {
        #region Model

        /// <summary>
        /// These initializers run only for objects made with new; DataContractSerializer skips
        /// them, so any member absent from an incoming message stays null, DateTime.MinValue or 0.
        /// </summary>
        private string _yhid = string.Empty;
        private string _djid = string.Empty;
        private string _wy = string.Empty;
        private string _wy_sm = string.Empty;
        private string _yd = string.Empty;
        private string _yd_sm = string.Empty;
        private string _fmw = string.Empty;
        private string _fmw_sm = string.Empty;
        private string _zgj = string.Empty;
        private string _zgj_sm = string.Empty;
        private string _zg = string.Empty;
        private string _zg_zd = string.Empty;
        private string _zg_zw_dx = string.Empty;
        private string _zg_zw_xz = string.Empty;
        private string _zg_zw_wz = string.Empty;
        private string _zg_sm = string.Empty;
        private string _fj = string.Empty;
        private string _fj_zw_l_dx = string.Empty;
        private string _fj_zw_l_xz = string.Empty;
        private string _fj_zw_l_wz = string.Empty;
        private string _fj_zw_r_dx = string.Empty;
        private string _fj_zw_r_xz = string.Empty;
        private string _fj_zw_r_wz = string.Empty;
        private string _fj_sm = string.Empty;
        private string _fmw_qjd = string.Empty;
        private string _fmw_dc = string.Empty;
        private string _fmw_jsjmj = string.Empty;
        private string _fmw_jdnj = string.Empty;
        private string _fmw_xsxb = string.Empty;
        private string _fmw_qt = string.Empty;
        private string _lczd = string.Empty;
        private string _lczd_bz = string.Empty;
        /// <summary>
        /// DateTime cannot be null, so an unset ExamDate holds
        /// DefaultValue.DefaultValueForNullDate, and a missing-date test must compare with that
        /// constant.
        /// </summary>
        private DateTime _jcrq = DefaultValue.DefaultValueForNullDate;
        private string _jcdwid = string.Empty;
        private string _jcdwmc = string.Empty;
        private string _jcr = string.Empty;
        private string _jcrid = string.Empty;
        private string _dwid = string.Empty;
        private Byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; 

        /// <summary>
        /// 用户标识
        /// </summary>
        [DataMember]
        public string UserId
        {
            // Each getter returns the field as stored and each setter overwrites it, so a null
            // assigned to any string replaces its empty default.
            get { return _yhid; }
            set { _yhid = value; }
        }
        /// <summary>
        /// 多次检查记录标识
        /// </summary>
        [DataMember]
        public string RecordId
        {
            // UserId and RecordId share names and types with the same members in sj_lasc_bsxw,
            // sj_lasc_gja_bbjl and sj_lasc_gja_blzd, but nothing here checks that they match any
            // other object.
            get { return _djid; }
            set { _djid = value; }
        }
        /// <summary>
        /// 外阴
        /// </summary>
        [DataMember]
        public string VulvaFinding
        {
            get { return _wy; }
            set { _wy = value; }
        }
        /// <summary>
        /// 外阴说明
        /// </summary>
        [DataMember]
        public string VulvaNote
        {
            get { return _wy_sm; }
            set { _wy_sm = value; }
        }
        /// <summary>
        /// 阴道
        /// </summary>
        [DataMember]
        public string VaginaFinding
        {
            get { return _yd; }
            set { _yd = value; }
        }
        /// <summary>
        /// 阴道说明
        /// </summary>
        [DataMember]
        public string VaginaNote
        {
            get { return _yd_sm; }
            set { _yd_sm = value; }
        }
        /// <summary>
        /// DischargeFinding and DischargeNote sit here, while the detail members DischargeAmount
        /// through DischargeOther are declared near the end; all are separate strings that nothing
        /// keeps consistent.
        /// </summary>
        [DataMember]
        public string DischargeFinding
        {
            get { return _fmw; }
            set { _fmw = value; }
        }
        [DataMember]
        public string DischargeNote
        {
            get { return _fmw_sm; }
            set { _fmw_sm = value; }
        }
        [DataMember]
        public string CervixFinding
        {
            get { return _zgj; }
            set { _zgj = value; }
        }
        [DataMember]
        public string CervixNote
        {
            get { return _zgj_sm; }
            set { _zgj_sm = value; }
        }
        /// <summary>
        /// 子宫
        /// </summary>
        [DataMember]
        public string UterusFinding
        {
            get { return _zg; }
            set { _zg = value; }
        }
        /// <summary>
        /// UterusTexture, UterusSize, UterusShape and UterusPosition are strings, so a size is
        /// stored as entered text with no unit or numeric check.
        /// </summary>
        [DataMember]
        public string UterusTexture
        {
            get { return _zg_zd; }
            set { _zg_zd = value; }
        }
        [DataMember]
        public string UterusSize
        {
            get { return _zg_zw_dx; }
            set { _zg_zw_dx = value; }
        }
        [DataMember]
        public string UterusShape
        {
            get { return _zg_zw_xz; }
            set { _zg_zw_xz = value; }
        }
        [DataMember]
        public string UterusPosition
        {
            get { return _zg_zw_wz; }
            set { _zg_zw_wz = value; }
        }
        [DataMember]
        public string UterusNote
        {
            get { return _zg_sm; }
            set { _zg_sm = value; }
        }
        /// <summary>
        /// 附件
        /// </summary>
        [DataMember]
        public string AdnexaFinding
        {
            get { return _fj; }
            set { _fj = value; }
        }
        /// <summary>
        /// Left and right adnexa each have their own size, shape and position strings; setting one
        /// side never changes the other, nor AdnexaFinding.
        /// </summary>
        [DataMember]
        public string LeftAdnexaSize
        {
            get { return _fj_zw_l_dx; }
            set { _fj_zw_l_dx = value; }
        }
        [DataMember]
        public string LeftAdnexaShape
        {
            get { return _fj_zw_l_xz; }
            set { _fj_zw_l_xz = value; }
        }
        [DataMember]
        public string LeftAdnexaPosition
        {
            get { return _fj_zw_l_wz; }
            set { _fj_zw_l_wz = value; }
        }
        [DataMember]
        public string RightAdnexaSize
        {
            get { return _fj_zw_r_dx; }
            set { _fj_zw_r_dx = value; }
        }
        [DataMember]
        public string RightAdnexaShape
        {
            get { return _fj_zw_r_xz; }
            set { _fj_zw_r_xz = value; }
        }
        [DataMember]
        public string RightAdnexaPosition
        {
            get { return _fj_zw_r_wz; }
            set { _fj_zw_r_wz = value; }
        }
        [DataMember]
        public string AdnexaNote
        {
            get { return _fj_sm; }
            set { _fj_sm = value; }
        }
        /// <summary>
        /// DataContractSerializer writes members in alphabetical order of name when no Order is
        /// set, so this declaration order, with the discharge details apart from DischargeFinding,
        /// has no effect on the XML.
        /// </summary>
        [DataMember]
        public string DischargeAmount
        {
            get { return _fmw_qjd; }
            set { _fmw_qjd = value; }
        }
        [DataMember]
        public string DischargeColor
        {
            get { return _fmw_dc; }
            set { _fmw_dc = value; }
        }
        [DataMember]
        public string DischargeOdor
        {
            get { return _fmw_jsjmj; }
            set { _fmw_jsjmj = value; }
        }
        [DataMember]
        public string DischargeConsistency
        {
            get { return _fmw_jdnj; }
            set { _fmw_jdnj = value; }
        }
        [DataMember]
        public string DischargeCharacter
        {
            get { return _fmw_xsxb; }
            set { _fmw_xsxb = value; }
        }
        [DataMember]
        public string DischargeOther
        {
            get { return _fmw_qt; }
            set { _fmw_qt = value; }
        }
        /// <summary>
        /// 临床诊断
        /// </summary>
        [DataMember]
        public string ClinicalDiagnosis
        {
            // ClinicalDiagnosis and ClinicalDiagnosisNote are independent strings; neither is
            // derived from the exam findings above.
            get { return _lczd; }
            set { _lczd = value; }
        }
        [DataMember]
        public string ClinicalDiagnosisNote
        {
            get { return _lczd_bz; }
            set { _lczd_bz = value; }
        }
        [DataMember]
        public DateTime ExamDate
        {
            get { return _jcrq; }
            set { _jcrq = value; }
        }
        /// <summary>
        /// ExamUnitId and ExamUnitName are stored apart, so changing the id leaves the old name
        /// until it too is assigned.
        /// </summary>
        [DataMember]
        public string ExamUnitId
        {
            get { return _jcdwid; }
            set { _jcdwid = value; }
        }
        [DataMember]
        public string ExamUnitName
        {
            get { return _jcdwmc; }
            set { _jcdwmc = value; }
        }
        [DataMember]
        public string ExaminedBy
        {
            get { return _jcr; }
            set { _jcr = value; }
        }
        /// <summary>
        /// jcrid keeps its field name as its public and serialized name; ExaminedBy is a separate
        /// string with nothing linking the two.
        /// </summary>
        [DataMember]
        public string jcrid
        {
            get { return _jcrid; }
            set { _jcrid = value; }
        }
        /// <summary>
        /// 机构标识
        /// </summary>
        [DataMember]
        public string UnitId
        {
            // UnitId is a separate field from ExamUnitId, and no code here copies one into the
            // other.
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public Byte Status
        {
            // Status takes any Byte from 0 to 255; no value is rejected or given a meaning in this
            // class.
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// 最后修改时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            // last_modified is not refreshed when other properties change; it holds only what a
            // caller or serializer assigns.
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion Model

    }
}
