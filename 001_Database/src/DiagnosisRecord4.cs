/*
 * Holds one diagnosis-related row as a plain serializable object. Every public property reads and
 * writes its own private field with no validation, and each is marked DataMember so
 * DataContractSerializer carries it. Strings start empty, the two booleans false, and dates and
 * Status come from eroStandComm's DefaultValue constants. Those initializers apply only when the
 * object is built with new. DataContractSerializer skips constructors and field initializers, so
 * members missing from incoming data come back as null strings, DateTime.MinValue and 0.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    /// <summary>
    /// No Name or Namespace is given, so the contract name is the class name. Renaming the class or
    /// any DataMember property changes the serialized element names and breaks exchange with peers
    /// that still use the old ones.
    /// </summary>
    [DataContract]
    public class DiagnosisRecord4
    {
        string _yhid = string.Empty;
        string _sjid = string.Empty;
        string _dyb = string.Empty;
        string _dybid = string.Empty;
        string _type = string.Empty;
        /// <summary>
        /// Starts at DefaultValue.DefaultValueForNullDate rather than DateTime's own default, so
        /// code that checks for an unset OperatedAt must compare against that constant.
        /// </summary>
        DateTime _czsj = DefaultValue.DefaultValueForNullDate;
        string _czjgid = string.Empty;
        string _czjgmc = string.Empty;
        string _czr = string.Empty;
        string _czrid = string.Empty;
        string _czsm = string.Empty;
        string _js_dwid = string.Empty;
        string _js_dwmc = string.Empty;
        /// <summary>
        /// IsConfirmed and js_success are independent flags. Nothing here ties them to ConfirmedAt
        /// or ConfirmerName, so callers set each one separately.
        /// </summary>
        bool _js_qr = false;
        string _js_qrr = string.Empty;
        string _js_qrrid = string.Empty;
        DateTime _js_qrsj = DefaultValue.DefaultValueForNullDate;
        bool _js_success = false;
        string _js_sm = string.Empty;
        string _bzsm = string.Empty;
        string _dwid = string.Empty;
        byte _zt = DefaultValue.DefaultValueForByte;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        public DiagnosisRecord4()
        {
        }
        /// <summary>
        /// Setters store whatever is passed, null included, so the empty-string initializers keep
        /// values non-null only until a caller assigns otherwise.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string EventId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        [DataMember]
        public string CatalogName
        {
            get { return _dyb; }
            set { _dyb = value; }
        }
        /// <summary>
        /// The property name is used as the DataMember name, so this lowercase spelling is what
        /// appears on the wire, as with czrid, js_dwid, js_qrrid, js_success and last_modified.
        /// </summary>
        [DataMember]
        public string dybid
        {
            get { return _dybid; }
            set { _dybid = value; }
        }
        [DataMember]
        public string DiagnosisType
        {
            get { return _type; }
            set { _type = value; }
        }
        [DataMember]
        public DateTime OperatedAt
        {
            get { return _czsj; }
            set { _czsj = value; }
        }
        [DataMember]
        public string OperatorUnitId
        {
            get { return _czjgid; }
            set { _czjgid = value; }
        }
        [DataMember]
        public string OperatorUnitName
        {
            get { return _czjgmc; }
            set { _czjgmc = value; }
        }
        [DataMember]
        public string OperatorName
        {
            get { return _czr; }
            set { _czr = value; }
        }
        [DataMember]
        public string czrid
        {
            get { return _czrid; }
            set { _czrid = value; }
        }
        [DataMember]
        public string OperationNote
        {
            get { return _czsm; }
            set { _czsm = value; }
        }
        [DataMember]
        public string js_dwid
        {
            get { return _js_dwid; }
            set { _js_dwid = value; }
        }
        [DataMember]
        public string ReceiverUnitName
        {
            get { return _js_dwmc; }
            set { _js_dwmc = value; }
        }
        [DataMember]
        public bool IsConfirmed
        {
            get { return _js_qr; }
            set { _js_qr = value; }
        }
        [DataMember]
        public string ConfirmerName
        {
            get { return _js_qrr; }
            set { _js_qrr = value; }
        }
        [DataMember]
        public string js_qrrid
        {
            get { return _js_qrrid; }
            set { _js_qrrid = value; }
        }
        [DataMember]
        public DateTime ConfirmedAt
        {
            get { return _js_qrsj; }
            set { _js_qrsj = value; }
        }
        [DataMember]
        public bool js_success
        {
            get { return _js_success; }
            set { _js_success = value; }
        }
        [DataMember]
        public string TransferNote
        {
            get { return _js_sm; }
            set { _js_sm = value; }
        }
        [DataMember]
        public string Remarks
        {
            get { return _bzsm; }
            set { _bzsm = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// Stored as a byte, so any value from 0 to 255 is accepted; no set of allowed codes is
        /// checked here.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
