/*
 * Carries one log entry as a WCF data contract. After the shared log metadata come the subject's
 * date, type, code and unit, its inspector and phone, and a permit count. The receiving side
 * follows: unit, staff, received flag, time, status and notes. Every property is a get/set over a
 * private field marked [DataMember], with no validation or derived values. DataContractSerializer
 * writes them under their exact names, in alphabetical order because no Order is set.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class rz_sj_xsesc_xkds
    {
        /// <summary>
        /// new runs the field initializers below. DataContractSerializer skips both this
        /// constructor and those initializers, so members missing from the payload come back as
        /// null, false, zero or DateTime.MinValue instead of these defaults.
        /// </summary>
        public rz_sj_xsesc_xkds()
        {
        }
        
        string _LogId = string.Empty;
        [DataMember]
        public string LogId
        {
            get { return _LogId; }
            set { _LogId = value; }
        }

        string _OperatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _OperatorId; }
            set { _OperatorId = value; }
        }

        string _OperatorName = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _OperatorName; }
            set { _OperatorName = value; }
        }

        DateTime _LogDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime LogDate
        {
            get { return _LogDate; }
            set { _LogDate = value; }
        }

        string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }

        string _LogRemark = string.Empty;
        [DataMember]
        public string LogRemark
        {
            get { return _LogRemark; }
            set { _LogRemark = value; }
        }

        string _UserId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _UserId; }
            set { _UserId = value; }
        }

        string _SubjectId = string.Empty;
        [DataMember]
        public string SubjectId
        {
            get { return _SubjectId; }
            set { _SubjectId = value; }
        }

        /// <summary>
        /// SubjectDate cannot be null, so an unset date holds DefaultValue.DefaultValueForNullDate.
        /// Checks for a missing date must compare against that constant.
        /// </summary>
        DateTime _SubjectDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime SubjectDate
        {
            get { return _SubjectDate; }
            set { _SubjectDate = value; }
        }

        string _SubjectType = string.Empty;
        [DataMember]
        public string SubjectType
        {
            get { return _SubjectType; }
            set { _SubjectType = value; }
        }

        /// <summary>
        /// ds_dwid and SubjectUnitName are stored separately, and neither setter updates the other.
        /// ds_ysid further down relates in the same way to SubjectInspector.
        /// </summary>
        string _ds_dwid = string.Empty;
        [DataMember]
        public string ds_dwid
        {
            get { return _ds_dwid; }
            set { _ds_dwid = value; }
        }

        string _SubjectUnitName = string.Empty;
        [DataMember]
        public string SubjectUnitName
        {
            get { return _SubjectUnitName; }
            set { _SubjectUnitName = value; }
        }

        string _SubjectInspector = string.Empty;
        [DataMember]
        public string SubjectInspector
        {
            get { return _SubjectInspector; }
            set { _SubjectInspector = value; }
        }

        string _ds_ysid = string.Empty;
        [DataMember]
        public string ds_ysid
        {
            get { return _ds_ysid; }
            set { _ds_ysid = value; }
        }

        string _SubjectInspectorPhone = string.Empty;
        [DataMember]
        public string SubjectInspectorPhone
        {
            get { return _SubjectInspectorPhone; }
            set { _SubjectInspectorPhone = value; }
        }

        /// <summary>
        /// Any int is accepted, including zero and negatives. Nothing compares this count with
        /// other records.
        /// </summary>
        int _SubjectPermitCount = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SubjectPermitCount
        {
            get { return _SubjectPermitCount; }
            set { _SubjectPermitCount = value; }
        }

        string _SubjectCode = string.Empty;
        [DataMember]
        public string SubjectCode
        {
            get { return _SubjectCode; }
            set { _SubjectCode = value; }
        }

        string _js_dwid = string.Empty;
        [DataMember]
        public string js_dwid
        {
            get { return _js_dwid; }
            set { _js_dwid = value; }
        }

        string _ReceiverUnitName = string.Empty;
        [DataMember]
        public string ReceiverUnitName
        {
            get { return _ReceiverUnitName; }
            set { _ReceiverUnitName = value; }
        }

        /// <summary>
        /// Received does not drive ReceivedTime, ReceiverStaff or js_status. Each of those changes
        /// only through its own setter, so their values can disagree.
        /// </summary>
        Boolean _Received = false;
        [DataMember]
        public Boolean Received
        {
            get { return _Received; }
            set { _Received = value; }
        }

        string _ReceiverStaff = string.Empty;
        [DataMember]
        public string ReceiverStaff
        {
            get { return _ReceiverStaff; }
            set { _ReceiverStaff = value; }
        }

        string _js_ysid = string.Empty;
        [DataMember]
        public string js_ysid
        {
            get { return _js_ysid; }
            set { _js_ysid = value; }
        }

        DateTime _ReceivedTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ReceivedTime
        {
            get { return _ReceivedTime; }
            set { _ReceivedTime = value; }
        }

        /// <summary>
        /// js_status is a separate string from status at the top of the class, and changing one
        /// never alters the other.
        /// </summary>
        string _js_status = string.Empty;
        [DataMember]
        public string js_status
        {
            get { return _js_status; }
            set { _js_status = value; }
        }

        string _ReceiveNote = string.Empty;
        [DataMember]
        public string ReceiveNote
        {
            get { return _ReceiveNote; }
            set { _ReceiveNote = value; }
        }

        /// <summary>
        /// Note, ReceiveNote and LogRemark are three distinct text fields, each kept only as
        /// assigned.
        /// </summary>
        string _Note = string.Empty;
        [DataMember]
        public string Note
        {
            get { return _Note; }
            set { _Note = value; }
        }

        string _UnitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _UnitId; }
            set { _UnitId = value; }
        }

        /// <summary>
        /// A byte, so State holds 0 to 255, and every value in that range is stored.
        /// </summary>
        byte _State = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _State; }
            set { _State = value; }
        }

        /// <summary>
        /// last_modified changes only when assigned. No other setter here updates it.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
