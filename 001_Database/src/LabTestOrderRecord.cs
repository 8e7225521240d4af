/*
 * Serializable header for one lab report, keyed by ReportId together with OrderId and
 * MedicalRecordId, the same identifiers each LabTestOrderItem carries. All properties are
 * pass-throughs over private fields, so the class holds data without rules. The execution fields
 * (ExecutorName, ExecutedAt) and review fields (ReviewerName, ReviewedAt) form separate groups,
 * and nothing orders them. Objects built by DataContractSerializer skip the initializers, so unset
 * dates on them read as DateTime.MinValue rather than DefaultValue.DefaultValueForNullDate.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    [DataContract]
    public class LabTestOrderRecord
    {
        string _yhid = string.Empty;
        string _hyid = string.Empty;
        string _yzid = string.Empty;
        string _jzid = string.Empty;
        string _zxysid = string.Empty;
        string _zxys = string.Empty;
        /// <summary>
        /// Both dates start at DefaultValue.DefaultValueForNullDate. A test for a missing execution
        /// or review time has to compare against that constant, and also against DateTime.MinValue
        /// for deserialized objects.
        /// </summary>
        DateTime _zxsj = DefaultValue.DefaultValueForNullDate;
        string _shysid = string.Empty;
        string _shys = string.Empty;
        DateTime _shsj = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// LabResult is a single string for the whole report, separate from the per-item Result on
        /// LabTestOrderItem; neither is built from the other.
        /// </summary>
        string _hyjg = string.Empty;
        string _jglx = string.Empty;
        string _yqmc = string.Empty;
        string _dwid = string.Empty;
        byte _zt = DefaultValue.DefaultValueForByte;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        public LabTestOrderRecord()
        {
        }
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string ReportId
        {
            get { return _hyid; }
            set { _hyid = value; }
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
        public string LabResult
        {
            get { return _hyjg; }
            set { _hyjg = value; }
        }
        [DataMember]
        public string ResultType
        {
            get { return _jglx; }
            set { _jglx = value; }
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
        /// <summary>
        /// Any byte from 0 to 255 is accepted; no allowed codes are listed or checked.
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
