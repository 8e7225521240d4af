/*
 * Describes one node of a code tree (Code, ParentCode, IsLeaf) tagged with a specialty, as a
 * serializable record. Every property just passes through its private field, so callers decide
 * whether a node really is a leaf and whether its parent exists.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The contract name and namespace come from the class and its CLR namespace because none is
    /// given here.
    /// </summary>
    [DataContract]
    public class HierarchyNode
    {
        /// <summary>
        /// Deserialization does not run these initializers, so members missing from the input stay
        /// null or zero instead.
        /// </summary>
        private string _userId = string.Empty;
        private string _code = string.Empty;
        private string _parentCode = string.Empty;
        /// <summary>
        /// IsLeaf is stored, not computed. Adding a child under this Code does not clear it.
        /// </summary>
        private bool _isLeaf = false;
        private string _name = string.Empty;
        private string _specialty = string.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// SortOrder is a byte here, so orders above 255 do not fit: an unchecked (byte)300 stores
        /// 44.
        /// </summary>
        private byte _sortOrder = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Starts at the DefaultValue null-date constant when built in code, but at
        /// DateTime.MinValue when absent from deserialized data.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Runs the initializers above. It is the only place the starting values are applied.
        /// </summary>
        public HierarchyNode() { }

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
        public bool IsLeaf
        {
            get
            {
                return _isLeaf;
            }
            set
            {
                _isLeaf = value;
            }
        }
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
        public string Specialty
        {
            get
            {
                return _specialty;
            }
            set
            {
                _specialty = value;
            }
        }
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
        [DataMember]
        public byte SortOrder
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
