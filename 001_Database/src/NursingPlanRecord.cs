/*
 * Holds one nursing plan entry as a plain data-transfer object. Each value sits in a private field
 * behind a get/set property, and only the properties carry [DataMember], so they alone make up the
 * serialized contract. No member reads or changes any other, so the class keeps no cross-field
 * rules. The plan dates, the suspension fields and the assessment grades are stored exactly as
 * callers set them. When built with new, fields start at string.Empty, false or the shared
 * DefaultValue members, so a new record has no null strings.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No Name or Namespace is given, so the contract takes the type name and a namespace derived
    /// from the CLR namespace Database; renaming or moving the class changes what serialized data
    /// and service clients expect. No Order is set on any member, so DataContractSerializer writes
    /// them alphabetically rather than in declaration order.
    /// </summary>
    [DataContract]
    public class NursingPlanRecord
    {
        /// <summary>
        /// The field initializers below run only on this path. DataContractSerializer creates
        /// instances without calling a constructor, so a member missing from incoming data stays at
        /// its type default (null string, DateTime.MinValue, 0, false) rather than the initial
        /// value shown here.
        /// </summary>
        public NursingPlanRecord()
        {
        }

        /// <summary>
        /// Every string field starts as string.Empty, so a freshly built record never returns null;
        /// the setter stores null if given null, though, so readers cannot rely on non-null after
        /// assignment.
        /// </summary>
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

        /// <summary>
        /// DateTime is a value type and cannot be null, so an unset date is marked by
        /// DefaultValue.DefaultValueForNullDate. Callers that need to know whether RecordDate was
        /// filled should compare against that member, and also against DateTime.MinValue for
        /// records read back without this member.
        /// </summary>
        private DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RecordDate
        {
            get { return _recordDate; }
            set { _recordDate = value; }
        }

        private string _status = string.Empty;
        /// <summary>
        /// Because DataMember sets no Name, the lower-case spelling here, like jhrid, ty_ysid and
        /// last_modified, is also the serialized member name; renaming it to match the others would
        /// change the contract.
        /// </summary>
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

        private string _planId = string.Empty;
        [DataMember]
        public string PlanId
        {
            get { return _planId; }
            set { _planId = value; }
        }

        private string _checkId = string.Empty;
        [DataMember]
        public string CheckId
        {
            get { return _checkId; }
            set { _checkId = value; }
        }

        private string _groupId = string.Empty;
        [DataMember]
        public string GroupId
        {
            get { return _groupId; }
            set { _groupId = value; }
        }

        private string _creatorId = string.Empty;
        [DataMember]
        public string CreatorId
        {
            get { return _creatorId; }
            set { _creatorId = value; }
        }

        private DateTime _planDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime PlanDate
        {
            get { return _planDate; }
            set { _planDate = value; }
        }

        private string _plannerName = string.Empty;
        [DataMember]
        public string PlannerName
        {
            get { return _plannerName; }
            set { _plannerName = value; }
        }

        private string _jhrid = string.Empty;
        [DataMember]
        public string jhrid
        {
            get { return _jhrid; }
            set { _jhrid = value; }
        }

        /// <summary>
        /// No code here checks that PlanEndDate is on or after PlanDate. Both start at the same
        /// DefaultValue member, so an unset end date cannot be told apart from one deliberately set
        /// to that value.
        /// </summary>
        private DateTime _planEndDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime PlanEndDate
        {
            get { return _planEndDate; }
            set { _planEndDate = value; }
        }

        private string _nursingProblem = string.Empty;
        [DataMember]
        public string NursingProblem
        {
            get { return _nursingProblem; }
            set { _nursingProblem = value; }
        }

        private string _nursingGoal = string.Empty;
        [DataMember]
        public string NursingGoal
        {
            get { return _nursingGoal; }
            set { _nursingGoal = value; }
        }

        private string _nursingMeasure = string.Empty;
        [DataMember]
        public string NursingMeasure
        {
            get { return _nursingMeasure; }
            set { _nursingMeasure = value; }
        }

        private string _nursingGrade = string.Empty;
        [DataMember]
        public string NursingGrade
        {
            get { return _nursingGrade; }
            set { _nursingGrade = value; }
        }

        private string _nursingEvaluation = string.Empty;
        [DataMember]
        public string NursingEvaluation
        {
            get { return _nursingEvaluation; }
            set { _nursingEvaluation = value; }
        }

        /// <summary>
        /// The six assessment grade properties are stored as free text and are not derived from one
        /// another or from NursingGrade; each is written and read on its own.
        /// </summary>
        private string _biAssessmentGrade = string.Empty;
        [DataMember]
        public string BiAssessmentGrade
        {
            get { return _biAssessmentGrade; }
            set { _biAssessmentGrade = value; }
        }

        private string _ddAssessmentGrade = string.Empty;
        [DataMember]
        public string DdAssessmentGrade
        {
            get { return _ddAssessmentGrade; }
            set { _ddAssessmentGrade = value; }
        }

        private string _ycAssessmentGrade = string.Empty;
        [DataMember]
        public string YcAssessmentGrade
        {
            get { return _ycAssessmentGrade; }
            set { _ycAssessmentGrade = value; }
        }

        private string _ttAssessmentGrade = string.Empty;
        [DataMember]
        public string TtAssessmentGrade
        {
            get { return _ttAssessmentGrade; }
            set { _ttAssessmentGrade = value; }
        }

        private string _vteAssessmentGrade = string.Empty;
        [DataMember]
        public string VteAssessmentGrade
        {
            get { return _vteAssessmentGrade; }
            set { _vteAssessmentGrade = value; }
        }

        private string _dgAssessmentGrade = string.Empty;
        [DataMember]
        public string DgAssessmentGrade
        {
            get { return _dgAssessmentGrade; }
            set { _dgAssessmentGrade = value; }
        }

        private string _conditionLevel = string.Empty;
        [DataMember]
        public string ConditionLevel
        {
            get { return _conditionLevel; }
            set { _conditionLevel = value; }
        }

        private string _responsibleNurse = string.Empty;
        [DataMember]
        public string ResponsibleNurse
        {
            get { return _responsibleNurse; }
            set { _responsibleNurse = value; }
        }

        private string _responsibleNurseId = string.Empty;
        [DataMember]
        public string ResponsibleNurseId
        {
            get { return _responsibleNurseId; }
            set { _responsibleNurseId = value; }
        }

        private string _supervisingNurse = string.Empty;
        [DataMember]
        public string SupervisingNurse
        {
            get { return _supervisingNurse; }
            set { _supervisingNurse = value; }
        }

        private string _supervisingNurseId = string.Empty;
        [DataMember]
        public string SupervisingNurseId
        {
            get { return _supervisingNurseId; }
            set { _supervisingNurseId = value; }
        }

        /// <summary>
        /// IsSuspended does not set SuspendDate, SuspendReason or SuspendedBy, and those do not set
        /// it. A caller suspending a plan must fill all four, or readers may see a suspended flag
        /// alongside a default date and an empty reason.
        /// </summary>
        private bool _isSuspended = false;
        [DataMember]
        public bool IsSuspended
        {
            get { return _isSuspended; }
            set { _isSuspended = value; }
        }

        private DateTime _suspendDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime SuspendDate
        {
            get { return _suspendDate; }
            set { _suspendDate = value; }
        }

        private string _suspendReason = string.Empty;
        [DataMember]
        public string SuspendReason
        {
            get { return _suspendReason; }
            set { _suspendReason = value; }
        }

        private string _suspendedBy = string.Empty;
        [DataMember]
        public string SuspendedBy
        {
            get { return _suspendedBy; }
            set { _suspendedBy = value; }
        }

        private string _ty_ysid = string.Empty;
        [DataMember]
        public string ty_ysid
        {
            get { return _ty_ysid; }
            set { _ty_ysid = value; }
        }

        /// <summary>
        /// StateCode is a byte, so only 0 to 255 can be stored; its starting value comes from
        /// DefaultValue.DefaultValueForByte.
        /// </summary>
        private byte _stateCode = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte StateCode
        {
            get { return _stateCode; }
            set { _stateCode = value; }
        }

        private string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// Nothing in this class updates last_modified when other properties change, so whoever
        /// saves the record must stamp it.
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
