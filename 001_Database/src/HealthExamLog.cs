/*
 * Holds one health-exam log entry as a serializable record whose properties each read and write
 * one private field, with no checks or derived values. Its first seven properties and its last
 * four have the same names and types as in AppointmentNotice, so those members serialize under the
 * same names in both types. The members between them are all strings. Strings start empty, the two
 * dates start from the shared null-date default and State starts from the shared byte default.
 */
using System;

namespace Database
{
	/// <summary>
	/// Only the marked properties form the contract, written under their exact spelling in
	/// alphabetical order. The private fields are not part of it.
	/// </summary>
	[System.Runtime.Serialization.DataContractAttribute()]
	public class HealthExamLog
    {

        /// <summary>
        /// The serializer does not call this constructor, so after deserialization any member
        /// missing from the input is null, DateTime.MinValue or 0 rather than the field defaults
        /// below.
        /// </summary>
        public HealthExamLog()
        {
        }

        /// <summary>
        /// String fields start as string.Empty on construction. The setters store null as given, so
        /// a read can still return null after such an assignment.
        /// </summary>
        string _rzid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogId
        {
            get { return this._rzid; }
            set {this._rzid = value; }
        }
        string _czyid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorId
        {
            get { return this._czyid; }
            set {this._czyid = value; }
        }
        string _czyxm = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorName
        {
            get { return this._czyxm; }
            set {this._czyxm = value; }
        }
        DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime LogDate
        {
            get { return this._rq; }
            set {this._rq = value; }
        }
        string _status = string.Empty;
        /// <summary>
        /// The lower-case name is the serialized name, the same as in AppointmentNotice.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string status
        {
            get { return this._status; }
            set {this._status = value; }
        }
        string _rzbz = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogRemark
        {
            get { return this._rzbz; }
            set {this._rzbz = value; }
        }
        string _yhid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserId
        {
            get { return this._yhid; }
            set {this._yhid = value; }
        }
        /// <summary>
        /// ExamId and SubjectId are opaque strings. Nothing here checks that they point to existing
        /// records.
        /// </summary>
        string _tjid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ExamId
        {
            get { return this._tjid; }
            set {this._tjid = value; }
        }
        string _etid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SubjectId
        {
            get { return this._etid; }
            set {this._etid = value; }
        }
        /// <summary>
        /// Each of these members holds free text with no format or length rule, and none affects
        /// another when set.
        /// </summary>
        string _mr = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Mark
        {
            get { return this._mr; }
            set {this._mr = value; }
        }
        string _nn = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Note
        {
            get { return this._nn; }
            set {this._nn = value; }
        }
        string _qt = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Other
        {
            get { return this._qt; }
            set {this._qt = value; }
        }
        string _dan = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Egg
        {
            get { return this._dan; }
            set {this._dan = value; }
        }
        string _cai = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Vegetable
        {
            get { return this._cai; }
            set {this._cai = value; }
        }
        string _tshhw = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SpecialHandling
        {
            get { return this._tshhw; }
            set {this._tshhw = value; }
        }
        string _dzp = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string XrayImage
        {
            get { return this._dzp; }
            set {this._dzp = value; }
        }
        string _rou = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Meat
        {
            get { return this._rou; }
            set {this._rou = value; }
        }
        string _yu = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Fish
        {
            get { return this._yu; }
            set {this._yu = value; }
        }
        string _gan = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Liver
        {
            get { return this._gan; }
            set {this._gan = value; }
        }
        string _ygy = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Supervisor
        {
            get { return this._ygy; }
            set {this._ygy = value; }
        }
        /// <summary>
        /// Height is a string, so it is neither parsed nor range-checked. Values such as 170 and
        /// 170 cm are both accepted, and any arithmetic needs the caller to parse the value first.
        /// </summary>
        string _sg = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Height
        {
            get { return this._sg; }
            set {this._sg = value; }
        }
        string _qtsm = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OtherDescription
        {
            get { return this._qtsm; }
            set {this._qtsm = value; }
        }
        /// <summary>
        /// State accepts any byte from 0 to 255 and starts from the shared byte default.
        /// </summary>
        byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte State
        {
            get { return this._zt; }
            set {this._zt = value; }
        }
        string _dwid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId
        {
            get { return this._dwid; }
            set {this._dwid = value; }
        }
        string _jqid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MachineId
        {
            get { return this._jqid; }
            set {this._jqid = value; }
        }
        /// <summary>
        /// last_modified is not updated by any setter in this class. It changes only when a caller
        /// assigns it.
        /// </summary>
        DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime last_modified
        {
            get { return this._last_modified; }
            set {this._last_modified = value; }
        }
    }
}
