/*
 * Holds one coded clinical term as a flat record that a DataContractSerializer can write and read,
 * and every public property is marked as a data member. Each property reads or writes its own
 * private field directly, with no checks and no derived values, so callers own every rule about
 * the values. Code and ParentCode are plain strings, and nothing here ties a ParentCode to an
 * existing Code or stops a term from naming itself as parent.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No Name or Namespace is given, so the contract takes the class name and a namespace built
    /// from the CLR namespace; renaming the class or moving it to another namespace changes which
    /// serialized data it matches.
    /// </summary>
    [DataContract]
    public class ClinicalTerm
    {
        /// <summary>
        /// These initializers only run through the constructor. The data contract deserializer
        /// builds objects without calling it, so a member missing from incoming data is left null
        /// rather than string.Empty.
        /// </summary>
        private string _userId = string.Empty;
        private string _code = string.Empty;//代码
        private string _parentCode = string.Empty;//父代码
        /// <summary>
        /// IsValid and IsDisabled are separate flags. Neither setter touches the other, so a term
        /// can be both valid and disabled at once.
        /// </summary>
        private bool _isValid = false;
        private string _category = string.Empty;//类别
        private string _name = string.Empty;//名称
        private string _pinyinCode = string.Empty;//拼音索引
        /// <summary>
        /// Starts at DefaultValue.DefaultValueForInt. Code that checks whether an order was ever
        /// set should compare against that constant, not against a literal.
        /// </summary>
        private int _sortOrder = DefaultValue.DefaultValueForInt;//序号
        private bool _isDefault = false;//默认值
        private string _description = string.Empty;
        private bool _isDisabled = false;//停用
        /// <summary>
        /// A byte, so only 0 to 255 fit. An int must be cast before it is assigned, and an
        /// unchecked cast wraps: (byte)256 stores 0.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;//状态
        private string _unitId = string.Empty;//单位ID
        /// <summary>
        /// Starts at the named null-date constant from DefaultValue. A deserialized object that
        /// lacks this member holds DateTime.MinValue instead, because the initializer is skipped.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;//更新日期
        /// <summary>
        /// Runs the field initializers above, so terms built in code start from string.Empty, false
        /// and the DefaultValue constants.
        /// </summary>
        public ClinicalTerm() { }

        [DataMember]
        public string UserId
        {
            get
            {
                return _userId;
            }
            // Stores the value as given, null included, so a caller can replace the string.Empty
            // default with null.
            set
            {
                _userId = value;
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

        /// <summary>
        /// 类别
        /// </summary>
        [DataMember]
        public string Category
        {
            get
            {
                return _category;
            }
            set
            {
                _category = value;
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

        /// <summary>
        /// 序号
        /// </summary>
        [DataMember]
        public int SortOrder
        {
            get
            {
                return _sortOrder;
            }
            set
            {
                _sortOrder = value;
            }
        }

        /// <summary>
        /// 默认值
        /// </summary>
        [DataMember]
        public bool IsDefault
        {
            get
            {
                return _isDefault;
            }
            set
            {
                _isDefault = value;
            }
        }

        [DataMember]
        public string Description
        {
            get
            {
                return _description;
            }
            set
            {
                _description = value;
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
