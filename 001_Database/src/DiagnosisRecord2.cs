/*
 * Holds one record as a plain data contract in which every private field backs a public get/set
 * property marked [DataMember], with no logic between them. Data enters through the setters or a
 * data contract serializer and leaves through the getters unchanged. There is no validation, no
 * cross-field rule and no required call order. String fields start as string.Empty, while the
 * DateTime and byte fields start from constants in eroStandComm.DefaultValue, so a fresh instance
 * never holds a null string.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// [DataContract] makes serialization opt-in, so only members marked [DataMember] travel.
    /// Because no Name is given, the class name and each property name become the contract names.
    /// Renaming any of them breaks exchange with peers that use the old names.
    /// </summary>
    [DataContract]
    public class DiagnosisRecord2
    {
         /// <summary>
         /// RecordId through RegistrationId form a header that the other record classes in this
         /// namespace repeat field for field. They share no base type, so a change here has to be
         /// copied into each class by hand.
         /// </summary>
         private string _recordId = string.Empty;     [DataMember] public string RecordId { get { return _recordId; } set { _recordId = value; } }
        private string _operatorId = string.Empty;     [DataMember] public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }
        private string _operatorName = string.Empty;     [DataMember] public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }
        /// <summary>
        /// DateTime is a value type and cannot be null, so an unset date holds the
        /// DefaultValueForNullDate constant instead. Checks for "no date" must compare against that
        /// same constant.
        /// </summary>
        private DateTime _recordDate = eroStandComm.DefaultValue.DefaultValueForNullDate;     [DataMember] public DateTime RecordDate { get { return _recordDate; } set { _recordDate = value; } }
        /// <summary>
        /// The lowercase property name is also the wire name "status", so renaming it to match the
        /// other properties would change the contract.
        /// </summary>
        private string _status = string.Empty;     [DataMember] public string status { get { return _status; } set { _status = value; } }
        private string _recordRemark = string.Empty;     [DataMember] public string RecordRemark { get { return _recordRemark; } set { _recordRemark = value; } }
        private string _userId = string.Empty;     [DataMember] public string UserId { get { return _userId; } set { _userId = value; } }
        private string _registrationId = string.Empty;     [DataMember] public string RegistrationId { get { return _registrationId; } set { _registrationId = value; } }
        private string _conditionSummary = string.Empty;     [DataMember] public string ConditionSummary { get { return _conditionSummary; } set { _conditionSummary = value; } }
        private string _caseCheck = string.Empty;     [DataMember] public string CaseCheck { get { return _caseCheck; } set { _caseCheck = value; } }
        private string _caseCheckUnitId = string.Empty;     [DataMember] public string CaseCheckUnitId { get { return _caseCheckUnitId; } set { _caseCheckUnitId = value; } }
        private string _caseCheckUnitName = string.Empty;     [DataMember] public string CaseCheckUnitName { get { return _caseCheckUnitName; } set { _caseCheckUnitName = value; } }
        private string _caseMaker = string.Empty;     [DataMember] public string CaseMaker { get { return _caseMaker; } set { _caseMaker = value; } }
        /// <summary>
        /// blzdrid and zdrid are kept exactly as named because each name is its serialized member
        /// name.
        /// </summary>
        private string _blzdrid = string.Empty;     [DataMember] public string blzdrid { get { return _blzdrid; } set { _blzdrid = value; } }
        private DateTime _caseCheckDate = eroStandComm.DefaultValue.DefaultValueForNullDate;     [DataMember] public DateTime CaseCheckDate { get { return _caseCheckDate; } set { _caseCheckDate = value; } }
        private string _ctName = string.Empty;     [DataMember] public string CtName { get { return _ctName; } set { _ctName = value; } }
        private string _ctTumor = string.Empty;     [DataMember] public string CtTumor { get { return _ctTumor; } set { _ctTumor = value; } }
        private string _ctNode = string.Empty;     [DataMember] public string CtNode { get { return _ctNode; } set { _ctNode = value; } }
        private string _ctMetastasis = string.Empty;     [DataMember] public string CtMetastasis { get { return _ctMetastasis; } set { _ctMetastasis = value; } }
        private string _ctFrequency = string.Empty;     [DataMember] public string CtFrequency { get { return _ctFrequency; } set { _ctFrequency = value; } }
        private string _ptName = string.Empty;     [DataMember] public string PtName { get { return _ptName; } set { _ptName = value; } }
        private string _ptTumor = string.Empty;     [DataMember] public string PtTumor { get { return _ptTumor; } set { _ptTumor = value; } }
        private string _ptNode = string.Empty;     [DataMember] public string PtNode { get { return _ptNode; } set { _ptNode = value; } }
        private string _ptMetastasis = string.Empty;     [DataMember] public string PtMetastasis { get { return _ptMetastasis; } set { _ptMetastasis = value; } }
        private string _ptFrequency = string.Empty;     [DataMember] public string PtFrequency { get { return _ptFrequency; } set { _ptFrequency = value; } }
        private string _diagnosisNote = string.Empty;     [DataMember] public string DiagnosisNote { get { return _diagnosisNote; } set { _diagnosisNote = value; } }
        private string _diagnosisDetail = string.Empty;     [DataMember] public string DiagnosisDetail { get { return _diagnosisDetail; } set { _diagnosisDetail = value; } }
        private DateTime _diagnosisDate = eroStandComm.DefaultValue.DefaultValueForNullDate;     [DataMember] public DateTime DiagnosisDate { get { return _diagnosisDate; } set { _diagnosisDate = value; } }
        private string _diagnosingOrgId = string.Empty;     [DataMember] public string DiagnosingOrgId { get { return _diagnosingOrgId; } set { _diagnosingOrgId = value; } }
        private string _diagnosingOrgName = string.Empty;     [DataMember] public string DiagnosingOrgName { get { return _diagnosingOrgName; } set { _diagnosingOrgName = value; } }
        private string _diagnostician = string.Empty;     [DataMember] public string Diagnostician { get { return _diagnostician; } set { _diagnostician = value; } }
        private string _zdrid = string.Empty;     [DataMember] public string zdrid { get { return _zdrid; } set { _zdrid = value; } }
        private string _treatmentStatus = string.Empty;     [DataMember] public string TreatmentStatus { get { return _treatmentStatus; } set { _treatmentStatus = value; } }
        private string _remark = string.Empty;     [DataMember] public string Remark { get { return _remark; } set { _remark = value; } }
        private string _unitId = string.Empty;     [DataMember] public string UnitId { get { return _unitId; } set { _unitId = value; } }
        /// <summary>
        /// byte holds only 0 to 255, and the setter stores whatever it is given without range or
        /// meaning checks.
        /// </summary>
        private byte _state = eroStandComm.DefaultValue.DefaultValueForByte;     [DataMember] public byte State { get { return _state; } set { _state = value; } }
        /// <summary>
        /// Nothing in the class updates last_modified when other properties change. It holds only
        /// what a caller last assigned.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;     [DataMember] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
