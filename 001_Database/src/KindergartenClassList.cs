/*
 * Holds one class entry for a kindergarten as a serializable data-contract object: five
 * properties, each a plain getter and setter over a private field, with no checks or derived
 * values.
 */
using eroStandComm;

namespace Database
{
    [System.Runtime.Serialization.DataContractAttribute]
    public class KindergartenClassList
    {
        private string _linkId = string.Empty;
        private string _kindergartenId = string.Empty;
        private string _className = string.Empty;
        /// <summary>
        /// SortOrder starts at DefaultValue.DefaultValueForInt and Status at false. A
        /// DataContractSerializer read skips these initializers, so members missing from the input
        /// get the type's own default.
        /// </summary>
        private int _sortOrder = DefaultValue.DefaultValueForInt;
        private bool _status = false;
        public KindergartenClassList()
        { }

        /// <summary>
        /// LinkId and KindergartenId are free strings; nothing here checks that they match existing
        /// records, and the property names are the serialized member names.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
        public string LinkId
        {
            get
            {
                return _linkId;
            }
            set
            {
                _linkId = value;
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute]
        public string KindergartenId
        {
            get
            {
                return _kindergartenId;
            }
            set
            {
                _kindergartenId = value;
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute]
        public string ClassName
        {
            get
            {
                return _className;
            }
            set
            {
                _className = value;
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute]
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

        [System.Runtime.Serialization.DataMemberAttribute]
        public bool Status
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

    }
}
