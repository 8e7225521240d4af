/*
 * Describes one form field's settings: identifiers, display and type strings, a width, a group of
 * boolean switches about required status and value entry, and audit dates. Each property forwards
 * to its private field with no checks, so the flags can hold any mix, for example required false
 * with RequiredFlag true, and nothing here resolves such a mix. The class is Serializable and has
 * no data contract attributes, so field-based serialization covers every private field.
 */
using System;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Serializers that use the Serializable model write each private field under its own name.
    /// Adding, removing or renaming a field therefore changes what stored or transmitted data must
    /// contain.
    /// </summary>
    [Serializable()]
    public class FieldDescription
    {
        private Int32 _fieldDescriptionId = eroStandComm.DefaultValue.DefaultValueForInt;
        private Int32 _fieldId = eroStandComm.DefaultValue.DefaultValueForInt;
        private Int32 _blockId = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _displayCode = string.Empty;
        private string _fieldName = string.Empty;
        private string _fieldType = string.Empty;
        /// <summary>
        /// FieldWidth is an int with no range check, so a zero or negative value is accepted as is.
        /// </summary>
        private Int32 _fieldWidth = eroStandComm.DefaultValue.DefaultValueForInt;
        private bool _required = false;
        private bool _canToggleRequired = false;
        private bool _requiredFlag = false;
        private bool _canSetValue = false;
        private bool _unitCanSetValue = false;
        private bool _allowCustomValue = false;
        /// <summary>
        /// ValueSet and CodeTableName are free strings, and this class does not parse them or check
        /// them against anything.
        /// </summary>
        private string _valueSet = string.Empty;
        private string _fieldNote = string.Empty;
        private string _codeTableName = string.Empty;
        private bool _isFilterable = false;
        private bool _isExportable = false;
        private string _remark = string.Empty;
        /// <summary>
        /// Version is a DateTime rather than a number, and it starts at the same null-date default
        /// as last_modified.
        /// </summary>
        private DateTime _version = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private bool _categoryRequired = false;
        /// <summary>
        /// The Int16 backing field is exposed as short, which is the same type, so only values from
        /// -32768 to 32767 can be stored.
        /// </summary>
        private Int16 _categoryRequiredType = eroStandComm.DefaultValue.DefaultValueForInt16;

        #region 构造函数
        public FieldDescription()
        { }
        #endregion
        #region Public Properties
        public int FieldDescriptionId
        {
            get { return _fieldDescriptionId; }
            set { _fieldDescriptionId = value; }
        }
        public int FieldId
        {
            get { return _fieldId; }
            set { _fieldId = value; }
        }
        public int BlockId
        {
            get { return _blockId; }
            set { _blockId = value; }
        }
        public string DisplayCode
        {
            get { return _displayCode; }
            set { _displayCode = value; }
        }
        public string FieldName
        {
            get { return _fieldName; }
            set { _fieldName = value; }
        }
        public string FieldType
        {
            get { return _fieldType; }
            set { _fieldType = value; }
        }
        public int FieldWidth
        {
            get { return _fieldWidth; }
            set { _fieldWidth = value; }
        }
        /// <summary>
        /// The lowercase property required has its own field and is separate from RequiredFlag and
        /// CategoryRequired.
        /// </summary>
        public bool required
        {
            get { return _required; }
            set { _required = value; }
        }
        public bool CanToggleRequired
        {
            get { return _canToggleRequired; }
            set { _canToggleRequired = value; }
        }
        public bool RequiredFlag
        {
            get { return _requiredFlag; }
            set { _requiredFlag = value; }
        }
        public bool CanSetValue
        {
            get { return _canSetValue; }
            set { _canSetValue = value; }
        }
        public bool UnitCanSetValue
        {
            get { return _unitCanSetValue; }
            set { _unitCanSetValue = value; }
        }
        public bool AllowCustomValue
        {
            get { return _allowCustomValue; }
            set { _allowCustomValue = value; }
        }
        public string ValueSet
        {
            get { return _valueSet; }
            set { _valueSet = value; }
        }
        public string FieldNote
        {
            get { return _fieldNote; }
            set { _fieldNote = value; }
        }
        public string CodeTableName
        {
            get { return _codeTableName; }
            set { _codeTableName = value; }
        }
        public bool IsFilterable
        {
            get { return _isFilterable; }
            set { _isFilterable = value; }
        }
        public bool IsExportable
        {
            get { return _isExportable; }
            set { _isExportable = value; }
        }
        public string Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }
        public DateTime Version
        {
            get { return _version; }
            set { _version = value; }
        }
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        public bool CategoryRequired
        {
            get { return _categoryRequired; }
            set { _categoryRequired = value; }
        }
        public short CategoryRequiredType
        {
            get { return _categoryRequiredType; }
            set { _categoryRequiredType = value; }
        }
        #endregion
    }
}
