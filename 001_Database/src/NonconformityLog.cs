/*
 * Holds one nonconformity log record as a data-contract object. It carries the common log header
 * (LogId through UserId), the record and entity it concerns, a person's name, gender and birth
 * details, a licence with its type, revocation time, unit, officer and reason, and registration by
 * registrar, unit and date. Each value is a private field behind a plain get/set property marked
 * [DataMember], so serialization carries exactly these properties. Nothing is validated or
 * derived, and unlike the other four log classes here it has no UnitId member.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database {
    [DataContract()]
    public class NonconformityLog {
        /// <summary>
        /// Defaults hold only for objects built with this constructor. On deserialization
        /// DataContractSerializer bypasses both the constructor and the field initializers, so
        /// absent strings arrive as null rather than empty.
        /// </summary>
        public NonconformityLog(){
        }
        string _logId = string.Empty;
        [DataMember()]
        public string LogId{
            get { return _logId; }
            set {  _logId=value; }
        }

        string _operatorId = string.Empty;
        [DataMember()]
        public string OperatorId{
            get { return _operatorId; }
            set {  _operatorId=value; }
        }

        string _operatorName = string.Empty;
        [DataMember()]
        public string OperatorName{
            get { return _operatorName; }
            set {  _operatorName=value; }
        }

        DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime LogDate{
            get { return _logDate; }
            set {  _logDate=value; }
        }

        string _status = string.Empty;
        [DataMember()]
        public string status{
            get { return _status; }
            set {  _status=value; }
        }

        string _logRemark = string.Empty;
        [DataMember()]
        public string LogRemark{
            get { return _logRemark; }
            set {  _logRemark=value; }
        }

        string _userId = string.Empty;
        [DataMember()]
        public string UserId{
            get { return _userId; }
            set {  _userId=value; }
        }

        string _recordId = string.Empty;
        [DataMember()]
        public string RecordId{
            get { return _recordId; }
            set {  _recordId=value; }
        }

        string _entityId = string.Empty;
        [DataMember()]
        public string EntityId{
            get { return _entityId; }
            set {  _entityId=value; }
        }

        string _personName = string.Empty;
        [DataMember()]
        public string PersonName{
            get { return _personName; }
            set {  _personName=value; }
        }

        string _gender = string.Empty;
        [DataMember()]
        public string Gender{
            get { return _gender; }
            set {  _gender=value; }
        }

        /// <summary>
        /// BirthDate, and later RevokeTime and RegisterDate, default to
        /// DefaultValue.DefaultValueForNullDate, so an unset date can be recognized only by
        /// comparing it with that constant.
        /// </summary>
        DateTime _birthDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime BirthDate{
            get { return _birthDate; }
            set {  _birthDate=value; }
        }

        string _birthPlace = string.Empty;
        [DataMember()]
        public string BirthPlace{
            get { return _birthPlace; }
            set {  _birthPlace=value; }
        }

        /// <summary>
        /// BirthCode is an int and BirthWeight is a decimal, and each starts from its own
        /// DefaultValue constant. Neither is range-checked, and BirthWeight carries no unit.
        /// </summary>
        int _birthCode = DefaultValue.DefaultValueForInt;
        [DataMember()]
        public int BirthCode{
            get { return _birthCode; }
            set {  _birthCode=value; }
        }

        decimal _birthWeight = DefaultValue.DefaultValueForDecimal;
        [DataMember()]
        public decimal BirthWeight{
            get { return _birthWeight; }
            set {  _birthWeight=value; }
        }

        string _licenseId = string.Empty;
        [DataMember()]
        public string LicenseId{
            get { return _licenseId; }
            set {  _licenseId=value; }
        }

        string _licenseType = string.Empty;
        [DataMember()]
        public string LicenseType{
            get { return _licenseType; }
            set {  _licenseType=value; }
        }

        DateTime _revokeTime = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime RevokeTime{
            get { return _revokeTime; }
            set {  _revokeTime=value; }
        }

        /// <summary>
        /// RevokeUnitId and RevokeUnitName are set independently, so changing one leaves the other
        /// as it was. The same holds for RegistrarId and Registrar.
        /// </summary>
        string _revokeUnitId = string.Empty;
        [DataMember()]
        public string RevokeUnitId{
            get { return _revokeUnitId; }
            set {  _revokeUnitId=value; }
        }

        string _revokeUnitName = string.Empty;
        [DataMember()]
        public string RevokeUnitName{
            get { return _revokeUnitName; }
            set {  _revokeUnitName=value; }
        }

        /// <summary>
        /// cxysid and djdwid keep their lowercase spelling on the wire because [DataMember] sets no
        /// Name. Renaming either property changes the element name that serialized data uses.
        /// </summary>
        string _cxysid = string.Empty;
        [DataMember()]
        public string cxysid{
            get { return _cxysid; }
            set {  _cxysid=value; }
        }

        string _revokeOfficer = string.Empty;
        [DataMember()]
        public string RevokeOfficer{
            get { return _revokeOfficer; }
            set {  _revokeOfficer=value; }
        }

        /// <summary>
        /// NonconformityReason is free text with no length or content limit here.
        /// </summary>
        string _nonconformityReason = string.Empty;
        [DataMember()]
        public string NonconformityReason{
            get { return _nonconformityReason; }
            set {  _nonconformityReason=value; }
        }

        string _registrarId = string.Empty;
        [DataMember()]
        public string RegistrarId{
            get { return _registrarId; }
            set {  _registrarId=value; }
        }

        string _registrar = string.Empty;
        [DataMember()]
        public string Registrar{
            get { return _registrar; }
            set {  _registrar=value; }
        }

        string _djdwid = string.Empty;
        [DataMember()]
        public string djdwid{
            get { return _djdwid; }
            set {  _djdwid=value; }
        }

        string _regUnitName = string.Empty;
        [DataMember()]
        public string RegUnitName{
            get { return _regUnitName; }
            set {  _regUnitName=value; }
        }

        DateTime _registerDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime RegisterDate{
            get { return _registerDate; }
            set {  _registerDate=value; }
        }

        /// <summary>
        /// State is a byte, so an int value needs an explicit cast. Values outside 0 to 255 wrap in
        /// an unchecked context and throw in a checked one.
        /// </summary>
        byte _state = DefaultValue.DefaultValueForByte;
        [DataMember()]
        public byte State{
            get { return _state; }
            set {  _state=value; }
        }

        /// <summary>
        /// last_modified has no setter logic, so it changes only when a caller assigns it; editing
        /// other properties does not touch it.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime last_modified{
            get { return _last_modified; }
            set {  _last_modified=value; }
        }

    }
}
