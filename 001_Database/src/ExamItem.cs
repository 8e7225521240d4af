/*
 * Carries one lab or examination item as a serializable record: its identity (ItemId, Code,
 * ParentCode), display and lookup text, reference values, flags and bookkeeping fields. Every
 * property is a data member that reads and writes its own private field with no validation or
 * computed result. The reference data is kept two ways at once: as the decimal pair
 * StandardRangeLow and StandardRangeHigh, and as the free-text Standard, ObjectStandard and Range
 * strings. Nothing in the class keeps these consistent, so any code that writes one form and reads
 * the other has to keep them in step itself.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 化验检查项目
    /// </summary>
    [DataContract]
    public class ExamItem
    {
        /// <summary>
        /// Initializers run only when the constructor is called. Deserialization skips it, so
        /// string members absent from the input arrive as null, not string.Empty.
        /// </summary>
        private string _userId = string.Empty;
        /// <summary>
        /// ItemId and Code are independent strings. Setting one never fills in or checks the other.
        /// </summary>
        private string _itemId = string.Empty;
        private string _code = string.Empty;
        /// <summary>
        /// ParentCode is a plain string link. Nothing here checks that a parent with that Code
        /// exists.
        /// </summary>
        private string _parentCode = string.Empty;
        private string _name = string.Empty;
        private bool _isValid = false;
        private string _businessAttribute = string.Empty;
        private string _pinyinCode = string.Empty;
        private string _businessName = string.Empty;
        /// <summary>
        /// Stored on its own. No code in the class reads it to choose between the decimal bounds
        /// and the text fields.
        /// </summary>
        private bool _isSingleValue = false;
        private string _objectStandard = string.Empty;
        /// <summary>
        /// Both bounds start at DefaultValue.DefaultValueForDecimal. Decimal has no null, so a
        /// bound that was never set shows up as that constant, and callers must test for it.
        /// </summary>
        private decimal _standardRangeLow = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// No check keeps StandardRangeLow at or below StandardRangeHigh: setting low to 5.0 and
        /// high to 3.5 stores both unchanged.
        /// </summary>
        private decimal _standardRangeHigh = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Unit is free text with no link to UnitId below; one is a measurement label, the other a
        /// separate identifier string.
        /// </summary>
        private string _unit = string.Empty;
        private string _standard = string.Empty;
        private string _kind = string.Empty;
        private string _range = string.Empty;
        private bool _isDisabled = false;
        private string _clinicalReason = string.Empty;
        private string _remark = string.Empty;
        private string _unitId = string.Empty;
        /// <summary>
        /// A byte holds only 0 to 255. An int must be cast to be assigned, and an unchecked
        /// (byte)300 stores 44.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// If deserialized data omits this member, it holds DateTime.MinValue rather than the
        /// DefaultValue null-date constant, because the initializer does not run.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Callers that build an item in code get the initializer values above; nothing else is set
        /// up here.
        /// </summary>
        public ExamItem() { }

        /// <summary>
        /// With no Order given, DataContractSerializer writes members sorted by name rather than in
        /// the order they are declared, so moving properties around does not change the output.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get
            {
                return _userId;
            }
            // Stores whatever is assigned, null included, with no trimming or checks.
            set
            {
                _userId = value;
            }
        }

        /// <summary>
        /// 项目ID
        /// </summary>
        [DataMember]
        public string ItemId
        {
            get
            {
                return _itemId;
            }
            set
            {
                _itemId = value;
            }
        }

        /// <summary>
        /// 代码
        /// </summary>
        [DataMember]
        public string Code
        {
            get
            {
                return _code;
            }
            set
            {
                _code = value;
            }
        }

        /// <summary>
        /// 父代码
        /// </summary>
        [DataMember]
        public string ParentCode
        {
            get
            {
                return _parentCode;
            }
            set
            {
                _parentCode = value;
            }
        }

        /// <summary>
        /// 名称
        /// </summary>
        [DataMember]
        public string Name
        {
            get
            {
                return _name;
            }
            set
            {
                _name = value;
            }
        }

        [DataMember]
        public bool IsValid
        {
            get
            {
                return _isValid;
            }
            set
            {
                _isValid = value;
            }
        }

        [DataMember]
        public string BusinessAttribute
        {
            get
            {
                return _businessAttribute;
            }
            set
            {
                _businessAttribute = value;
            }
        }

        /// <summary>
        /// 拼音索引
        /// </summary>
        [DataMember]
        public string PinyinCode
        {
            get
            {
                return _pinyinCode;
            }
            set
            {
                _pinyinCode = value;
            }
        }

        [DataMember]
        public string BusinessName
        {
            get
            {
                return _businessName;
            }
            set
            {
                _businessName = value;
            }
        }

        [DataMember]
        public bool IsSingleValue
        {
            get
            {
                return _isSingleValue;
            }
            set
            {
                _isSingleValue = value;
            }
        }

        [DataMember]
        public string ObjectStandard
        {
            get
            {
                return _objectStandard;
            }
            set
            {
                _objectStandard = value;
            }
        }

        /// <summary>
        /// 定量标准值范围1
        /// </summary>
        [DataMember]
        public decimal StandardRangeLow
        {
            // Returns the stored decimal as is. No rounding or scaling is applied, so 4.50 and 4.5
            // are kept as they were set.
            get
            {
                return _standardRangeLow;
            }
            set
            {
                _standardRangeLow = value;
            }
        }

        /// <summary>
        /// 定量标准值范围2
        /// </summary>
        [DataMember]
        public decimal StandardRangeHigh
        {
            get
            {
                return _standardRangeHigh;
            }
            set
            {
                _standardRangeHigh = value;
            }
        }

        /// <summary>
        /// 单位
        /// </summary>
        [DataMember]
        public string Unit
        {
            get
            {
                return _unit;
            }
            set
            {
                _unit = value;
            }
        }

        [DataMember]
        public string Standard
        {
            get
            {
                return _standard;
            }
            set
            {
                _standard = value;
            }
        }

        [DataMember]
        public string Kind
        {
            get
            {
                return _kind;
            }
            set
            {
                _kind = value;
            }
        }

        [DataMember]
        public string Range
        {
            get
            {
                return _range;
            }
            set
            {
                _range = value;
            }
        }

        /// <summary>
        /// 停用
        /// </summary>
        [DataMember]
        public bool IsDisabled
        {
            get
            {
                return _isDisabled;
            }
            set
            {
                _isDisabled = value;
            }
        }

        [DataMember]
        public string ClinicalReason
        {
            get
            {
                return _clinicalReason;
            }
            set
            {
                _clinicalReason = value;
            }
        }

        /// <summary>
        /// 备注
        /// </summary>
        [DataMember]
        public string Remark
        {
            get
            {
                return _remark;
            }
            set
            {
                _remark = value;
            }
        }

        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get
            {
                return _unitId;
            }
            set
            {
                _unitId = value;
            }
        }

        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public byte Status
        {
            get
            {
                return _status;
            }
            set
            {
                _status = value;
            }
        }

        /// <summary>
        /// 更新日期
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            set
            {
                _last_modified = value;
            }
        }
    }
}
