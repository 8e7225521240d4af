/*
 * Maps one record of a local table, named by SourceTable and dybid, to an entry in the HIS through
 * link_id, link_mc, link_type, link_code and link_other. Every property is a data member that
 * passes its value straight through, and the lower-case property names are also the serialized
 * member names. The class has no rules of its own, so callers keep the local and HIS sides
 * matched.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    // 与HIS医院信息系统链接
    [DataContract]
    public class dm_xtgl_his_link
    {
        /// <summary>
        /// No constructor is declared, so the language gives a public parameterless one that runs
        /// these initializers. Deserialization bypasses it, and missing strings arrive as null.
        /// </summary>
        private string _userId = string.Empty;
        private string _parentId = string.Empty;
        /// <summary>
        /// SourceTable and dybid together name the local side of the link. Nothing here checks that
        /// the table or the id exists.
        /// </summary>
        private string _sourceTable = string.Empty;
        private string _dybid = string.Empty;
        /// <summary>
        /// All link values are strings, so ids from the HIS are carried as text, and comparing them
        /// depends on exact text, not on numeric value.
        /// </summary>
        private string _link_id = string.Empty;
        private string _link_mc = string.Empty;
        private string _link_type = string.Empty;
        private string _link_code = string.Empty;
        private string _link_other = string.Empty;
        private string _unitId = string.Empty;
        /// <summary>
        /// A byte, 0 to 255. An unchecked (byte)300 stores 44.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// If the input omits this member, the value is DateTime.MinValue, not the DefaultValue
        /// null-date constant.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// With no Order set, members are sorted by ordinal name, so upper-case names such as
        /// ParentId, SourceTable, Status, UnitId and UserId come before dybid, last_modified and
        /// the link_ members.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get
            {
                return _userId;
            }
            // Stores the value as given. Null replaces the string.Empty default.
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

        // 对应表
        [DataMember]
        public string SourceTable
        {
            get
            {
                return _sourceTable;
            }
            set
            {
                _sourceTable = value;
            }
        }

        // 对应表ID
        [DataMember]
        public string dybid
        {
            get
            {
                return _dybid;
            }
            set
            {
                _dybid = value;
            }
        }

        // 链接ID
        [DataMember]
        public string link_id
        {
            get
            {
                return _link_id;
            }
            set
            {
                _link_id = value;
            }
        }

        // 链接名称
        [DataMember]
        public string link_mc
        {
            get
            {
                return _link_mc;
            }
            set
            {
                _link_mc = value;
            }
        }

        // 链接类型
        [DataMember]
        public string link_type
        {
            get
            {
                return _link_type;
            }
            set
            {
                _link_type = value;
            }
        }

        // 链接编码
        [DataMember]
        public string link_code
        {
            get
            {
                return _link_code;
            }
            set
            {
                _link_code = value;
            }
        }

        // 链接其他
        [DataMember]
        public string link_other
        {
            get
            {
                return _link_other;
            }
            set
            {
                _link_other = value;
            }
        }

        // 单位ID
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

        // 状态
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

        // 更新日期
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
