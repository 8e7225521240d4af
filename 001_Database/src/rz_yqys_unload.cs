/*
 * Holds one log entry as a data contract. Each private field has a default and a get/set property
 * that the serializer reads and writes by name, with no checks or derived values.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only DataMember properties are serialized, and the contract is named after the class as
    /// written.
    /// </summary>
    [DataContract()]
    public class rz_yqys_unload
    {
        private string _rzid = string.Empty;
        private string _yhid = string.Empty;
        private string _dwid = string.Empty;
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _dxlb = string.Empty;
        private string _daid = string.Empty;
        private string _msg = string.Empty;
        /// <summary>
        /// Kept as a plain string. Nothing here parses or checks it, so any text, well-formed XML
        /// or not, is stored and serialized as ordinary escaped text.
        /// </summary>
        private string _xmltext = string.Empty;
        /// <summary>
        /// One byte, 0 to 255; larger ints wrap when cast in an unchecked context.
        /// </summary>
        private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Not called during deserialization, so an absent string member arrives as null.
        /// </summary>
        public rz_yqys_unload()
        {
        }

        /// <summary>
        /// Members are written in name order, and each property name is the serialized name.
        /// </summary>
        [DataMember()]
        public string LogId
        {
            get
            {
                return _rzid;
            }
            set
            {
                _rzid = value;
            }
        }
        [DataMember()]
        public string UserId
        {
            get
            {
                return _yhid;
            }
            set
            {
                _yhid = value;
            }
        }
        [DataMember()]
        public string UnitId
        {
            get
            {
                return _dwid;
            }
            set
            {
                _dwid = value;
            }
        }
        [DataMember()]
        public DateTime Date
        {
            get
            {
                return _rq;
            }
            set
            {
                _rq = value;
            }
        }
        [DataMember()]
        public string ObjectCategory
        {
            get
            {
                return _dxlb;
            }
            set
            {
                _dxlb = value;
            }
        }
        [DataMember()]
        public string ArchiveId
        {
            get
            {
                return _daid;
            }
            set
            {
                _daid = value;
            }
        }
        [DataMember()]
        public string Message
        {
            get
            {
                return _msg;
            }
            set
            {
                _msg = value;
            }
        }
        /// <summary>
        /// xmltext keeps this exact lower-case name on the wire.
        /// </summary>
        [DataMember()]
        public string xmltext
        {
            get
            {
                return _xmltext;
            }
            set
            {
                _xmltext = value;
            }
        }
        [DataMember()]
        public Byte State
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
    }
}
