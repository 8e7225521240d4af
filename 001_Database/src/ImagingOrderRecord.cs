/*
 * Serializable holder for one imaging result entry: each DataMember property reads and writes a
 * private field, with no checks or derived values. ExecutorName and ExecutedAt sit beside
 * ReviewerName and ReviewedAt. Nothing enforces that review follows execution, so either group may
 * be filled alone. Dates start at DefaultValue.DefaultValueForNullDate and SequenceNo at
 * DefaultValue.DefaultValueForInt, but only for objects built with new, because
 * DataContractSerializer does not run initializers.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    /// <summary>
    /// No DataMember sets Order, so members are serialized in alphabetical order of their names.
    /// DataContractSerializer expects that order when reading, so both ends must share the same
    /// property names.
    /// </summary>
    [DataContract]
    public class ImagingOrderRecord
    {
        string _yhid = string.Empty;
        string _yxid = string.Empty;
        string _yzid = string.Empty;
        string _jzid = string.Empty;
        string _jcbw = string.Empty;
        string _yxlr = string.Empty;
        string _yxjl = string.Empty;
        string _zxysid = string.Empty;
        string _zxys = string.Empty;
        DateTime _zxsj = DefaultValue.DefaultValueForNullDate;
        string _shysid = string.Empty;
        string _shys = string.Empty;
        DateTime _shsj = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Starts at DefaultValue.DefaultValueForInt, not 0, so an unset position holds whatever
        /// that constant is; code sorting by SequenceNo has to allow for it.
        /// </summary>
        int _xh = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// HasImages is only a stored flag. It is not computed from any ImagingOrderImage entries
        /// and must be set by the caller.
        /// </summary>
        bool _img = false;
        /// <summary>
        /// ResultType and ImagingResult are free text, like ImagingReport and ImagingConclusion; no
        /// field is derived from another.
        /// </summary>
        string _jglx = string.Empty;
        string _yxjg = string.Empty;
        string _yqmc = string.Empty;
        string _dwid = string.Empty;
        byte _zt = DefaultValue.DefaultValueForByte;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        public ImagingOrderRecord()
        {
        }
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string ImagingId
        {
            get { return _yxid; }
            set { _yxid = value; }
        }
        [DataMember]
        public string OrderId
        {
            get { return _yzid; }
            set { _yzid = value; }
        }
        [DataMember]
        public string MedicalRecordId
        {
            get { return _jzid; }
            set { _jzid = value; }
        }
        [DataMember]
        public string BodyPart
        {
            get { return _jcbw; }
            set { _jcbw = value; }
        }
        [DataMember]
        public string ImagingReport
        {
            get { return _yxlr; }
            set { _yxlr = value; }
        }
        [DataMember]
        public string ImagingConclusion
        {
            get { return _yxjl; }
            set { _yxjl = value; }
        }
        [DataMember]
        public string zxysid
        {
            get { return _zxysid; }
            set { _zxysid = value; }
        }
        [DataMember]
        public string ExecutorName
        {
            get { return _zxys; }
            set { _zxys = value; }
        }
        [DataMember]
        public DateTime ExecutedAt
        {
            get { return _zxsj; }
            set { _zxsj = value; }
        }
        [DataMember]
        public string shysid
        {
            get { return _shysid; }
            set { _shysid = value; }
        }
        [DataMember]
        public string ReviewerName
        {
            get { return _shys; }
            set { _shys = value; }
        }
        [DataMember]
        public DateTime ReviewedAt
        {
            get { return _shsj; }
            set { _shsj = value; }
        }
        [DataMember]
        public int SequenceNo
        {
            get { return _xh; }
            set { _xh = value; }
        }
        [DataMember]
        public bool HasImages
        {
            get { return _img; }
            set { _img = value; }
        }
        [DataMember]
        public string ResultType
        {
            get { return _jglx; }
            set { _jglx = value; }
        }
        [DataMember]
        public string ImagingResult
        {
            get { return _yxjg; }
            set { _yxjg = value; }
        }
        [DataMember]
        public string InstrumentName
        {
            get { return _yqmc; }
            set { _yqmc = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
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
