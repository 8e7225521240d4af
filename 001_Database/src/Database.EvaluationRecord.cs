/*
 * Holds one evaluation entry as a serializable data object with a user and unit, descriptive text
 * for category, department, title and unit, an evaluated flag, and creation, update and status
 * audit fields. Properties are plain get/set wrappers with no validation, so values round-trip
 * exactly as assigned. Deserialization skips the field initializers, as with any DataContract
 * type.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// Repeats the UserId, UnitId, VersionNo, Status and created-by members of AnalysisRecord
    /// without a shared base class, so a change to those members must be made in both types.
    /// </summary>
    [DataContract]
    public class EvaluationRecord
    {
        public EvaluationRecord()
        {
        }

        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        /// <summary>
        /// An int id, unlike the string ids elsewhere in this record. It keeps
        /// DefaultValue.DefaultValueForInt until assigned.
        /// </summary>
        private int _evaluationId = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int EvaluationId
        {
            get { return _evaluationId; }
            set { _evaluationId = value; }
        }
        private string _category = string.Empty;
        [DataMember]
        public string Category
        {
            get { return _category; }
            set { _category = value; }
        }
        private string _department = string.Empty;
        [DataMember]
        public string Department
        {
            get { return _department; }
            set { _department = value; }
        }
        private string _title = string.Empty;
        [DataMember]
        public string Title
        {
            get { return _title; }
            set { _title = value; }
        }
        /// <summary>
        /// Unit holds text while UnitId holds an id, and nothing keeps the two in step.
        /// </summary>
        private string _unit = string.Empty;
        [DataMember]
        public string Unit
        {
            get { return _unit; }
            set { _unit = value; }
        }
        /// <summary>
        /// Starts false through a literal rather than a DefaultValue constant. A deserialized
        /// instance missing this member is also false, since that is the bool default.
        /// </summary>
        private bool _isEvaluated = false;
        [DataMember]
        public bool IsEvaluated
        {
            get { return _isEvaluated; }
            set { _isEvaluated = value; }
        }
        private string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        private DateTime _versionNo = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime VersionNo
        {
            get { return _versionNo; }
            set { _versionNo = value; }
        }
        private byte _status = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        private string _createdById = string.Empty;
        [DataMember]
        public string CreatedById
        {
            get { return _createdById; }
            set { _createdById = value; }
        }
        private string _createdByName = string.Empty;
        [DataMember]
        public string CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }
        /// <summary>
        /// Nothing here updates this on change. It stays at DefaultValueForNullDate until a caller
        /// sets it.
        /// </summary>
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime UpdatedDate
	    {
		    get{return _updatedDate;}
		    set{_updatedDate=value;}
	    }
    }
}
