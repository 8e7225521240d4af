/*
 * Holds one module function setting as mutable values for DataContractSerializer, with each
 * property a plain read and write of its private field. Strings start empty, the flag starts
 * false, and the four int fields, the status byte and the date start from DefaultValue constants.
 * The class ties no fields together: ordering numbers, identifiers and the access count change
 * only when a caller sets them.
 */
using System;
using System.Xml.Serialization;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Formatters.Binary;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class ModuleFunctionSetting
    {
        /// <summary>
        /// DataContractSerializer neither calls this empty constructor nor runs the field
        /// initializers, so a member missing from a payload deserializes as null or zero rather
        /// than these defaults.
        /// </summary>
        public ModuleFunctionSetting()
        {
        }
        private string _userId = string.Empty;
        /// <summary>
        /// ParentId and ModuleId are separate strings. Nothing here checks that either refers to an
        /// existing record.
        /// </summary>
        private string _parentId = string.Empty;
        private string _moduleId = string.Empty;
        private string _moduleName = string.Empty;
        private string _businessType = string.Empty;
        private string _code = string.Empty;
        private string _name = string.Empty;
        /// <summary>
        /// SortOrder, Position and Sequence are independent ints. Each setter changes only its own
        /// field, so code that reorders entries must set whichever of them its readers sort by.
        /// </summary>
        private int _sortOrder = DefaultValue.DefaultValueForInt;
        private int _position = DefaultValue.DefaultValueForInt;
        private int _sequence = DefaultValue.DefaultValueForInt;
        private string _unit = string.Empty;
        /// <summary>
        /// The setter replaces the value rather than adding to it, so counting up means reading,
        /// adding one and setting. An int wraps past 2147483647 to -2147483648 in an unchecked
        /// context.
        /// </summary>
        private int _accessCount = DefaultValue.DefaultValueForInt;
        private bool _isDisabled = false;
        private string _remark = string.Empty;
        /// <summary>
        /// A byte limits Status to 0 through 255.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        [DataMember]
        public string ParentId
        {
            get { return _parentId; }
            set { _parentId = value; }
        }
        [DataMember]
        public string ModuleId
        {
            get { return _moduleId; }
            set { _moduleId = value; }
        }
        [DataMember]
        public string ModuleName
        {
            get { return _moduleName; }
            set { _moduleName = value; }
        }
        [DataMember]
        public string BusinessType
        {
            get { return _businessType; }
            set { _businessType = value; }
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
        public int SortOrder
        {
            get { return _sortOrder; }
            set { _sortOrder = value; }
        }
        [DataMember]
        public int Position
        {
            get { return _position; }
            set { _position = value; }
        }
        [DataMember]
        public int Sequence
        {
            get { return _sequence; }
            set { _sequence = value; }
        }
        [DataMember]
        public string Unit
        {
            get { return _unit; }
            set { _unit = value; }
        }
        [DataMember]
        public int AccessCount
        {
            get { return _accessCount; }
            set { _accessCount = value; }
        }
        [DataMember]
        public bool IsDisabled
        {
            get { return _isDisabled; }
            set { _isDisabled = value; }
        }
        [DataMember]
        public string Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        /// <summary>
        /// The name stays lowercase with an underscore because it is also the serialized member
        /// name.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    } //end class

}
