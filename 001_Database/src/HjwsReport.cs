/*
 * Holds one report record as serializable values, with no behaviour beyond storing and returning
 * them. The category-specific part is EnvironmentCategory and ResponsibleUnit, followed by six
 * value/Other pairs: reporter role, cause, harmful factor, exposure environment, processing course
 * and control measure. Each property reads and writes one private field directly. A caller sets
 * what it has, and a data-contract serializer copies every [DataMember] property by name. Any rule
 * linking a value to its Other companion has to live outside the class.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Each report class has its own contract name, here HjwsReport. An HjwsReport payload
    /// therefore is not read as another report type, even where member names such as Cause or
    /// Status coincide.
    /// </summary>
    [DataContract]
    public class HjwsReport
    {
        /// <summary>
        /// Construction leaves strings empty and the dates and Status at their DefaultValue
        /// constants. A deserialized object bypasses this, so absent members are null strings,
        /// default(DateTime) and 0.
        /// </summary>
        public HjwsReport()
        { }
        #region PrivateMember
        /// <summary>
        /// EventId and IndicatorId are ordinary settable strings. Nothing checks them for empty,
        /// null or duplicate values.
        /// </summary>
        private string  _sjid=string.Empty;
        private string  _zbid=string.Empty;
        private string  _hjws_lb=string.Empty;
        private string  _hjws_zrdw=string.Empty;
        private string  _hjws_zbys=string.Empty;
        private string  _hjws_zbys_qt=string.Empty;
        private string  _hjws_fsyy=string.Empty;
        private string  _hjws_fsyy_qt=string.Empty;
        private string  _hjws_yfwrw=string.Empty;
        private string  _hjws_yfwrw_qt=string.Empty;
        private string  _hjws_wrhj=string.Empty;
        private string  _hjws_wrhj_qt=string.Empty;
        private string  _hjws_clgc=string.Empty;
        private string  _hjws_clgc_qt=string.Empty;
        private string  _hjws_kzcs=string.Empty;
        private string  _hjws_kzcs_qt=string.Empty;
        private string  _gxczyid=string.Empty;
        private string  _gxczyxm=string.Empty;
        /// <summary>
        /// A DateTime cannot be null, so an unset date is marked by
        /// DefaultValue.DefaultValueForNullDate rather than by a null.
        /// </summary>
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
        [DataMember]
        public string EnvironmentCategory
        {
            get { return this._hjws_lb; }
            set { this._hjws_lb = value; }
        }
        [DataMember]
        public string ResponsibleUnit
        {
            get { return this._hjws_zrdw; }
            set { this._hjws_zrdw = value; }
        }
        /// <summary>
        /// ReporterRole and ReporterRoleOther sit on separate fields. Assigning one leaves the
        /// other exactly as it was.
        /// </summary>
        [DataMember]
        public string ReporterRole
        {
            get { return this._hjws_zbys; }
            set { this._hjws_zbys = value; }
        }
        [DataMember]
        public string ReporterRoleOther
        {
            get { return this._hjws_zbys_qt; }
            set { this._hjws_zbys_qt = value; }
        }
        [DataMember]
        public string Cause
        {
            get { return this._hjws_fsyy; }
            set { this._hjws_fsyy = value; }
        }
        [DataMember]
        public string CauseOther
        {
            get { return this._hjws_fsyy_qt; }
            set { this._hjws_fsyy_qt = value; }
        }
        [DataMember]
        public string HarmfulFactor
        {
            get { return this._hjws_yfwrw; }
            set { this._hjws_yfwrw = value; }
        }
        [DataMember]
        public string HarmfulFactorOther
        {
            get { return this._hjws_yfwrw_qt; }
            set { this._hjws_yfwrw_qt = value; }
        }
        [DataMember]
        public string ExposureEnvironment
        {
            get { return this._hjws_wrhj; }
            set { this._hjws_wrhj = value; }
        }
        [DataMember]
        public string ExposureEnvironmentOther
        {
            get { return this._hjws_wrhj_qt; }
            set { this._hjws_wrhj_qt = value; }
        }
        [DataMember]
        public string ProcessingCourse
        {
            get { return this._hjws_clgc; }
            set { this._hjws_clgc = value; }
        }
        [DataMember]
        public string ProcessingOther
        {
            get { return this._hjws_clgc_qt; }
            set { this._hjws_clgc_qt = value; }
        }
        [DataMember]
        public string ControlMeasure
        {
            get { return this._hjws_kzcs; }
            set { this._hjws_kzcs = value; }
        }
        [DataMember]
        public string ControlMeasureOther
        {
            get { return this._hjws_kzcs_qt; }
            set { this._hjws_kzcs_qt = value; }
        }
        /// <summary>
        /// The updated, created and submitted groups each keep id, name and date in three separate
        /// fields. Nothing ties a name to its id or stamps the date when either changes.
        /// </summary>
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
        /// <summary>
        /// dybid and last_modified keep their lowercase spelling on the wire. Incoming data has to
        /// match it exactly, because element names are compared case-sensitively.
        /// </summary>
        [DataMember]
        public string dybid
        {
            get { return this._dybid; }
            set { this._dybid = value; }
        }
        [DataMember]
        public System.DateTime last_modified
        {
            get { return this._last_modified; }
            set { this._last_modified = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return this._zt; }
            set { this._zt = value; }
        }
        #endregion
    }
}
