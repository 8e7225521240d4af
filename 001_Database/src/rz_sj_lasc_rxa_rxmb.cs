/*
 * Holds one record as a flat data contract made of a shared header, mirrored Left and Right
 * description blocks, and report and bookkeeping fields. Each member is a private field behind a
 * [DataMember] get/set property, with no logic, validation or required call order. Strings default
 * to string.Empty, and DateTime, byte and decimal fields default to constants from
 * eroStandComm.DefaultValue. Instances are filled by callers or a data contract serializer and
 * read back unchanged.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// No [DataMember] sets Order, so DataContractSerializer writes members in alphabetical order
    /// of their names, not in declaration order. Moving lines in this file does not change the
    /// serialized layout, but renaming a member does.
    /// </summary>
    [DataContract]
    public class rz_sj_lasc_rxa_rxmb
    {
         private string _recordId = string.Empty;     [DataMember] public string RecordId { get { return _recordId; } set { _recordId = value; } }
        private string _operatorId = string.Empty;     [DataMember] public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }
        private string _operatorName = string.Empty;     [DataMember] public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }
        private DateTime _recordDate = eroStandComm.DefaultValue.DefaultValueForNullDate;     [DataMember] public DateTime RecordDate { get { return _recordDate; } set { _recordDate = value; } }
        private string _status = string.Empty;     [DataMember] public string status { get { return _status; } set { _status = value; } }
        private string _recordRemark = string.Empty;     [DataMember] public string RecordRemark { get { return _recordRemark; } set { _recordRemark = value; } }
        private string _userId = string.Empty;     [DataMember] public string UserId { get { return _userId; } set { _userId = value; } }
        private string _registrationId = string.Empty;     [DataMember] public string RegistrationId { get { return _registrationId; } set { _registrationId = value; } }
        /// <summary>
        /// The Left block runs from LeftCategory to LeftOther, and the Right block repeats it with
        /// the same names and types. Keep the two blocks in step when adding or changing a member.
        /// </summary>
        private string _leftCategory = string.Empty;     [DataMember] public string LeftCategory { get { return _leftCategory; } set { _leftCategory = value; } }
        private string _leftZone = string.Empty;     [DataMember] public string LeftZone { get { return _leftZone; } set { _leftZone = value; } }
        private string _leftZoneTarget = string.Empty;     [DataMember] public string LeftZoneTarget { get { return _leftZoneTarget; } set { _leftZoneTarget = value; } }
        private string _leftBodyPart = string.Empty;     [DataMember] public string LeftBodyPart { get { return _leftBodyPart; } set { _leftBodyPart = value; } }
        /// <summary>
        /// BodyPartSize is a byte, so it can hold only whole values from 0 to 255. A larger or
        /// fractional value has to be stored elsewhere or will fail conversion before it reaches
        /// this setter.
        /// </summary>
        private byte _leftBodyPartSize = eroStandComm.DefaultValue.DefaultValueForByte;     [DataMember] public byte LeftBodyPartSize { get { return _leftBodyPartSize; } set { _leftBodyPartSize = value; } }
        /// <summary>
        /// BodyPartSizeUnit is a decimal, unlike the byte size beside it. Its default comes from
        /// DefaultValueForDecimal, not from literal zero.
        /// </summary>
        private decimal _leftBodyPartSizeUnit = eroStandComm.DefaultValue.DefaultValueForDecimal;     [DataMember] public decimal LeftBodyPartSizeUnit { get { return _leftBodyPartSizeUnit; } set { _leftBodyPartSizeUnit = value; } }
        private string _leftOpeningNote = string.Empty;     [DataMember] public string LeftOpeningNote { get { return _leftOpeningNote; } set { _leftOpeningNote = value; } }
        private string _leftStructureDetail = string.Empty;     [DataMember] public string LeftStructureDetail { get { return _leftStructureDetail; } set { _leftStructureDetail = value; } }
        private string _leftOther = string.Empty;     [DataMember] public string LeftOther { get { return _leftOther; } set { _leftOther = value; } }
        private string _rightCategory = string.Empty;     [DataMember] public string RightCategory { get { return _rightCategory; } set { _rightCategory = value; } }
        private string _rightZone = string.Empty;     [DataMember] public string RightZone { get { return _rightZone; } set { _rightZone = value; } }
        private string _rightZoneTarget = string.Empty;     [DataMember] public string RightZoneTarget { get { return _rightZoneTarget; } set { _rightZoneTarget = value; } }
        private string _rightBodyPart = string.Empty;     [DataMember] public string RightBodyPart { get { return _rightBodyPart; } set { _rightBodyPart = value; } }
        private byte _rightBodyPartSize = eroStandComm.DefaultValue.DefaultValueForByte;     [DataMember] public byte RightBodyPartSize { get { return _rightBodyPartSize; } set { _rightBodyPartSize = value; } }
        private decimal _rightBodyPartSizeUnit = eroStandComm.DefaultValue.DefaultValueForDecimal;     [DataMember] public decimal RightBodyPartSizeUnit { get { return _rightBodyPartSizeUnit; } set { _rightBodyPartSizeUnit = value; } }
        private string _rightOpeningNote = string.Empty;     [DataMember] public string RightOpeningNote { get { return _rightOpeningNote; } set { _rightOpeningNote = value; } }
        private string _rightStructureDetail = string.Empty;     [DataMember] public string RightStructureDetail { get { return _rightStructureDetail; } set { _rightStructureDetail = value; } }
        private string _rightOther = string.Empty;     [DataMember] public string RightOther { get { return _rightOther; } set { _rightOther = value; } }
        /// <summary>
        /// TreatmentOpinion and Remark are free-text strings with no length or content limit set
        /// here.
        /// </summary>
        private string _treatmentOpinion = string.Empty;     [DataMember] public string TreatmentOpinion { get { return _treatmentOpinion; } set { _treatmentOpinion = value; } }
        private string _remark = string.Empty;     [DataMember] public string Remark { get { return _remark; } set { _remark = value; } }
        private string _checkNumber = string.Empty;     [DataMember] public string CheckNumber { get { return _checkNumber; } set { _checkNumber = value; } }
        /// <summary>
        /// An unset ReportDate holds the DefaultValueForNullDate constant, since DateTime cannot be
        /// null. Reporter and bgrid are separate strings that no code keeps consistent with each
        /// other.
        /// </summary>
        private DateTime _reportDate = eroStandComm.DefaultValue.DefaultValueForNullDate;     [DataMember] public DateTime ReportDate { get { return _reportDate; } set { _reportDate = value; } }
        private string _reporter = string.Empty;     [DataMember] public string Reporter { get { return _reporter; } set { _reporter = value; } }
        private string _bgrid = string.Empty;     [DataMember] public string bgrid { get { return _bgrid; } set { _bgrid = value; } }
        private string _checkUnitId = string.Empty;     [DataMember] public string CheckUnitId { get { return _checkUnitId; } set { _checkUnitId = value; } }
        private string _checkUnitName = string.Empty;     [DataMember] public string CheckUnitName { get { return _checkUnitName; } set { _checkUnitName = value; } }
        private string _unitId = string.Empty;     [DataMember] public string UnitId { get { return _unitId; } set { _unitId = value; } }
        /// <summary>
        /// State is a byte stored as given. last_modified below is never updated automatically when
        /// other members change.
        /// </summary>
        private byte _state = eroStandComm.DefaultValue.DefaultValueForByte;     [DataMember] public byte State { get { return _state; } set { _state = value; } }
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;     [DataMember] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
