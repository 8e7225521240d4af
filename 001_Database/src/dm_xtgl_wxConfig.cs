/*
 * Holds one configuration record as a serializable data object of pass-through [DataMember]
 * properties. It covers host address and HTTPS settings, application and merchant identifiers, and
 * key and certificate details, each with an expiry time where one exists. The class holds no
 * logic. It does not check expiry dates, does not load anything from serial_path, and does not
 * relate serial_no to wx_serial_no, so callers do all of that work.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class dm_xtgl_wxConfig
    {
        private string _yhid = string.Empty;
        private string _dwid = string.Empty;
        private string _ip = string.Empty;
        private string _httpaddress = string.Empty;
        /// <summary>
        /// UseHttps and https_expires are separate members; setting one does not change the other.
        /// </summary>
        private bool _https = false;
        /// <summary>
        /// Every expiry field here starts at the null-date sentinel, so an unset expiry is that
        /// constant, not a real date. Code checking expiry should treat that constant as unknown
        /// before comparing it with the current time.
        /// </summary>
        private DateTime _https_expires = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _appid = string.Empty;
        private string _AppSecret = string.Empty;
        private string _mchid = string.Empty;
        private string _api = string.Empty;
        private string _apiv3 = string.Empty;
        private string _serial_no = string.Empty;
        private DateTime _serial_no_extime = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _serial_private = string.Empty;
        private string _serial_public = string.Empty;
        /// <summary>
        /// serial_path is only a string here; the class reads no file from it.
        /// </summary>
        private string _serial_path = string.Empty;
        private string _serial_password = string.Empty;
        private string _wx_serial_no = string.Empty;
        private DateTime _wx_serial_no_extime = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _wx_serial_pub = string.Empty;
        private string _wx_serial_nonce = string.Empty;
        private string _wx_associated_data = string.Empty;
        private string _wx_algorithm = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Deserialization bypasses these initializers, so members missing from the data come back
        /// null or default rather than as empty strings or sentinels.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        public dm_xtgl_wxConfig() { }

        /// <summary>
        /// Property names mix casing styles (UserId, appid, AppSecret, serial_no). Each is the
        /// contract name exactly as written, so renaming for consistency changes the serialized
        /// form.
        /// </summary>
        [DataMember]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        [DataMember]
        public string IpAddress { get { return _ip; } set { _ip = value; } }
        [DataMember]
        public string httpaddress { get { return _httpaddress; } set { _httpaddress = value; } }
        [DataMember]
        public bool UseHttps { get { return _https; } set { _https = value; } }
        [DataMember]
        public DateTime https_expires { get { return _https_expires; } set { _https_expires = value; } }
        [DataMember]
        public string appid { get { return _appid; } set { _appid = value; } }
        [DataMember]
        public string AppSecret { get { return _AppSecret; } set { _AppSecret = value; } }
        [DataMember]
        public string mchid { get { return _mchid; } set { _mchid = value; } }
        [DataMember]
        public string ApiKey { get { return _api; } set { _api = value; } }
        [DataMember]
        public string apiv3 { get { return _apiv3; } set { _apiv3 = value; } }
        [DataMember]
        public string serial_no { get { return _serial_no; } set { _serial_no = value; } }
        [DataMember]
        public DateTime serial_no_extime { get { return _serial_no_extime; } set { _serial_no_extime = value; } }
        [DataMember]
        public string serial_private { get { return _serial_private; } set { _serial_private = value; } }
        [DataMember]
        public string serial_public { get { return _serial_public; } set { _serial_public = value; } }
        [DataMember]
        public string serial_path { get { return _serial_path; } set { _serial_path = value; } }
        [DataMember]
        public string serial_password { get { return _serial_password; } set { _serial_password = value; } }
        [DataMember]
        public string wx_serial_no { get { return _wx_serial_no; } set { _wx_serial_no = value; } }
        [DataMember]
        public DateTime wx_serial_no_extime { get { return _wx_serial_no_extime; } set { _wx_serial_no_extime = value; } }
        [DataMember]
        public string wx_serial_pub { get { return _wx_serial_pub; } set { _wx_serial_pub = value; } }
        [DataMember]
        public string wx_serial_nonce { get { return _wx_serial_nonce; } set { _wx_serial_nonce = value; } }
        [DataMember]
        public string wx_associated_data { get { return _wx_associated_data; } set { _wx_associated_data = value; } }
        [DataMember]
        public string wx_algorithm { get { return _wx_algorithm; } set { _wx_algorithm = value; } }
        [DataMember]
        public byte Status { get { return _zt; } set { _zt = value; } }
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
