/*
 * Carries one record made of three groups of person, time and text members (the report, review and
 * inspection groups), plus two banks of boolean flags, each paired with a free-text Other member.
 * All members are [DataMember] properties over private fields that start at false, string.Empty or
 * a DefaultValue constant, and the setters store any value without checks. The class keeps no
 * rules between members: setting Reviewed or Inspected does not fill ReviewTime or InspectionTime,
 * so callers must set related members together. Its first seven and last three members match the
 * other log classes here, which share no base type.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{

    [DataContract]
    public class ReportReviewInspectionLog
    {
        /// <summary>
        /// DataContractSerializer builds instances without this constructor or the field
        /// initializers. For the bool members this makes no difference, because a missing bool
        /// comes out false anyway. Missing strings, however, come out null rather than
        /// string.Empty, and missing dates come out DateTime.MinValue rather than the DefaultValue
        /// constant.
        /// </summary>
        public ReportReviewInspectionLog()
        {
        }


        private string _recordId = string.Empty;
        [DataMember]
        public string RecordId
        {
            get { return _recordId; }
            set { _recordId = value; }
        }


        private string _operatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }


        private string _operatorName = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }


        private DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RecordDate
        {
            get { return _recordDate; }
            set { _recordDate = value; }
        }


        private string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }


        private string _recordRemark = string.Empty;
        [DataMember]
        public string RecordRemark
        {
            get { return _recordRemark; }
            set { _recordRemark = value; }
        }


        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }


        private string _projectId = string.Empty;
        [DataMember]
        public string ProjectId
        {
            get { return _projectId; }
            set { _projectId = value; }
        }


        private string _warehouseId = string.Empty;
        [DataMember]
        public string WarehouseId
        {
            get { return _warehouseId; }
            set { _warehouseId = value; }
        }


        /// <summary>
        /// ReportTime, Reporter and sbrid are stored independently. Setting one leaves the others
        /// at whatever they held.
        /// </summary>
        private DateTime _reportTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ReportTime
        {
            get { return _reportTime; }
            set { _reportTime = value; }
        }


        private string _reporter = string.Empty;
        [DataMember]
        public string Reporter
        {
            get { return _reporter; }
            set { _reporter = value; }
        }


        /// <summary>
        /// sbrid keeps its lowercase name on the wire. Because members without an Order are written
        /// in ordinal order, jc_ryid, last_modified, sbrid, shrid and status come after every
        /// capitalized member.
        /// </summary>
        private string _sbrid = string.Empty;
        [DataMember]
        public string sbrid
        {
            get { return _sbrid; }
            set { _sbrid = value; }
        }


        /// <summary>
        /// The nine ReportCondition flags are independent bools, so any of their 512 combinations,
        /// including all false, can be stored. Nothing here makes them exclusive.
        /// </summary>
        private bool _reportConditionPlan = false;
        [DataMember]
        public bool ReportConditionPlan
        {
            get { return _reportConditionPlan; }
            set { _reportConditionPlan = value; }
        }


        private bool _reportConditionHm = false;
        [DataMember]
        public bool ReportConditionHm
        {
            get { return _reportConditionHm; }
            set { _reportConditionHm = value; }
        }


        private bool _reportConditionGgnsj = false;
        [DataMember]
        public bool ReportConditionGgnsj
        {
            get { return _reportConditionGgnsj; }
            set { _reportConditionGgnsj = value; }
        }


        private bool _reportConditionXlsj = false;
        [DataMember]
        public bool ReportConditionXlsj
        {
            get { return _reportConditionXlsj; }
            set { _reportConditionXlsj = value; }
        }


        private bool _reportConditionHxsj = false;
        [DataMember]
        public bool ReportConditionHxsj
        {
            get { return _reportConditionHxsj; }
            set { _reportConditionHxsj = value; }
        }


        private bool _reportConditionPt = false;
        [DataMember]
        public bool ReportConditionPt
        {
            get { return _reportConditionPt; }
            set { _reportConditionPt = value; }
        }


        private bool _reportConditionGwjt = false;
        [DataMember]
        public bool ReportConditionGwjt
        {
            get { return _reportConditionGwjt; }
            set { _reportConditionGwjt = value; }
        }


        private bool _reportConditionGpgz = false;
        [DataMember]
        public bool ReportConditionGpgz
        {
            get { return _reportConditionGpgz; }
            set { _reportConditionGpgz = value; }
        }


        private bool _reportConditionTzbw = false;
        [DataMember]
        public bool ReportConditionTzbw
        {
            get { return _reportConditionTzbw; }
            set { _reportConditionTzbw = value; }
        }


        /// <summary>
        /// ReportConditionOther is kept apart from the flags. Setting it neither sets nor clears
        /// any flag, and it may be empty while every flag is false.
        /// </summary>
        private string _reportConditionOther = string.Empty;
        [DataMember]
        public string ReportConditionOther
        {
            get { return _reportConditionOther; }
            set { _reportConditionOther = value; }
        }


        /// <summary>
        /// The five LimitCondition flags are likewise independent, so all 32 combinations are
        /// storable. LimitConditionOther below has no link to them.
        /// </summary>
        private bool _limitConditionGl = false;
        [DataMember]
        public bool LimitConditionGl
        {
            get { return _limitConditionGl; }
            set { _limitConditionGl = value; }
        }


        private bool _limitConditionDdb = false;
        [DataMember]
        public bool LimitConditionDdb
        {
            get { return _limitConditionDdb; }
            set { _limitConditionDdb = value; }
        }


        private bool _limitConditionXs = false;
        [DataMember]
        public bool LimitConditionXs
        {
            get { return _limitConditionXs; }
            set { _limitConditionXs = value; }
        }


        private bool _limitConditionSz = false;
        [DataMember]
        public bool LimitConditionSz
        {
            get { return _limitConditionSz; }
            set { _limitConditionSz = value; }
        }


        private bool _limitConditionDxbsj = false;
        [DataMember]
        public bool LimitConditionDxbsj
        {
            get { return _limitConditionDxbsj; }
            set { _limitConditionDxbsj = value; }
        }


        private string _limitConditionOther = string.Empty;
        [DataMember]
        public string LimitConditionOther
        {
            get { return _limitConditionOther; }
            set { _limitConditionOther = value; }
        }


        /// <summary>
        /// Reviewed is a bare flag. A record can hold true while ReviewTime stays at its default
        /// and Reviewer stays empty, so readers cannot infer one member from another.
        /// </summary>
        private bool _reviewed = false;
        [DataMember]
        public bool Reviewed
        {
            get { return _reviewed; }
            set { _reviewed = value; }
        }


        private string _reviewOpinion = string.Empty;
        [DataMember]
        public string ReviewOpinion
        {
            get { return _reviewOpinion; }
            set { _reviewOpinion = value; }
        }


        private DateTime _reviewTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ReviewTime
        {
            get { return _reviewTime; }
            set { _reviewTime = value; }
        }


        private string _reviewer = string.Empty;
        [DataMember]
        public string Reviewer
        {
            get { return _reviewer; }
            set { _reviewer = value; }
        }


        /// <summary>
        /// shrid and Reviewer are separate strings. Changing one never changes the other, so
        /// keeping them consistent is the caller's job.
        /// </summary>
        private string _shrid = string.Empty;
        [DataMember]
        public string shrid
        {
            get { return _shrid; }
            set { _shrid = value; }
        }


        /// <summary>
        /// Inspected, like Reviewed, is not tied to InspectionTime, InspectionReason,
        /// InspectionCondition or Inspector. Each must be set on its own.
        /// </summary>
        private bool _inspected = false;
        [DataMember]
        public bool Inspected
        {
            get { return _inspected; }
            set { _inspected = value; }
        }


        private DateTime _inspectionTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime InspectionTime
        {
            get { return _inspectionTime; }
            set { _inspectionTime = value; }
        }


        private string _inspectionReason = string.Empty;
        [DataMember]
        public string InspectionReason
        {
            get { return _inspectionReason; }
            set { _inspectionReason = value; }
        }


        private string _inspectionCondition = string.Empty;
        [DataMember]
        public string InspectionCondition
        {
            get { return _inspectionCondition; }
            set { _inspectionCondition = value; }
        }


        private string _inspector = string.Empty;
        [DataMember]
        public string Inspector
        {
            get { return _inspector; }
            set { _inspector = value; }
        }


        /// <summary>
        /// jc_ryid is a lowercase wire name, and it sorts first among the lowercase members in the
        /// serialized order.
        /// </summary>
        private string _jc_ryid = string.Empty;
        [DataMember]
        public string jc_ryid
        {
            get { return _jc_ryid; }
            set { _jc_ryid = value; }
        }


        private string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }


        /// <summary>
        /// State is a byte, so it holds 0 to 255, and in the default unchecked context a cast from
        /// a larger int wraps, for example (byte)256 becomes 0.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }


        /// <summary>
        /// last_modified is updated only by direct assignment. None of the other setters stamp it.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
