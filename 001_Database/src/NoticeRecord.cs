/*
 * Holds one notice's data as a data-contract object. Each private field is exposed through a
 * [DataMember] property whose getter returns the field and whose setter stores the value
 * unchanged. The empty constructor leaves every field at its initializer: string.Empty for text,
 * false for flags, and the eroStandComm.DefaultValue constants for dates and bytes. No member
 * validates, trims or links values to one another, so callers must keep related members consistent
 * themselves. One example is a flag and its time. The serialized names come from the property
 * names, so renaming a property changes the data contract.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With [DataContract], only members marked [DataMember] are serialized. Every property here
    /// carries the attribute, and the private fields are not serialized directly. A new property
    /// without the attribute is left out of the contract.
    /// </summary>
    [DataContract]
    public class NoticeRecord
    {
        //属性
        private string _sjid = string.Empty;
        /// <summary>
        /// String fields start as string.Empty, so a fresh instance reports empty text rather than
        /// null. The setters still accept null, so a non-null value holds only until the first
        /// assignment.
        /// </summary>
        private string _tslx = string.Empty;
        private string _jsdx = string.Empty;
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        private string _title = string.Empty;
        private string _jsr = string.Empty;
        private string _jsrid = string.Empty;
        private string _jsr_cid = string.Empty;
        private string _xx = string.Empty;
        private string _xxlx = string.Empty;
        private string _xxlx_id = string.Empty;
        private string _xxlx_url = string.Empty;
        private string _xxlx_xz_yymc = string.Empty;
        private string _xxlx_xz_tkbt = string.Empty;
        private string _xxlx_xz_xzdz = string.Empty;
        private string _transmissioncontent = string.Empty;
        private string _transmissiontype = string.Empty;
        /// <summary>
        /// The boolean flags all start false, and none of them is tied to the date fields declared
        /// below.
        /// </summary>
        private bool _isring = false;
        private bool _isvibrate = false;
        private bool _isclearable = false;
        private bool _dsts = false;
        /// <summary>
        /// Date fields start at eroStandComm.DefaultValue.DefaultValueForNullDate. To tell an unset
        /// date from a real one, compare it with that same constant.
        /// </summary>
        private DateTime _tssj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private bool _send = false;
        /// <summary>
        /// Byte fields start at eroStandComm.DefaultValue.DefaultValueForByte and can hold only 0
        /// to 255.
        /// </summary>
        private byte _send_cs = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _send_msg = string.Empty;
        private bool _yd = false;
        private DateTime _ydsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _yd_model = string.Empty;
        private bool _cl = false;
        private DateTime _clsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The constructor adds nothing beyond the field initializers, which run before its empty
        /// body.
        /// </summary>
        public NoticeRecord() { }



        /// <summary>
        /// NoticeId reads and writes _sjid directly. Like every property here, its setter stores
        /// the value as given, with no check or trimming.
        /// </summary>
        [DataMember]
        public string NoticeId
        {
            get
            {
                return _sjid;
            }
            set
            {
                _sjid = value;
            }
        }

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
        /// Lower-case property names such as dybid and jsrid are also the serialized member names.
        /// Changing their spelling changes what the other end of the contract must send and expect.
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

        /// <summary>
        /// RecipientCid is separate from Recipient and jsrid, and setting one does not fill the
        /// others.
        /// </summary>
        [DataMember]
        public string RecipientCid
        {
            get
            {
                return _jsr_cid;
            }
            set
            {
                _jsr_cid = value;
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

        [DataMember]
        public string MessageTypeId
        {
            get
            {
                return _xxlx_id;
            }
            set
            {
                _xxlx_id = value;
            }
        }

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

        /// <summary>
        /// The three Download properties are independent strings. Nothing here requires them to be
        /// set together or only for a particular MessageType.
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
        /// transmissioncontent and transmissiontype are stored as plain strings without parsing, so
        /// any structure in them is left to whoever reads them.
        /// </summary>
        [DataMember]
        public string transmissioncontent
        {
            get
            {
                return _transmissioncontent;
            }
            set
            {
                _transmissioncontent = value;
            }
        }

        [DataMember]
        public string transmissiontype
        {
            get
            {
                return _transmissiontype;
            }
            set
            {
                _transmissiontype = value;
            }
        }

        /// <summary>
        /// isring, isvibrate and isclearable are independent flags, and all three stay false until
        /// set.
        /// </summary>
        [DataMember]
        public bool isring
        {
            get
            {
                return _isring;
            }
            set
            {
                _isring = value;
            }
        }

        [DataMember]
        public bool isvibrate
        {
            get
            {
                return _isvibrate;
            }
            set
            {
                _isvibrate = value;
            }
        }

        [DataMember]
        public bool isclearable
        {
            get
            {
                return _isclearable;
            }
            set
            {
                _isclearable = value;
            }
        }

        [DataMember]
        public bool TimedReminder
        {
            get
            {
                return _dsts;
            }
            set
            {
                _dsts = value;
            }
        }

        /// <summary>
        /// NoticeTime is stored whatever the value of TimedReminder, and clearing TimedReminder
        /// leaves the time in place.
        /// </summary>
        [DataMember]
        public DateTime NoticeTime
        {
            get
            {
                return _tssj;
            }
            set
            {
                _tssj = value;
            }
        }

        /// <summary>
        /// IsSent, send_cs and send_msg are separate members. Setting IsSent to true neither
        /// changes send_cs nor clears send_msg.
        /// </summary>
        [DataMember]
        public bool IsSent
        {
            get
            {
                return _send;
            }
            set
            {
                _send = value;
            }
        }

        /// <summary>
        /// send_cs is a byte, so incrementing it past 255 in unchecked code wraps it to 0.
        /// </summary>
        [DataMember]
        public byte send_cs
        {
            get
            {
                return _send_cs;
            }
            set
            {
                _send_cs = value;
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
        /// IsRead and ReadTime are not kept in step. Marking a record read leaves ReadTime at its
        /// default until ReadTime is assigned too.
        /// </summary>
        [DataMember]
        public bool IsRead
        {
            get
            {
                return _yd;
            }
            set
            {
                _yd = value;
            }
        }

        [DataMember]
        public DateTime ReadTime
        {
            get
            {
                return _ydsj;
            }
            set
            {
                _ydsj = value;
            }
        }

        [DataMember]
        public string yd_model
        {
            get
            {
                return _yd_model;
            }
            set
            {
                _yd_model = value;
            }
        }

        /// <summary>
        /// IsHandled and HandledTime work the same way as the read pair, and each must be set on
        /// its own.
        /// </summary>
        [DataMember]
        public bool IsHandled
        {
            get
            {
                return _cl;
            }
            set
            {
                _cl = value;
            }
        }

        [DataMember]
        public DateTime HandledTime
        {
            get
            {
                return _clsj;
            }
            set
            {
                _clsj = value;
            }
        }

        /// <summary>
        /// Status is a raw byte with no enum or range check, so any value from 0 to 255 is
        /// accepted.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get
            {
                return _zt;
            }
            set
            {
                _zt = value;
            }
        }

        /// <summary>
        /// No other setter in this class updates last_modified; it changes only when assigned
        /// directly.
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
