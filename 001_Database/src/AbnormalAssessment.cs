/*
 * Holds one assessment record as a serializable data contract: string identifiers (user, abnormal,
 * check, group, assessment, event), an assessment date, score and grade, an IsAbnormal flag, six
 * integer factor values, free-text fields, a revised date, a unit, a status byte and a
 * modification time. Each public property passes straight through to a private backing field with
 * no validation or derived logic, so whatever a caller or the deserializer assigns is stored
 * unchanged. Only the properties carry [DataMember], so serialization reads and writes through
 * them under their own names.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No DataMember sets Order, so DataContractSerializer writes members in ordinal name order
    /// rather than declaration order. Capitalized names such as AbnormalArea therefore come before
    /// lowercase ones such as last_modified, yc_pgys and yc_type, and renaming a property changes
    /// both its element name and its position.
    /// </summary>
    [DataContract]
    public class AbnormalAssessment
    {
        /// <summary>
        /// Field initializers run on construction, but DataContractSerializer does not run them
        /// when it creates an instance during deserialization. A string member missing from
        /// incoming data therefore ends up null rather than string.Empty.
        /// </summary>
        private String _userId = string.Empty;

        [DataMember]
        public String UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        private String _abnormalId = string.Empty;

        [DataMember]
        public String AbnormalId
        {
            get { return _abnormalId; }
            set { _abnormalId = value; }
        }

        private String _checkId = string.Empty;

        [DataMember]
        public String CheckId
        {
            get { return _checkId; }
            set { _checkId = value; }
        }

        private String _groupId = string.Empty;

        [DataMember]
        public String GroupId
        {
            get { return _groupId; }
            set { _groupId = value; }
        }

        private String _assessmentId = string.Empty;

        [DataMember]
        public String AssessmentId
        {
            get { return _assessmentId; }
            set { _assessmentId = value; }
        }

        private String _yc_type = string.Empty;

        [DataMember]
        public String yc_type
        {
            get { return _yc_type; }
            set { _yc_type = value; }
        }

        /// <summary>
        /// DateTime is a value type and cannot be null, so an unset date is held as
        /// DefaultValue.DefaultValueForNullDate and can only be recognised by comparing with that
        /// constant.
        /// </summary>
        private DateTime _assessmentDate = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public DateTime AssessmentDate
        {
            get { return _assessmentDate; }
            set { _assessmentDate = value; }
        }

        /// <summary>
        /// Nothing in this class derives the score from FactorGj through FactorMc, or keeps
        /// AssessmentScore, AssessmentGrade and IsAbnormal consistent with one another; each is
        /// stored exactly as assigned.
        /// </summary>
        private Int32 _assessmentScore = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 AssessmentScore
        {
            get { return _assessmentScore; }
            set { _assessmentScore = value; }
        }

        private String _assessmentGrade = string.Empty;

        [DataMember]
        public String AssessmentGrade
        {
            get { return _assessmentGrade; }
            set { _assessmentGrade = value; }
        }

        private Boolean _isAbnormal = false;

        [DataMember]
        public Boolean IsAbnormal
        {
            get { return _isAbnormal; }
            set { _isAbnormal = value; }
        }

        private String _abnormalEventId = string.Empty;

        [DataMember]
        public String AbnormalEventId
        {
            get { return _abnormalEventId; }
            set { _abnormalEventId = value; }
        }

        private String _yc_pgys = string.Empty;

        [DataMember]
        public String yc_pgys
        {
            get { return _yc_pgys; }
            set { _yc_pgys = value; }
        }

        private String _yc_pgysid = string.Empty;

        [DataMember]
        public String yc_pgysid
        {
            get { return _yc_pgysid; }
            set { _yc_pgysid = value; }
        }

        /// <summary>
        /// The six factor fields start at DefaultValue.DefaultValueForInt, but after
        /// deserialization a factor absent from the data is 0. Code comparing against the constant
        /// sees the two cases differently unless that constant is 0.
        /// </summary>
        private Int32 _factorGj = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 FactorGj
        {
            get { return _factorGj; }
            set { _factorGj = value; }
        }

        private Int32 _factorCs = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 FactorCs
        {
            get { return _factorCs; }
            set { _factorCs = value; }
        }

        private Int32 _factorHd = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 FactorHd
        {
            get { return _factorHd; }
            set { _factorHd = value; }
        }

        private Int32 _factorKz = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 FactorKz
        {
            get { return _factorKz; }
            set { _factorKz = value; }
        }

        private Int32 _factorYy = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 FactorYy
        {
            get { return _factorYy; }
            set { _factorYy = value; }
        }

        private Int32 _factorMc = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 FactorMc
        {
            get { return _factorMc; }
            set { _factorMc = value; }
        }

        private String _abnormalArea = string.Empty;

        [DataMember]
        public String AbnormalArea
        {
            get { return _abnormalArea; }
            set { _abnormalArea = value; }
        }

        private String _processPlan = string.Empty;

        [DataMember]
        public String ProcessPlan
        {
            get { return _processPlan; }
            set { _processPlan = value; }
        }

        private String _nursingMeasures = string.Empty;

        [DataMember]
        public String NursingMeasures
        {
            get { return _nursingMeasures; }
            set { _nursingMeasures = value; }
        }

        private DateTime _revisedAssessmentDate = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public DateTime RevisedAssessmentDate
        {
            get { return _revisedAssessmentDate; }
            set { _revisedAssessmentDate = value; }
        }

        private String _remarks = string.Empty;

        [DataMember]
        public String Remarks
        {
            get { return _remarks; }
            set { _remarks = value; }
        }

        private String _unitId = string.Empty;

        [DataMember]
        public String UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// Status is a Byte, so it holds only 0 to 255. An Int32 source needs an explicit cast,
        /// which in an unchecked context wraps 256 to 0.
        /// </summary>
        private Byte _status = DefaultValue.DefaultValueForByte;

        [DataMember]
        public Byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

        /// <summary>
        /// No setter in this class touches last_modified when other properties change.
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
