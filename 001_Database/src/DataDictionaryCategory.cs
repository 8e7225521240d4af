/*
 * Holds the values of one record as a plain data carrier: each private field backs one public
 * property whose getter and setter only read and write it, and every property is marked
 * [DataMember] so the object can pass through DataContractSerializer. There is no validation, no
 * computed value and no required call order. A newly constructed instance has no null strings and
 * every bool false, and its dates and byte come from the shared DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Serialization is opt-in under [DataContract]: only [DataMember] members are written. No
    /// member sets Name or Order, so each wire name is the property name exactly as spelled, and
    /// members go out in alphabetical order.
    /// </summary>
    [DataContract]
    public class DataDictionaryCategory
    {
        /// <summary>
        /// DataContractSerializer builds instances without running field initializers, so a member
        /// absent from an incoming payload reads back null, not string.Empty; only objects made
        /// with new get these defaults.
        /// </summary>
        private string _LogId = string.Empty;
        [DataMember]
        public string LogId
        {
            get { return _LogId; }
            set { _LogId = value; }
        }
        private string _OperatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _OperatorId; }
            set { _OperatorId = value; }
        }
        private string _OperatorName = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _OperatorName; }
            set { _OperatorName = value; }
        }
        /// <summary>
        /// DateTime cannot be null, so an unset date holds DefaultValue.DefaultValueForNullDate;
        /// code that needs to know whether a date was set must compare with that constant.
        /// </summary>
        private DateTime _LogDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime LogDate
        {
            get { return _LogDate; }
            set { _LogDate = value; }
        }
        /// <summary>
        /// The lowercase spelling is also the serialized name, so renaming this to Status changes
        /// the contract seen by the other side.
        /// </summary>
        private string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        private string _LogRemark = string.Empty;
        [DataMember]
        public string LogRemark
        {
            get { return _LogRemark; }
            set { _LogRemark = value; }
        }
        private string _UserId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _UserId; }
            set { _UserId = value; }
        }
        private string _CategoryId = string.Empty;
        [DataMember]
        public string CategoryId
        {
            get { return _CategoryId; }
            set { _CategoryId = value; }
        }
        private string _ModuleId = string.Empty;
        [DataMember]
        public string ModuleId
        {
            get { return _ModuleId; }
            set { _ModuleId = value; }
        }
        /// <summary>
        /// Only the parent's id string is kept, not an object, so reaching the parent means looking
        /// it up by this value.
        /// </summary>
        private string _ParentCategoryId = string.Empty;
        [DataMember]
        public string ParentCategoryId
        {
            get { return _ParentCategoryId; }
            set { _ParentCategoryId = value; }
        }
        private string _ListCode = string.Empty;
        [DataMember]
        public string ListCode
        {
            get { return _ListCode; }
            set { _ListCode = value; }
        }
        private string _GroupListCode = string.Empty;
        [DataMember]
        public string GroupListCode
        {
            get { return _GroupListCode; }
            set { _GroupListCode = value; }
        }
        private string _Code = string.Empty;
        [DataMember]
        public string Code
        {
            get { return _Code; }
            set { _Code = value; }
        }
        private string _Name = string.Empty;
        [DataMember]
        public string Name
        {
            get { return _Name; }
            set { _Name = value; }
        }
        private bool _IsSystem = false;
        [DataMember]
        public bool IsSystem
        {
            get { return _IsSystem; }
            set { _IsSystem = value; }
        }
        private bool _IsDisabled = false;
        [DataMember]
        public bool IsDisabled
        {
            get { return _IsDisabled; }
            set { _IsDisabled = value; }
        }
        /// <summary>
        /// Both this and IsDisabled start false, so a new instance reads as neither valid nor
        /// disabled until a caller sets them.
        /// </summary>
        private bool _IsValid = false;
        [DataMember]
        public bool IsValid
        {
            get { return _IsValid; }
            set { _IsValid = value; }
        }
        private string _NoteLevel = string.Empty;
        [DataMember]
        public string NoteLevel
        {
            get { return _NoteLevel; }
            set { _NoteLevel = value; }
        }
        /// <summary>
        /// A byte spans 0 to 255; storing an int here needs a cast, which in an unchecked context
        /// keeps only the low eight bits, e.g. (byte)300 is 44.
        /// </summary>
        private byte _State = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _State; }
            set { _State = value; }
        }
        private DateTime _Version = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime Version
        {
            get { return _Version; }
            set { _Version = value; }
        }
        private string _Description = string.Empty;
        [DataMember]
        public string Description
        {
            get { return _Description; }
            set { _Description = value; }
        }
        /// <summary>
        /// Nothing in this class updates last_modified when other properties change; a caller must
        /// set it.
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
