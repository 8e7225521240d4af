/*
 * Describes one field of an interface setup: a type code and type name, a field label and field
 * name, and explanatory text, grouped under ParentId. Each property is a data member that stores
 * and returns its field unchanged. The pairs of code and display text are kept separately, and
 * nothing here keeps them in step.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    ///接口设置
    /// </summary>
    [DataContract]
    public class dm_xtgl_interface
    {
        /// <summary>
        /// Deserialization skips these initializers, so string members missing from the input
        /// arrive as null rather than string.Empty.
        /// </summary>
        private string _userId = string.Empty;//用户号
        private string _parentId = string.Empty;
        /// <summary>
        /// FieldType and typeName are stored separately. Changing the type code does not update its
        /// name.
        /// </summary>
        private string _fieldType = string.Empty;//类型
        private string _typeName = string.Empty;//类型名称
        /// <summary>
        /// FieldLabel and FieldName are independent strings. Neither setter checks or fills the
        /// other.
        /// </summary>
        private string _FieldLabel = string.Empty;//字段
        private string _FieldName = string.Empty;//字段名称
        private string _Description = string.Empty;//解释
        /// <summary>
        /// Byte range 0 to 255. Assigning an int needs a cast.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;//状态
        /// <summary>
        /// Starts at the DefaultValue null-date constant when built in code.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;//更新日期
        /// <summary>
        /// Applies only the initializers above.
        /// </summary>
        public dm_xtgl_interface() { }

        /// <summary>
        /// 用户号
        /// </summary>
        [DataMember]
        public string UserId
        {
            get
            {
                return _userId;
            }
            set
            {
                _userId = value;
            }
        }

        [DataMember]
        public string ParentId
        {
            get
            {
                return _parentId;
            }
            set
            {
                _parentId = value;
            }
        }

        /// <summary>
        /// 类型
        /// </summary>
        [DataMember]
        public string FieldType
        {
            get
            {
                return _fieldType;
            }
            set
            {
                _fieldType = value;
            }
        }

        /// <summary>
        /// 类型名称
        /// </summary>
        [DataMember]
        public string typeName
        {
            // The contract member name is exactly typeName, and names are matched
            // case-sensitively, so incoming data labelled TypeName is not bound to this property.
            get
            {
                return _typeName;
            }
            set
            {
                _typeName = value;
            }
        }

        /// <summary>
        /// 字段
        /// </summary>
        [DataMember]
        public string FieldLabel
        {
            get
            {
                return _FieldLabel;
            }
            set
            {
                _FieldLabel = value;
            }
        }

        /// <summary>
        /// 字段名称
        /// </summary>
        [DataMember]
        public string FieldName
        {
            get
            {
                return _FieldName;
            }
            set
            {
                _FieldName = value;
            }
        }

        /// <summary>
        /// 解释
        /// </summary>
        [DataMember]
        public string Description
        {
            get
            {
                return _Description;
            }
            set
            {
                _Description = value;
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
