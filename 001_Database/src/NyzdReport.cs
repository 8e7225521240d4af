/*
 * Holds one report record as serializable values, with no validation or derived state. The
 * category-specific part starts with ItemType and a Nutrition triple (Nutrition, NutritionBase,
 * NutritionOther). Four value/Other pairs follow: reporter role, cause, processing course and
 * control measure. Every property maps one-to-one onto a private field. A data-contract serializer
 * reads and writes every [DataMember] property by its name, so the property names define the
 * exchanged layout.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only [DataMember] properties cross the serializer. The private fields behind them are never
    /// written directly.
    /// </summary>
    [DataContract]
    public class NyzdReport
    {
        /// <summary>
        /// A new object gets empty strings and DefaultValue dates and status from the field
        /// initializers. A data-contract deserializer skips them, so absent members stay null,
        /// default(DateTime) or 0.
        /// </summary>
        public NyzdReport()
        { }
        #region PrivateMember
        private string  _sjid=string.Empty;
        private string  _zbid=string.Empty;
        private string  _nyzd_zdlx=string.Empty;
        /// <summary>
        /// Nutrition, NutritionBase and NutritionOther are three unrelated fields. Setting one
        /// never changes the others.
        /// </summary>
        private string  _nyzd_yfny=string.Empty;
        private string  _nyzd_yfny_jz=string.Empty;
        private string  _nyzd_yfny_qt=string.Empty;
        private string  _nyzd_zbys=string.Empty;
        private string  _nyzd_zbys_qt=string.Empty;
        private string  _nyzd_fsyy=string.Empty;
        private string  _nyzd_fsyy_qt=string.Empty;
        private string  _nyzd_clgc=string.Empty;
        private string  _nyzd_clgc_qt=string.Empty;
        private string  _nyzd_kzcs=string.Empty;
        private string  _nyzd_kzcs_qt=string.Empty;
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
        /// ItemType is a free string. Any value, including null, is stored unchanged.
        /// </summary>
        [DataMember]
        public string ItemType
        {
            get { return this._nyzd_zdlx; }
            set { this._nyzd_zdlx = value; }
        }
        [DataMember]
        public string Nutrition
        {
            get { return this._nyzd_yfny; }
            set { this._nyzd_yfny = value; }
        }
        [DataMember]
        public string NutritionBase
        {
            get { return this._nyzd_yfny_jz; }
            set { this._nyzd_yfny_jz = value; }
        }
        [DataMember]
        public string NutritionOther
        {
            get { return this._nyzd_yfny_qt; }
            set { this._nyzd_yfny_qt = value; }
        }
        /// <summary>
        /// Changing ReporterRole leaves ReporterRoleOther untouched, and vice versa.
        /// </summary>
        [DataMember]
        public string ReporterRole
        {
            get { return this._nyzd_zbys; }
            set { this._nyzd_zbys = value; }
        }
        [DataMember]
        public string ReporterRoleOther
        {
            get { return this._nyzd_zbys_qt; }
            set { this._nyzd_zbys_qt = value; }
        }
        [DataMember]
        public string Cause
        {
            get { return this._nyzd_fsyy; }
            set { this._nyzd_fsyy = value; }
        }
        [DataMember]
        public string CauseOther
        {
            get { return this._nyzd_fsyy_qt; }
            set { this._nyzd_fsyy_qt = value; }
        }
        [DataMember]
        public string ProcessingCourse
        {
            get { return this._nyzd_clgc; }
            set { this._nyzd_clgc = value; }
        }
        [DataMember]
        public string ProcessingOther
        {
            get { return this._nyzd_clgc_qt; }
            set { this._nyzd_clgc_qt = value; }
        }
        [DataMember]
        public string ControlMeasure
        {
            get { return this._nyzd_kzcs; }
            set { this._nyzd_kzcs = value; }
        }
        [DataMember]
        public string ControlMeasureOther
        {
            get { return this._nyzd_kzcs_qt; }
            set { this._nyzd_kzcs_qt = value; }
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
        /// <summary>
        /// UpdatedDate is set only through this setter. Nothing here stamps it when other
        /// properties change, and last_modified is a separate field.
        /// </summary>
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
        [DataMember]
        public System.DateTime last_modified
        {
            get { return this._last_modified; }
            set { this._last_modified = value; }
        }
        /// <summary>
        /// Status is a byte starting at DefaultValue.DefaultValueForByte. Values 0 to 255 are
        /// stored without any check against a fixed set.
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
