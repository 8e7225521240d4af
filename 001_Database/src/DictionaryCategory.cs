/*
 * Holds one category record as a set of mutable values that DataContractSerializer can write and
 * read, with each public property marked as a data member and backed by one private field. Nothing
 * runs in the class beyond field initializers: strings start empty, flags start false, and the
 * status byte and both dates start from shared DefaultValue constants. No getter or setter
 * validates or derives anything, so callers own any consistency between the identifier strings.
 */
using System;
using System.Xml.Serialization;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Formatters.Binary;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With DataContract, only DataMember members are serialized. These carry no Name or Order, so
    /// each wire name is the property name and members are written in alphabetical order; renaming
    /// a property changes the contract.
    /// </summary>
    [DataContract]
    public class DictionaryCategory
    {
        /// <summary>
        /// The body is empty, so defaults come from the field initializers below.
        /// DataContractSerializer neither calls this constructor nor runs those initializers when
        /// it deserializes, so a member missing from a payload comes back null, false or zero
        /// instead.
        /// </summary>
        public DictionaryCategory()
        {
        }
        private string _userId = string.Empty;
        private string _categoryId = string.Empty;
        private string _moduleId = string.Empty;
        private string _parentCategoryId = string.Empty;
        private string _category = string.Empty;
        private string _subCategory = string.Empty;
        private string _code = string.Empty;
        private string _name = string.Empty;
        private bool _isLocked = false;
        private bool _isDisabled = false;
        private bool _isVerified = false;
        private string _standardLevel = string.Empty;
        /// <summary>
        /// A byte limits Status to 0 through 255. A larger int needs an explicit cast and wraps in
        /// an unchecked context, so (byte)256 stores 0.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// DateTime cannot be null, so an unset date holds this DefaultValue constant; test against
        /// DefaultValue.DefaultValueForNullDate, not against null.
        /// </summary>
        private DateTime _versionDate = DefaultValue.DefaultValueForNullDate;
        private string _description = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


        [DataMember]
        public string UserId
        {
            get { return _userId; }
            // The setter does no check, so assigning null replaces the empty-string default and
            // readers cannot assume a non-null value.
            set { _userId = value; }
        }
        [DataMember]
        public string CategoryId
        {
            get { return _categoryId; }
            set { _categoryId = value; }
        }
        [DataMember]
        public string ModuleId
        {
            get { return _moduleId; }
            set { _moduleId = value; }
        }
        [DataMember]
        public string ParentCategoryId
        {
            get { return _parentCategoryId; }
            set { _parentCategoryId = value; }
        }
        [DataMember]
        public string Category
        {
            get { return _category; }
            set { _category = value; }
        }
        [DataMember]
        public string SubCategory
        {
            get { return _subCategory; }
            set { _subCategory = value; }
        }
        [DataMember]
        public string Code
        {
            get { return _code; }
            set { _code = value; }
        }
        [DataMember]
        public string Name
        {
            get { return _name; }
            set { _name = value; }
        }
        [DataMember]
        public bool IsLocked
        {
            get { return _isLocked; }
            set { _isLocked = value; }
        }
        [DataMember]
        public bool IsDisabled
        {
            get { return _isDisabled; }
            set { _isDisabled = value; }
        }
        [DataMember]
        public bool IsVerified
        {
            get { return _isVerified; }
            set { _isVerified = value; }
        }
        [DataMember]
        public string StandardLevel
        {
            get { return _standardLevel; }
            set { _standardLevel = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public DateTime VersionDate
        {
            get { return _versionDate; }
            set { _versionDate = value; }
        }
        [DataMember]
        public string Description
        {
            get { return _description; }
            set { _description = value; }
        }
        /// <summary>
        /// The lowercase name with an underscore is also the serialized member name, so it must
        /// stay as written for payloads using that name to match.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    } //end class

}
