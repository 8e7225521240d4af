/*
 * Holds one report record as serializable values, with no logic beyond field access. Four
 * value/Other pairs (reporter role, cause, processing course, control measure) are followed by a
 * DateTime RecordDate and two free-text date strings. The usual id/name/date audit block comes
 * last. Every property is a direct get/set over one field. A data-contract serializer moves every
 * [DataMember] property in both directions by name, so the property names form the exchanged
 * shape.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The contract name is MyjzReport. With no Order given, members serialize in ordinal name
    /// order rather than declaration order.
    /// </summary>
    [DataContract]
    public class MyjzReport
    {
        /// <summary>
        /// The empty body relies on the field initializers. A data-contract deserializer runs
        /// neither, leaving absent strings null and absent dates at default(DateTime).
        /// </summary>
        public MyjzReport()
        { }
        #region PrivateMember
        private string  _sjid=string.Empty;
        private string  _zbid=string.Empty;
        private string  _myjz_zbys=string.Empty;
        private string  _myjz_zbys_qt=string.Empty;
        private string  _myjz_fsyy=string.Empty;
        private string  _myjz_fsyy_qt=string.Empty;
        private string  _myjz_clgc=string.Empty;
        private string  _myjz_clgc_qt=string.Empty;
        private string  _myjz_kzcs=string.Empty;
        private string  _myjz_kzcs_qt=string.Empty;
        /// <summary>
        /// RecordDate is a DateTime, while RecordDateStartText and RecordDateEndText are plain
        /// strings. The three are stored apart, and the text is never parsed into or derived from
        /// the date.
        /// </summary>
        private DateTime _myjz_jzrq=DefaultValue.DefaultValueForNullDate;
        private string  _myjz_jzrq_s=string.Empty;
        private string  _myjz_jzrq_f=string.Empty;
        private string  _gxczyid=string.Empty;
        private string  _gxczyxm=string.Empty;
        private DateTime _gxrq=DefaultValue.DefaultValueForNullDate;
        private string  _cjczyid=string.Empty;
        private string  _cjczyxm=string.Empty;
        private DateTime _cjrq=DefaultValue.DefaultValueForNullDate;
        private string  _scczyid=string.Empty;
        private string  _scczyxm=string.Empty;
        private DateTime _scrq=DefaultValue.DefaultValueForNullDate;
        private string  _dyb=string.Empty;
        private string  _dybid=string.Empty;
        private System.DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
        private byte _zt=DefaultValue.DefaultValueForByte;
        #endregion

        #region PublicMember
        [DataMember]
        public string EventId
        {
            get { return this._sjid; }
            set { this._sjid = value; }
        }
        [DataMember]
        public string IndicatorId
        {
            get { return this._zbid; }
            set { this._zbid = value; }
        }
        /// <summary>
        /// ReporterRole and ReporterRoleOther are independent. Setting one never touches the other.
        /// </summary>
        [DataMember]
        public string ReporterRole
        {
            get { return this._myjz_zbys; }
            set { this._myjz_zbys = value; }
        }
        [DataMember]
        public string ReporterRoleOther
        {
            get { return this._myjz_zbys_qt; }
            set { this._myjz_zbys_qt = value; }
        }
        [DataMember]
        public string Cause
        {
            get { return this._myjz_fsyy; }
            set { this._myjz_fsyy = value; }
        }
        [DataMember]
        public string CauseOther
        {
            get { return this._myjz_fsyy_qt; }
            set { this._myjz_fsyy_qt = value; }
        }
        [DataMember]
        public string ProcessingCourse
        {
            get { return this._myjz_clgc; }
            set { this._myjz_clgc = value; }
        }
        [DataMember]
        public string ProcessingOther
        {
            get { return this._myjz_clgc_qt; }
            set { this._myjz_clgc_qt = value; }
        }
        [DataMember]
        public string ControlMeasure
        {
            get { return this._myjz_kzcs; }
            set { this._myjz_kzcs = value; }
        }
        [DataMember]
        public string ControlMeasureOther
        {
            get { return this._myjz_kzcs_qt; }
            set { this._myjz_kzcs_qt = value; }
        }
        /// <summary>
        /// An unset RecordDate returns DefaultValue.DefaultValueForNullDate after construction but
        /// default(DateTime) after deserializing data that lacks it. A check for no date has to
        /// allow for both.
        /// </summary>
        [DataMember]
        public DateTime RecordDate
        {
            get { return this._myjz_jzrq; }
            set { this._myjz_jzrq = value; }
        }
        [DataMember]
        public string RecordDateStartText
        {
            get { return this._myjz_jzrq_s; }
            set { this._myjz_jzrq_s = value; }
        }
        [DataMember]
        public string RecordDateEndText
        {
            get { return this._myjz_jzrq_f; }
            set { this._myjz_jzrq_f = value; }
        }
        [DataMember]
        public string UpdatedById
        {
            get { return this._gxczyid; }
            set { this._gxczyid = value; }
        }
        [DataMember]
        public string UpdatedByName
        {
            get { return this._gxczyxm; }
            set { this._gxczyxm = value; }
        }
        [DataMember]
        public DateTime UpdatedDate
        {
            get { return this._gxrq; }
            set { this._gxrq = value; }
        }
        [DataMember]
        public string CreatedById
        {
            get { return this._cjczyid; }
            set { this._cjczyid = value; }
        }
        [DataMember]
        public string CreatedByName
        {
            get { return this._cjczyxm; }
            set { this._cjczyxm = value; }
        }
        [DataMember]
        public DateTime CreatedDate
        {
            get { return this._cjrq; }
            set { this._cjrq = value; }
        }
        [DataMember]
        public string SubmittedById
        {
            get { return this._scczyid; }
            set { this._scczyid = value; }
        }
        [DataMember]
        public string SubmittedByName
        {
            get { return this._scczyxm; }
            set { this._scczyxm = value; }
        }
        [DataMember]
        public DateTime SubmittedDate
        {
            get { return this._scrq; }
            set { this._scrq = value; }
        }
        [DataMember]
        public string PrintTable
        {
            get { return this._dyb; }
            set { this._dyb = value; }
        }
        [DataMember]
        public string dybid
        {
            get { return this._dybid; }
            set { this._dybid = value; }
        }
        /// <summary>
        /// last_modified is separate from UpdatedDate. Neither setter changes the other, so a
        /// caller that edits the record sets each itself.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get { return this._last_modified; }
            set { this._last_modified = value; }
        }
        /// <summary>
        /// Status accepts any byte from 0 to 255. Its starting value is
        /// DefaultValue.DefaultValueForByte.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return this._zt; }
            set { this._zt = value; }
        }
        #endregion
    }
}
