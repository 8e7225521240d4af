/*
 * Holds one diagnosis entry that pairs the system's own Code and ParentCode with a separate
 * IcdCode, along with a name, pinyin lookup text, category, ordering and a description. All
 * properties are data members that read and write their fields without checks. IsLeaf and
 * SortOrder are values supplied by callers and are never worked out from other entries.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class IcdDiagnosis
    {
        /// <summary>
        /// The data contract deserializer does not call the constructor, so these initializers are
        /// skipped, and members missing from the input are left null, false or zero.
        /// </summary>
        private string _userId = string.Empty;
        private string _code = string.Empty;
        private string _parentCode = string.Empty;
        /// <summary>
        /// IcdCode is kept apart from Code. Setting either leaves the other unchanged, so a lookup
        /// by ICD code and one by Code read different fields.
        /// </summary>
        private string _icdCode = string.Empty;
        private string _category = string.Empty;
        private string _name = string.Empty;
        private string _pinyinCode = string.Empty;
        /// <summary>
        /// A stored flag. Nothing here clears it when another entry names this Code as its
        /// ParentCode.
        /// </summary>
        private bool _isLeaf = false;
        /// <summary>
        /// An int here, unlike the byte SortOrder of HierarchyNode, so values beyond 255 fit. It
        /// starts at DefaultValue.DefaultValueForInt.
        /// </summary>
        private int _sortOrder = DefaultValue.DefaultValueForInt;
        private string _description = string.Empty;
        /// <summary>
        /// A byte, so 0 to 255. A cast from int is needed, and an unchecked (byte)256 becomes 0.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        public IcdDiagnosis() { }

        [DataMember]
        public string UserId
        {
            get
            {
                return _userId;
            }

            // Assigns the value as given, and null replaces the string.Empty default.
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
        public string IcdCode
        {
            get
            {
                return _icdCode;
            }

            set
            {
                _icdCode = value;
            }
        }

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
