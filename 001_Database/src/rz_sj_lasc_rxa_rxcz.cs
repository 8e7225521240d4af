/*
 * Holds one record as a flat data contract of paired Left and Right fields, together with header,
 * cost, check and bookkeeping fields. Each member is a private field behind a [DataMember] get/set
 * property that stores and returns the value untouched. The class has no methods, no validation
 * and no ordering between members. Text fields default to string.Empty, and the DateTime and byte
 * fields default to constants from eroStandComm.DefaultValue. Callers or a serializer fill it, and
 * consumers read it back.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// A data contract serializer creates instances without running constructors or field
    /// initializers. After deserialization, a member absent from the incoming data is therefore
    /// null or its CLR default, not string.Empty or the DefaultValue constant.
    /// </summary>
    [DataContract]
    public class rz_sj_lasc_rxa_rxcz
    {
         /// <summary>
         /// The header fields match those in the other record classes by name and type only.
         /// Nothing links them in code, so keep them aligned manually.
         /// </summary>
         private string _recordId = string.Empty;     [DataMember] public string RecordId { get { return _recordId; } set { _recordId = value; } }
        private string _operatorId = string.Empty;     [DataMember] public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }
        private string _operatorName = string.Empty;     [DataMember] public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }
        private DateTime _recordDate = eroStandComm.DefaultValue.DefaultValueForNullDate;     [DataMember] public DateTime RecordDate { get { return _recordDate; } set { _recordDate = value; } }
        private string _status = string.Empty;     [DataMember] public string status { get { return _status; } set { _status = value; } }
        private string _recordRemark = string.Empty;     [DataMember] public string RecordRemark { get { return _recordRemark; } set { _recordRemark = value; } }
        private string _userId = string.Empty;     [DataMember] public string UserId { get { return _userId; } set { _userId = value; } }
        private string _registrationId = string.Empty;     [DataMember] public string RegistrationId { get { return _registrationId; } set { _registrationId = value; } }
        /// <summary>
        /// The Left block runs from LeftEntryTitle to LeftSurgeryFlag. The Right block repeats it
        /// member for member in the same order, so any field added to one side needs its
        /// counterpart added to the other.
        /// </summary>
        private string _leftEntryTitle = string.Empty;     [DataMember] public string LeftEntryTitle { get { return _leftEntryTitle; } set { _leftEntryTitle = value; } }
        /// <summary>
        /// Score and Rate are strings, so nothing here parses them or checks that they are numeric.
        /// Any arithmetic must convert them first and handle text that is not a number.
        /// </summary>
        private string _leftScore = string.Empty;     [DataMember] public string LeftScore { get { return _leftScore; } set { _leftScore = value; } }
        private string _leftRate = string.Empty;     [DataMember] public string LeftRate { get { return _leftRate; } set { _leftRate = value; } }
        private string _leftUsage = string.Empty;     [DataMember] public string LeftUsage { get { return _leftUsage; } set { _leftUsage = value; } }
        private string _leftSubtype = string.Empty;     [DataMember] public string LeftSubtype { get { return _leftSubtype; } set { _leftSubtype = value; } }
        private string _leftZone = string.Empty;     [DataMember] public string LeftZone { get { return _leftZone; } set { _leftZone = value; } }
        private string _leftZoneTarget = string.Empty;     [DataMember] public string LeftZoneTarget { get { return _leftZoneTarget; } set { _leftZoneTarget = value; } }
        private string _leftZoneNature = string.Empty;     [DataMember] public string LeftZoneNature { get { return _leftZoneNature; } set { _leftZoneNature = value; } }
        private string _leftZoneMovement = string.Empty;     [DataMember] public string LeftZoneMovement { get { return _leftZoneMovement; } set { _leftZoneMovement = value; } }
        private string _leftZoneIllness = string.Empty;     [DataMember] public string LeftZoneIllness { get { return _leftZoneIllness; } set { _leftZoneIllness = value; } }
        private string _leftZoneSite = string.Empty;     [DataMember] public string LeftZoneSite { get { return _leftZoneSite; } set { _leftZoneSite = value; } }
        private string _leftZoneLocation = string.Empty;     [DataMember] public string LeftZoneLocation { get { return _leftZoneLocation; } set { _leftZoneLocation = value; } }
        private string _leftFrequency = string.Empty;     [DataMember] public string LeftFrequency { get { return _leftFrequency; } set { _leftFrequency = value; } }
        /// <summary>
        /// The DosageFlag and SurgeryFlag members are strings, not bool. Whatever values mark them
        /// as set are decided outside this class, which accepts any text.
        /// </summary>
        private string _leftDosageFlag = string.Empty;     [DataMember] public string LeftDosageFlag { get { return _leftDosageFlag; } set { _leftDosageFlag = value; } }
        private string _leftSurgeryFlag = string.Empty;     [DataMember] public string LeftSurgeryFlag { get { return _leftSurgeryFlag; } set { _leftSurgeryFlag = value; } }
        /// <summary>
        /// The Right block begins here as the mirror of the Left block above.
        /// </summary>
        private string _rightEntryTitle = string.Empty;     [DataMember] public string RightEntryTitle { get { return _rightEntryTitle; } set { _rightEntryTitle = value; } }
        private string _rightScore = string.Empty;     [DataMember] public string RightScore { get { return _rightScore; } set { _rightScore = value; } }
        private string _rightRate = string.Empty;     [DataMember] public string RightRate { get { return _rightRate; } set { _rightRate = value; } }
        private string _rightUsage = string.Empty;     [DataMember] public string RightUsage { get { return _rightUsage; } set { _rightUsage = value; } }
        private string _rightSubtype = string.Empty;     [DataMember] public string RightSubtype { get { return _rightSubtype; } set { _rightSubtype = value; } }
        private string _rightZone = string.Empty;     [DataMember] public string RightZone { get { return _rightZone; } set { _rightZone = value; } }
        private string _rightZoneTarget = string.Empty;     [DataMember] public string RightZoneTarget { get { return _rightZoneTarget; } set { _rightZoneTarget = value; } }
        private string _rightZoneNature = string.Empty;     [DataMember] public string RightZoneNature { get { return _rightZoneNature; } set { _rightZoneNature = value; } }
        private string _rightZoneMovement = string.Empty;     [DataMember] public string RightZoneMovement { get { return _rightZoneMovement; } set { _rightZoneMovement = value; } }
        private string _rightZoneIllness = string.Empty;     [DataMember] public string RightZoneIllness { get { return _rightZoneIllness; } set { _rightZoneIllness = value; } }
        private string _rightZoneSite = string.Empty;     [DataMember] public string RightZoneSite { get { return _rightZoneSite; } set { _rightZoneSite = value; } }
        private string _rightZoneLocation = string.Empty;     [DataMember] public string RightZoneLocation { get { return _rightZoneLocation; } set { _rightZoneLocation = value; } }
        private string _rightFrequency = string.Empty;     [DataMember] public string RightFrequency { get { return _rightFrequency; } set { _rightFrequency = value; } }
        private string _rightDosageFlag = string.Empty;     [DataMember] public string RightDosageFlag { get { return _rightDosageFlag; } set { _rightDosageFlag = value; } }
        private string _rightSurgeryFlag = string.Empty;     [DataMember] public string RightSurgeryFlag { get { return _rightSurgeryFlag; } set { _rightSurgeryFlag = value; } }
        /// <summary>
        /// CostField and CostFieldNote are independent strings. The note is not tied to the field
        /// by any code.
        /// </summary>
        private string _costField = string.Empty;     [DataMember] public string CostField { get { return _costField; } set { _costField = value; } }
        private string _costFieldNote = string.Empty;     [DataMember] public string CostFieldNote { get { return _costFieldNote; } set { _costFieldNote = value; } }
        /// <summary>
        /// jc_next and jcysid keep their names as written because each name is the serialized
        /// member name.
        /// </summary>
        private string _jc_next = string.Empty;     [DataMember] public string jc_next { get { return _jc_next; } set { _jc_next = value; } }
        /// <summary>
        /// An unset CheckDate holds the DefaultValueForNullDate constant rather than null, since
        /// DateTime cannot be null.
        /// </summary>
        private DateTime _checkDate = eroStandComm.DefaultValue.DefaultValueForNullDate;     [DataMember] public DateTime CheckDate { get { return _checkDate; } set { _checkDate = value; } }
        /// <summary>
        /// CheckingDoctor and jcysid, like CheckUnitId and CheckUnitName, are stored separately.
        /// Changing one does not update its partner.
        /// </summary>
        private string _checkingDoctor = string.Empty;     [DataMember] public string CheckingDoctor { get { return _checkingDoctor; } set { _checkingDoctor = value; } }
        private string _jcysid = string.Empty;     [DataMember] public string jcysid { get { return _jcysid; } set { _jcysid = value; } }
        private string _checkUnitId = string.Empty;     [DataMember] public string CheckUnitId { get { return _checkUnitId; } set { _checkUnitId = value; } }
        private string _checkUnitName = string.Empty;     [DataMember] public string CheckUnitName { get { return _checkUnitName; } set { _checkUnitName = value; } }
        private string _remark = string.Empty;     [DataMember] public string Remark { get { return _remark; } set { _remark = value; } }
        private string _unitId = string.Empty;     [DataMember] public string UnitId { get { return _unitId; } set { _unitId = value; } }
        /// <summary>
        /// State is a byte, 0 to 255, and the setter accepts any value in that range without
        /// checking its meaning.
        /// </summary>
        private byte _state = eroStandComm.DefaultValue.DefaultValueForByte;     [DataMember] public byte State { get { return _state; } set { _state = value; } }
        /// <summary>
        /// last_modified changes only when a caller sets it. No property setter in this class
        /// touches it.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;     [DataMember] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
