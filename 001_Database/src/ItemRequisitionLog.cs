/*
 * Represents one record with requesting and receiving sides, each with its own unit, person, date
 * and remarks, as DataContract properties that only store and return values. Requesting fields use
 * an sq_ prefix and receiving fields a js_ prefix in the private names and in several property
 * names, and those lowercase property names are the serialized names. Nothing links the received
 * flag to its date or the requested quantity to anything else; callers set each member themselves.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// Members carry no Order, so DataContractSerializer writes them in ordinal alphabetical order
    /// of name, not declaration order; uppercase names such as LogId sort before lowercase ones
    /// such as js_dwid.
    /// </summary>
    [DataContract]
    public class ItemRequisitionLog
    {

        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sqid = string.Empty;
        private string _mkid = string.Empty;
        private string _wzid = string.Empty;
        private string _wzmc = string.Empty;
        private DateTime _sqrq = DefaultValue.DefaultValueForNullDate;
        private string _sq_lx = string.Empty;
        /// <summary>
        /// The quantity is an int with no range check, so zero or negative values are stored as
        /// given; its start value comes from DefaultValue.DefaultValueForInt.
        /// </summary>
        private int _sq_sl = DefaultValue.DefaultValueForInt;
        private string _sq_dwid = string.Empty;
        private string _sq_dwmc = string.Empty;
        private string _sq_ryid = string.Empty;
        private string _sq_xm = string.Empty;
        private string _sq_yy = string.Empty;
        private string _js_dwid = string.Empty;
        private string _js_dwmc = string.Empty;
        /// <summary>
        /// _js starts false and is separate from _js_rq, so an object can report a received date
        /// while the flag is still false.
        /// </summary>
        private bool _js = false;
        private DateTime _js_rq = DefaultValue.DefaultValueForNullDate;
        private string _js_ryid = string.Empty;
        private string _js_xm = string.Empty;
        private string _js_state = string.Empty;
        private string _js_sm = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Only code creating objects directly goes through this constructor; deserialization
        /// bypasses it and its field initializers.
        /// </summary>
        public ItemRequisitionLog() { }

        [DataMember]
        public string LogId
        {
            set { _rzid = value; }
            get { return _rzid; }
        }


        [DataMember]
        public string OperatorId
        {
            set { _czyid = value; }
            get { return _czyid; }
        }


        [DataMember]
        public string OperatorName
        {
            set { _czyxm = value; }
            get { return _czyxm; }
        }


        [DataMember]
        public DateTime LogDate
        {
            set { _rq = value; }
            get { return _rq; }
        }


        [DataMember]
        public string status
        {
            set { _status = value; }
            get { return _status; }
        }


        [DataMember]
        public string LogRemark
        {
            set { _rzbz = value; }
            get { return _rzbz; }
        }


        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }


        [DataMember]
        public string RequisitionId
        {
            set { _sqid = value; }
            get { return _sqid; }
        }


        [DataMember]
        public string ModuleId
        {
            set { _mkid = value; }
            get { return _mkid; }
        }


        [DataMember]
        public string MaterialId
        {
            set { _wzid = value; }
            get { return _wzid; }
        }


        [DataMember]
        public string MaterialName
        {
            set { _wzmc = value; }
            get { return _wzmc; }
        }


        [DataMember]
        public DateTime RequisitionDate
        {
            set { _sqrq = value; }
            get { return _sqrq; }
        }


        [DataMember]
        public string RequisitionType
        {
            set { _sq_lx = value; }
            get { return _sq_lx; }
        }


        [DataMember]
        public int RequestedQuantity
        {
            set { _sq_sl = value; }
            get { return _sq_sl; }
        }


        /// <summary>
        /// sq_dwid and sq_ryid keep their prefixed lowercase names, which are also their member
        /// names in serialized data, unlike the neighbouring RequesterUnitName and RequesterName.
        /// </summary>
        [DataMember]
        public string sq_dwid
        {
            set { _sq_dwid = value; }
            get { return _sq_dwid; }
        }


        [DataMember]
        public string RequesterUnitName
        {
            set { _sq_dwmc = value; }
            get { return _sq_dwmc; }
        }


        [DataMember]
        public string sq_ryid
        {
            set { _sq_ryid = value; }
            get { return _sq_ryid; }
        }


        [DataMember]
        public string RequesterName
        {
            set { _sq_xm = value; }
            get { return _sq_xm; }
        }


        [DataMember]
        public string RequisitionReason
        {
            set { _sq_yy = value; }
            get { return _sq_yy; }
        }


        /// <summary>
        /// js_dwid mirrors sq_dwid for the receiving side; the two unit ids are independent and may
        /// be equal or both empty.
        /// </summary>
        [DataMember]
        public string js_dwid
        {
            set { _js_dwid = value; }
            get { return _js_dwid; }
        }


        [DataMember]
        public string ReceivingUnitName
        {
            set { _js_dwmc = value; }
            get { return _js_dwmc; }
        }


        [DataMember]
        public bool ReceivedFlag
        {
            set { _js = value; }
            get { return _js; }
        }


        [DataMember]
        public DateTime ReceivedDate
        {
            set { _js_rq = value; }
            get { return _js_rq; }
        }


        [DataMember]
        public string js_ryid
        {
            set { _js_ryid = value; }
            get { return _js_ryid; }
        }


        [DataMember]
        public string ReceiverName
        {
            set { _js_xm = value; }
            get { return _js_xm; }
        }


        /// <summary>
        /// js_state is a free string beside the ReceivedFlag bool; neither is derived from the
        /// other.
        /// </summary>
        [DataMember]
        public string js_state
        {
            set { _js_state = value; }
            get { return _js_state; }
        }


        [DataMember]
        public string ReceiptRemark
        {
            set { _js_sm = value; }
            get { return _js_sm; }
        }


        [DataMember]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }


        /// <summary>
        /// A fresh instance holds DefaultValue.DefaultValueForByte here, while a deserialized one
        /// missing this member holds 0.
        /// </summary>
        [DataMember]
        public byte RecordState
        {
            set { _zt = value; }
            get { return _zt; }
        }


        /// <summary>
        /// last_modified is assigned only by callers; the class never refreshes it when other
        /// properties change.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
    }
}
