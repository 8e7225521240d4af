/*
 * Carries one record as a data-contract object: each private field has a starting value and is
 * read and written only through a [DataMember] property with no checks or side effects. It refers
 * to its parent by a string ParentId and keeps StartAge/EndAge, StartLevel/EndLevel and
 * StartDate/EndDate as separate members. It ends with the same unit, version, status and creation
 * members as AnalysisStandard. Nothing here keeps a start value at or below its end value.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// When no Order is given, DataContractSerializer writes data members in ordinal alphabetical
    /// order. ApplyInfo therefore comes first and VersionDate last, not in declaration order.
    /// </summary>
    [DataContract]
    public class AnalysisTarget
    {
        /// <summary>
        /// A new instance gets the field initializers' values, but DataContractSerializer skips
        /// both the initializers and this constructor. Members absent from the payload are left
        /// null, 0 or DateTime.MinValue.
        /// </summary>
        public AnalysisTarget()
        { }
        #region Model
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _Csmc = string.Empty;
        private string _Xh = string.Empty;
        /// <summary>
        /// The age and level fields are short, so they hold -32768 to 32767. An int such as 40000
        /// must be cast by the caller and, unchecked, is stored as -25536.
        /// </summary>
        private short _Qsnl = DefaultValue.DefaultValueForInt16;
        private short _Qsyl = DefaultValue.DefaultValueForInt16;
        private short _Zznl = DefaultValue.DefaultValueForInt16;
        private short _Zzyl = DefaultValue.DefaultValueForInt16;
        private string _Xb = string.Empty;
        private DateTime _Qsrq = DefaultValue.DefaultValueForNullDate;
        private DateTime _Zzrq = DefaultValue.DefaultValueForNullDate;
        private string _Sqxx = string.Empty;
        private string _Ry = string.Empty;
        private string _Cxmc = string.Empty;
        private string _Sp = string.Empty;
        /// <summary>
        /// The only bool member starts false rather than from a DefaultValue constant.
        /// </summary>
        private bool _Dy = false;
        private string _dwid = string.Empty;
        private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public string UserId
        {
            // Setters store whatever they are given, including null for strings, so the
            // string.Empty start no longer holds once a caller assigns null.
            set { _yhid = value; }
            get { return _yhid; }
        }
        [DataMember]
        public string ParentId
        {
            set { _sjid = value; }
            get { return _sjid; }
        }
        [DataMember]
        public string TargetName
        {
            set { _Csmc = value; }
            get { return _Csmc; }
        }
        [DataMember]
        public string SerialNo
        {
            set { _Xh = value; }
            get { return _Xh; }
        }
        [DataMember]
        public short StartAge
        {
            set { _Qsnl = value; }
            get { return _Qsnl; }
        }
        [DataMember]
        public short StartLevel
        {
            set { _Qsyl = value; }
            get { return _Qsyl; }
        }
        [DataMember]
        public short EndAge
        {
            set { _Zznl = value; }
            get { return _Zznl; }
        }
        [DataMember]
        public short EndLevel
        {
            set { _Zzyl = value; }
            get { return _Zzyl; }
        }
        [DataMember]
        public string Gender
        {
            set { _Xb = value; }
            get { return _Xb; }
        }
        [DataMember]
        public DateTime StartDate
        {
            // On a new object, an unset StartDate or EndDate equals
            // DefaultValue.DefaultValueForNullDate. After DataContractSerializer fills it from a
            // payload without that member, it equals DateTime.MinValue.
            set { _Qsrq = value; }
            get { return _Qsrq; }
        }
        [DataMember]
        public DateTime EndDate
        {
            set { _Zzrq = value; }
            get { return _Zzrq; }
        }
        [DataMember]
        public string ApplyInfo
        {
            set { _Sqxx = value; }
            get { return _Sqxx; }
        }
        [DataMember]
        public string Personnel
        {
            set { _Ry = value; }
            get { return _Ry; }
        }
        [DataMember]
        public string ReportName
        {
            set { _Cxmc = value; }
            get { return _Cxmc; }
        }
        [DataMember]
        public string Approval
        {
            set { _Sp = value; }
            get { return _Sp; }
        }
        [DataMember]
        public bool IsPrinted
        {
            set { _Dy = value; }
            get { return _Dy; }
        }
        [DataMember]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        [DataMember]
        public DateTime VersionDate
        {
            set { _bbh = value; }
            get { return _bbh; }
        }
        [DataMember]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }
        [DataMember]
        public DateTime CreatedDate
        {
            set { _cjrq = value; }
            get { return _cjrq; }
        }
        [DataMember]
        public string CreatedById
        {
            set { _cjczyid = value; }
            get { return _cjczyid; }
        }
        [DataMember]
        public string CreatedByName
        {
            set { _cjczyxm = value; }
            get { return _cjczyxm; }
        }
        [DataMember]
        public DateTime UpdatedDate
        {
            set { _gxrq = value; }
            get { return _gxrq; }
        }
        #endregion Model
    }
}
