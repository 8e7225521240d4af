/*
 * Holds one report record as a flat set of values that a data-contract serializer reads and
 * writes. Each public property is a plain get/set over one private field, with no validation,
 * conversion or cross-field check. Callers fill the properties directly, and the serializer copies
 * every [DataMember] property by name. The trailing block is identical in HjwsReport, MyjzReport
 * and NyzdReport: updated, created and submitted id/name/date, then PrintTable, dybid,
 * last_modified and Status. The four classes share no base type or interface, so code that handles
 * that block can match them only by member name.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only [DataMember] members are serialized, so the private fields travel only through their
    /// properties. No Name or Order is given, so the contract takes the class name and a namespace
    /// built from Database. Members are written in ordinal name order, which puts the lowercase
    /// dybid and last_modified after every capitalized property.
    /// </summary>
    [DataContract]
    public class FsxReport
    {
        /// <summary>
        /// Field initializers run before this empty body, so a new report starts with empty strings
        /// and the DefaultValue dates and byte. A data-contract deserializer skips both this
        /// constructor and those initializers. A member missing from incoming data therefore comes
        /// back as null, default(DateTime) or 0.
        /// </summary>
        public FsxReport()
        { }
        #region PrivateMember
        private string  _sjid=string.Empty;
        private string  _zbid=string.Empty;
        private string  _fsx_sjlb=string.Empty;
        private string  _fsx_hss=string.Empty;
        private string  _fsx_fsyhd=string.Empty;
        private string  _fsx_jtjldl=string.Empty;
        private string  _fsx_zdszjl=string.Empty;
        private string  _fsx_zjss=string.Empty;
        private string  _fsx_zrdw=string.Empty;
        private string  _fsx_qt=string.Empty;
        private string  _fsx_fsyy=string.Empty;
        private string  _fsx_fsyy_qt=string.Empty;
        private string  _fsx_clgc=string.Empty;
        private string  _fsx_clgc_qt=string.Empty;
        private string  _fsx_kzcs=string.Empty;
        private string  _fsx_kzcs_qt=string.Empty;
        private string  _gxczyid=string.Empty;
        private string  _gxczyxm=string.Empty;
        /// <summary>
        /// DateTime cannot hold null, so an unset date holds DefaultValue.DefaultValueForNullDate.
        /// A test for an unset date has to compare with that same constant.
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
        /// <summary>
        /// Status is a byte, so only 0 to 255 fit. Nothing here restricts which of those values are
        /// stored.
        /// </summary>
        private byte _zt=DefaultValue.DefaultValueForByte;
        #endregion

        #region PublicMember
        /// <summary>
        /// The serialized name is the property name EventId, not _sjid. Renaming a property breaks
        /// data written under the old name unless a DataMember Name keeps it.
        /// </summary>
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
        public string EventType
        {
            get { return this._fsx_sjlb; }
            set { this._fsx_sjlb = value; }
        }
        [DataMember]
        public string Hazard
        {
            get { return this._fsx_hss; }
            set { this._fsx_hss = value; }
        }
        [DataMember]
        public string OccurrenceSite
        {
            get { return this._fsx_fsyhd; }
            set { this._fsx_fsyhd = value; }
        }
        [DataMember]
        public string TransportMode
        {
            get { return this._fsx_jtjldl; }
            set { this._fsx_jtjldl = value; }
        }
        [DataMember]
        public string ReportingSource
        {
            get { return this._fsx_zdszjl; }
            set { this._fsx_zdszjl = value; }
        }
        [DataMember]
        public string FacilityType
        {
            get { return this._fsx_zjss; }
            set { this._fsx_zjss = value; }
        }
        [DataMember]
        public string ResponsibleUnit
        {
            get { return this._fsx_zrdw; }
            set { this._fsx_zrdw = value; }
        }
        /// <summary>
        /// OtherInfo stands alone. Cause, ProcessingCourse and ControlMeasure below each have a
        /// separate Other companion instead.
        /// </summary>
        [DataMember]
        public string OtherInfo
        {
            get { return this._fsx_qt; }
            set { this._fsx_qt = value; }
        }
        /// <summary>
        /// Cause and CauseOther are independent. Setting Cause never clears or fills CauseOther,
        /// and a null assignment is stored as given.
        /// </summary>
        [DataMember]
        public string Cause
        {
            get { return this._fsx_fsyy; }
            set { this._fsx_fsyy = value; }
        }
        [DataMember]
        public string CauseOther
        {
            get { return this._fsx_fsyy_qt; }
            set { this._fsx_fsyy_qt = value; }
        }
        [DataMember]
        public string ProcessingCourse
        {
            get { return this._fsx_clgc; }
            set { this._fsx_clgc = value; }
        }
        [DataMember]
        public string ProcessingOther
        {
            get { return this._fsx_clgc_qt; }
            set { this._fsx_clgc_qt = value; }
        }
        [DataMember]
        public string ControlMeasure
        {
            get { return this._fsx_kzcs; }
            set { this._fsx_kzcs = value; }
        }
        [DataMember]
        public string ControlMeasureOther
        {
            get { return this._fsx_kzcs_qt; }
            set { this._fsx_kzcs_qt = value; }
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
