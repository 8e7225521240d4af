/*
 * Holds a notice's content and addressing as a data-contract object. Each private field is exposed
 * through a [DataMember] property that returns or stores the field unchanged. Every field is a
 * string starting as string.Empty, and the empty constructor adds nothing, so a fresh instance has
 * no null members until a caller assigns one. All but two property names and types match those on
 * NoticeRecord; the two extras are OperatorId and MenuId. It has no NoticeId, MessageTypeId,
 * RecipientCid or delivery and read-state members.
 */
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only the [DataMember] properties are serialized, and the property names, not the field
    /// names, form the contract. Renaming a property therefore changes the serialized form.
    /// </summary>
    [DataContract]
    public class NoticeSummary
    {
        //属性
        private string _tslx = string.Empty;
        /// <summary>
        /// All fields are strings, so identifiers and URLs are stored as text without any format
        /// check.
        /// </summary>
        private string _jsdx = string.Empty;
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        private string _czyid = string.Empty;
        private string _xxlx = string.Empty;
        private string _xxlx_url = string.Empty;
        private string _cdid = string.Empty;
        private string _title = string.Empty;
        private string _xx = string.Empty;
        private string _xxlx_xz_yymc = string.Empty;
        private string _xxlx_xz_tkbt = string.Empty;
        private string _xxlx_xz_xzdz = string.Empty;
        private string _jsr = string.Empty;
        private string _jsrid = string.Empty;

        /// <summary>
        /// The constructor body is empty, and all defaults come from the field initializers.
        /// </summary>
        public NoticeSummary() { }

        [DataMember]
        public string NoticeType
        {
            get
            {
                return _tslx;
            }
            set
            {
                _tslx = value;
            }
        }

        [DataMember]
        public string RecipientType
        {
            get
            {
                return _jsdx;
            }
            set
            {
                _jsdx = value;
            }
        }

        [DataMember]
        public string TemplateName
        {
            get
            {
                return _dyb;
            }
            set
            {
                _dyb = value;
            }
        }

        /// <summary>
        /// dybid keeps its lower-case name as the serialized member name, the same spelling as the
        /// dybid properties on the other types here.
        /// </summary>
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

        /// <summary>
        /// OperatorId and MenuId have no same-named property on NoticeRecord.
        /// </summary>
        [DataMember]
        public string OperatorId
        {
            get
            {
                return _czyid;
            }
            set
            {
                _czyid = value;
            }
        }

        [DataMember]
        public string MessageType
        {
            get
            {
                return _xxlx;
            }
            set
            {
                _xxlx = value;
            }
        }

        /// <summary>
        /// MessageUrl is held as given, and nothing checks it against MessageType.
        /// </summary>
        [DataMember]
        public string MessageUrl
        {
            get
            {
                return _xxlx_url;
            }
            set
            {
                _xxlx_url = value;
            }
        }

        [DataMember]
        public string MenuId
        {
            get
            {
                return _cdid;
            }
            set
            {
                _cdid = value;
            }
        }

        [DataMember]
        public string title
        {
            get
            {
                return _title;
            }
            set
            {
                _title = value;
            }
        }

        [DataMember]
        public string Body
        {
            get
            {
                return _xx;
            }
            set
            {
                _xx = value;
            }
        }

        /// <summary>
        /// The download properties are independent, so setting one leaves the others empty.
        /// </summary>
        [DataMember]
        public string DownloadAppName
        {
            get
            {
                return _xxlx_xz_yymc;
            }
            set
            {
                _xxlx_xz_yymc = value;
            }
        }

        [DataMember]
        public string DownloadPromptTitle
        {
            get
            {
                return _xxlx_xz_tkbt;
            }
            set
            {
                _xxlx_xz_tkbt = value;
            }
        }

        [DataMember]
        public string DownloadAddress
        {
            get
            {
                return _xxlx_xz_xzdz;
            }
            set
            {
                _xxlx_xz_xzdz = value;
            }
        }

        /// <summary>
        /// Recipient and jsrid are stored separately. Nothing keeps them consistent with each other
        /// or with RecipientType.
        /// </summary>
        [DataMember]
        public string Recipient
        {
            get
            {
                return _jsr;
            }
            set
            {
                _jsr = value;
            }
        }

        [DataMember]
        public string jsrid
        {
            get
            {
                return _jsrid;
            }
            set
            {
                _jsrid = value;
            }
        }
     
    }
}
