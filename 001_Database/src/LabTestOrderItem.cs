/*
 * Serializable holder for one test line item, carrying the same ReportId, MedicalRecordId and
 * OrderId identifiers as LabTestOrderRecord. Properties are plain pass-throughs with no checks.
 * Result, ReferenceRange, Unit, Evaluation and ReferenceFlag are all strings, so nothing is parsed
 * or compared here. A Result of 5.2 and a ReferenceRange of 3.9-6.1 are stored as two texts, and
 * any judgement about them is whatever the caller puts in Evaluation or ReferenceFlag.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    [DataContract]
    public class LabTestOrderItem
    {
        string _yhid = string.Empty;
        string _sjid = string.Empty;
        string _hyid = string.Empty;
        string _jzid = string.Empty;
        string _yzid = string.Empty;
        string _xmmc = string.Empty;
        string _ywsx = string.Empty;
        string _jg = string.Empty;
        string _pj = string.Empty;
        string _dw = string.Empty;
        string _ckbz = string.Empty;
        string _bz = string.Empty;
        /// <summary>
        /// SequenceNo is the only integer. It starts at DefaultValue.DefaultValueForInt, and
        /// nothing here keeps it unique among items that share a ReportId.
        /// </summary>
        int _xh = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Declared before _dwid, unlike in the sibling classes. Field order has no effect, because
        /// the serialized order comes from the alphabetical DataMember property names.
        /// </summary>
        byte _zt = DefaultValue.DefaultValueForByte;
        string _dwid = string.Empty;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        public LabTestOrderItem()
        {
        }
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
        public string ReportId
        {
            get { return _hyid; }
            set { _hyid = value; }
        }
        [DataMember]
        public string MedicalRecordId
        {
            get { return _jzid; }
            set { _jzid = value; }
        }
        [DataMember]
        public string OrderId
        {
            get { return _yzid; }
            set { _yzid = value; }
        }
        [DataMember]
        public string ItemName
        {
            get { return _xmmc; }
            set { _xmmc = value; }
        }
        [DataMember]
        public string ReferenceRange
        {
            get { return _ywsx; }
            set { _ywsx = value; }
        }
        [DataMember]
        public string Result
        {
            get { return _jg; }
            set { _jg = value; }
        }
        [DataMember]
        public string Evaluation
        {
            get { return _pj; }
            set { _pj = value; }
        }
        [DataMember]
        public string Unit
        {
            get { return _dw; }
            set { _dw = value; }
        }
        [DataMember]
        public string ReferenceFlag
        {
            get { return _ckbz; }
            set { _ckbz = value; }
        }
        [DataMember]
        public string Note
        {
            get { return _bz; }
            set { _bz = value; }
        }
        [DataMember]
        public int SequenceNo
        {
            get { return _xh; }
            set { _xh = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// No setter here updates last_modified, so callers must stamp it themselves when other
        /// properties change.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
