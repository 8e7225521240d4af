/*
 * Holds one sj_ycf_app_xxts record as a data-contract object, with each private field exposed
 * through a [DataMember] property that returns or stores the field unchanged. It carries message
 * and recipient strings, template and project names, and the send_ strings. It also has an
 * IsSystemNotice flag and a received flag with its date. Strings start as string.Empty, flags as
 * false and dates as eroStandComm.DefaultValue.DefaultValueForNullDate. No member checks or links
 * values.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only the [DataMember] properties are serialized, under their property names, so lower-case
    /// names such as send_xm and dybid are part of the contract.
    /// </summary>
    [DataContract]
    public class sj_ycf_app_xxts
    {
        //属性
        private string _tsid = string.Empty;
        private string _xxlx = string.Empty;
        private string _jsdx_xm = string.Empty;
        private string _jsdx_id = string.Empty;
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        private string _xmmc = string.Empty;
        /// <summary>
        /// _xtts backs IsSystemNotice and starts false.
        /// </summary>
        private bool _xtts = false;
        private string _send_xm = string.Empty;
        private string _send_id = string.Empty;
        private string _send_title = string.Empty;
        private string _send_msg = string.Empty;
        /// <summary>
        /// _js and _js_rq are independent, so setting IsReceived does not stamp ReceivedDate.
        /// </summary>
        private bool _js = false;
        private DateTime _js_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        /// <summary>
        /// The empty constructor relies on the field initializers for all defaults.
        /// </summary>
        public sj_ycf_app_xxts() { }


        /// <summary>
        /// NoticeId here is backed by _tsid rather than _sjid as on NoticeRecord, and it is stored
        /// as given.
        /// </summary>
        [DataMember]
        public string NoticeId
        {
            get
            {
                return _tsid;
            }
            set
            {
                _tsid = value;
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
        /// RecipientName and RecipientId are stored separately, and nothing keeps them in
        /// agreement.
        /// </summary>
        [DataMember]
        public string RecipientName
        {
            get
            {
                return _jsdx_xm;
            }
            set
            {
                _jsdx_xm = value;
            }
        }

        [DataMember]
        public string RecipientId
        {
            get
            {
                return _jsdx_id;
            }
            set
            {
                _jsdx_id = value;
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

        [DataMember]
        public string ProjectName
        {
            get
            {
                return _xmmc;
            }
            set
            {
                _xmmc = value;
            }
        }

        [DataMember]
        public bool IsSystemNotice
        {
            get
            {
                return _xtts;
            }
            set
            {
                _xtts = value;
            }
        }

        /// <summary>
        /// The four send_ properties are plain strings with no required combination, and any of
        /// them may be left empty.
        /// </summary>
        [DataMember]
        public string send_xm
        {
            get
            {
                return _send_xm;
            }
            set
            {
                _send_xm = value;
            }
        }

        [DataMember]
        public string send_id
        {
            get
            {
                return _send_id;
            }
            set
            {
                _send_id = value;
            }
        }

        [DataMember]
        public string send_title
        {
            get
            {
                return _send_title;
            }
            set
            {
                _send_title = value;
            }
        }

        [DataMember]
        public string send_msg
        {
            get
            {
                return _send_msg;
            }
            set
            {
                _send_msg = value;
            }
        }

        /// <summary>
        /// IsReceived can be true while ReceivedDate still holds DefaultValueForNullDate, so
        /// readers should check the date against that constant.
        /// </summary>
        [DataMember]
        public bool IsReceived
        {
            get
            {
                return _js;
            }
            set
            {
                _js = value;
            }
        }

        [DataMember]
        public DateTime ReceivedDate
        {
            get
            {
                return _js_rq;
            }
            set
            {
                _js_rq = value;
            }
        }

        /// <summary>
        /// No other setter touches last_modified; it changes only on direct assignment.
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
