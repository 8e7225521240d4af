/*
 * Holds one item record as mutable values exposed through DataMember properties for
 * DataContractSerializer, each property plainly reading and writing its own private field.
 * Defaults come only from the field initializers: empty strings, false flags, and DefaultValue
 * constants for the two byte fields and both dates. Category id and category name are stored side
 * by side, and setting one does not update the other, so they stay consistent only if the caller
 * sets both.
 */
using System;
using System.Xml.Serialization;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Formatters.Binary;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Members have no explicit Name or Order, so property names are the wire names and members
    /// serialize alphabetically rather than in declaration order.
    /// </summary>
    [DataContract]
    public class DictionaryItem
    {
        /// <summary>
        /// Does nothing. A new instance relies on the field initializers, which
        /// DataContractSerializer skips when it builds an object from a payload, so absent strings
        /// come back null instead of empty.
        /// </summary>
        public DictionaryItem()
        {
        }
        private string _userId = string.Empty;
        private string _itemId = string.Empty;
        private string _categoryId = string.Empty;
        private string _categoryName = string.Empty;
        private string _subCategory = string.Empty;
        private string _code = string.Empty;
        private string _name = string.Empty;
        /// <summary>
        /// ParentCode is plain text; the class does not check that it equals the Code of any item.
        /// </summary>
        private string _parentCode = string.Empty;
        private bool _isLocked = false;
        private bool _isDisabled = false;
        private string _standardLevel = string.Empty;
        /// <summary>
        /// SortOrder is a byte here, unlike the int SortOrder of ModuleFunctionSetting, so it holds
        /// only 0 to 255. An unchecked (byte)300 stores 44, which then sorts before an item set to
        /// 45.
        /// </summary>
        private byte _sortOrder = DefaultValue.DefaultValueForByte;
        private string _description = string.Empty;
        /// <summary>
        /// Status is also a byte, limited to 0 through 255, and starts from the shared DefaultValue
        /// constant rather than a literal.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// DateTime is a value type and cannot be null, so an unset VersionDate holds
        /// DefaultValue.DefaultValueForNullDate and must be compared against that constant.
        /// </summary>
        private DateTime _versionDate = DefaultValue.DefaultValueForNullDate;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        [DataMember]
        public string ItemId
        {
            get { return _itemId; }
            set { _itemId = value; }
        }
        [DataMember]
        public string CategoryId
        {
            get { return _categoryId; }
            set { _categoryId = value; }
        }
        [DataMember]
        public string CategoryName
        {
            get { return _categoryName; }
            set { _categoryName = value; }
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
        public string ParentCode
        {
            get { return _parentCode; }
            set { _parentCode = value; }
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
        public string StandardLevel
        {
            get { return _standardLevel; }
            set { _standardLevel = value; }
        }
        [DataMember]
        public byte SortOrder
        {
            get { return _sortOrder; }
            set { _sortOrder = value; }
        }
        [DataMember]
        public string Description
        {
            get { return _description; }
            set { _description = value; }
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
        /// <summary>
        /// This spelling is the serialized member name, so renaming it breaks payloads that use
        /// last_modified.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    } //end class

}
