/*
 * Holds the values of one record, with one private backing field per public property and every
 * property a [DataMember] for DataContractSerializer; the accessors only read and write their
 * field. Besides its own Code and Name, the record carries CategoryId together with CategoryName
 * and ParentCategory as separate strings, so each keeps whatever was set and none is derived from
 * another here. New instances start with empty strings, false flags and the DefaultValue
 * constants.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// With no Name or Order on any [DataMember], wire names equal the property names as spelled,
    /// including status and last_modified, and members are written alphabetically; renaming a
    /// property changes the contract.
    /// </summary>
    [DataContract]
    public class DataDictionaryItem
    {
        /// <summary>
        /// Field initializers are skipped when DataContractSerializer creates an instance, so a
        /// string missing from the payload arrives as null rather than string.Empty.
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
        private DateTime _LogDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime LogDate
        {
            get { return _LogDate; }
            set { _LogDate = value; }
        }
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
        private string _ItemDictionaryId = string.Empty;
        [DataMember]
        public string ItemDictionaryId
        {
            get { return _ItemDictionaryId; }
            set { _ItemDictionaryId = value; }
        }
        private string _CategoryId = string.Empty;
        [DataMember]
        public string CategoryId
        {
            get { return _CategoryId; }
            set { _CategoryId = value; }
        }
        private string _CategoryName = string.Empty;
        [DataMember]
        public string CategoryName
        {
            get { return _CategoryName; }
            set { _CategoryName = value; }
        }
        /// <summary>
        /// A plain string held beside CategoryId; setting one does not update the other.
        /// </summary>
        private string _ParentCategory = string.Empty;
        [DataMember]
        public string ParentCategory
        {
            get { return _ParentCategory; }
            set { _ParentCategory = value; }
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
        /// <summary>
        /// Only the parent's code is stored, so finding the parent item means looking it up by this
        /// string.
        /// </summary>
        private string _ParentCode = string.Empty;
        [DataMember]
        public string ParentCode
        {
            get { return _ParentCode; }
            set { _ParentCode = value; }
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
        private string _NoteLevel = string.Empty;
        [DataMember]
        public string NoteLevel
        {
            get { return _NoteLevel; }
            set { _NoteLevel = value; }
        }
        /// <summary>
        /// As a byte, SortOrder allows 256 distinct values, 0 to 255; a cast from int in an
        /// unchecked context wraps, e.g. (byte)256 is 0.
        /// </summary>
        private byte _SortOrder = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte SortOrder
        {
            get { return _SortOrder; }
            set { _SortOrder = value; }
        }
        private string _Description = string.Empty;
        [DataMember]
        public string Description
        {
            get { return _Description; }
            set { _Description = value; }
        }
        private byte _State = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _State; }
            set { _State = value; }
        }
        /// <summary>
        /// Version is a DateTime, not a counter, and starts at the same null-date constant as the
        /// other dates, so a default instance's Version equals that constant.
        /// </summary>
        private DateTime _Version = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime Version
        {
            get { return _Version; }
            set { _Version = value; }
        }
        /// <summary>
        /// last_modified does not change on its own when other properties are set; a caller must
        /// assign it.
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
