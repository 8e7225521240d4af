/*
 * Holds one configuration record as a plain data carrier: each public property reads and writes
 * one private field with no checks, and every property is a [DataMember] for
 * DataContractSerializer. Beyond the shared LogId-to-UserId members and UnitId, it carries address
 * strings, a UseHttps flag, and several groups of key, serial and related strings, three of them
 * paired with DateTime fields. Every string starts empty and UseHttps starts false, while the
 * dates and State come from the DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// Every member is a [DataMember], AppSecret, ApiKey and serial_password included, so all of
    /// them are part of the serialized form; wire names are the property names as spelled, written
    /// alphabetically.
    /// </summary>
    [DataContract]
    public class rz_dm_xtgl_wxConfig
    {
        /// <summary>
        /// Field initializers are not run by DataContractSerializer, so a string missing from the
        /// payload comes back null here rather than string.Empty.
        /// </summary>
        private string _LogId = string.Empty;
        [DataMember]
        public string LogId
        {
            get { return _LogId; }
            set { _LogId = value; }
        }
        private string _OperatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _OperatorId; }
            set { _OperatorId = value; }
        }
        private string _OperatorName = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _OperatorName; }
            set { _OperatorName = value; }
        }
        private DateTime _LogDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime LogDate
        {
            get { return _LogDate; }
            set { _LogDate = value; }
        }
        private string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        private string _LogRemark = string.Empty;
        [DataMember]
        public string LogRemark
        {
            get { return _LogRemark; }
            set { _LogRemark = value; }
        }
        private string _UserId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _UserId; }
            set { _UserId = value; }
        }
        private string _UnitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _UnitId; }
            set { _UnitId = value; }
        }
        /// <summary>
        /// IpAddress and httpaddress are independent strings; nothing here keeps them consistent or
        /// checks their format.
        /// </summary>
        private string _IpAddress = string.Empty;
        [DataMember]
        public string IpAddress
        {
            get { return _IpAddress; }
            set { _IpAddress = value; }
        }
        private string _httpaddress = string.Empty;
        [DataMember]
        public string httpaddress
        {
            get { return _httpaddress; }
            set { _httpaddress = value; }
        }
        /// <summary>
        /// UseHttps starts false and is not derived from httpaddress; a caller sets it separately.
        /// </summary>
        private bool _UseHttps = false;
        [DataMember]
        public bool UseHttps
        {
            get { return _UseHttps; }
            set { _UseHttps = value; }
        }
        /// <summary>
        /// An unset https_expires holds DefaultValue.DefaultValueForNullDate, since DateTime cannot
        /// be null; check for that constant before treating the value as a real date.
        /// </summary>
        private DateTime _https_expires = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime https_expires
        {
            get { return _https_expires; }
            set { _https_expires = value; }
        }
        private string _appid = string.Empty;
        [DataMember]
        public string appid
        {
            get { return _appid; }
            set { _appid = value; }
        }
        private string _AppSecret = string.Empty;
        [DataMember]
        public string AppSecret
        {
            get { return _AppSecret; }
            set { _AppSecret = value; }
        }
        private string _mchid = string.Empty;
        [DataMember]
        public string mchid
        {
            get { return _mchid; }
            set { _mchid = value; }
        }
        private string _ApiKey = string.Empty;
        [DataMember]
        public string ApiKey
        {
            get { return _ApiKey; }
            set { _ApiKey = value; }
        }
        private string _apiv3 = string.Empty;
        [DataMember]
        public string apiv3
        {
            get { return _apiv3; }
            set { _apiv3 = value; }
        }
        /// <summary>
        /// serial_no and serial_no_extime are linked only by name; the class does not keep them in
        /// step, and the same holds for wx_serial_no and wx_serial_no_extime.
        /// </summary>
        private string _serial_no = string.Empty;
        [DataMember]
        public string serial_no
        {
            get { return _serial_no; }
            set { _serial_no = value; }
        }
        private DateTime _serial_no_extime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime serial_no_extime
        {
            get { return _serial_no_extime; }
            set { _serial_no_extime = value; }
        }
        /// <summary>
        /// serial_private, serial_public, serial_path and serial_password are stored as given, as
        /// plain strings, with no checks or conversion here.
        /// </summary>
        private string _serial_private = string.Empty;
        [DataMember]
        public string serial_private
        {
            get { return _serial_private; }
            set { _serial_private = value; }
        }
        private string _serial_public = string.Empty;
        [DataMember]
        public string serial_public
        {
            get { return _serial_public; }
            set { _serial_public = value; }
        }
        private string _serial_path = string.Empty;
        [DataMember]
        public string serial_path
        {
            get { return _serial_path; }
            set { _serial_path = value; }
        }
        private string _serial_password = string.Empty;
        [DataMember]
        public string serial_password
        {
            get { return _serial_password; }
            set { _serial_password = value; }
        }
        private string _wx_serial_no = string.Empty;
        [DataMember]
        public string wx_serial_no
        {
            get { return _wx_serial_no; }
            set { _wx_serial_no = value; }
        }
        private DateTime _wx_serial_no_extime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime wx_serial_no_extime
        {
            get { return _wx_serial_no_extime; }
            set { _wx_serial_no_extime = value; }
        }
        private string _wx_serial_pub = string.Empty;
        [DataMember]
        public string wx_serial_pub
        {
            get { return _wx_serial_pub; }
            set { _wx_serial_pub = value; }
        }
        /// <summary>
        /// wx_serial_nonce, wx_associated_data and wx_algorithm are separate plain strings, set and
        /// read independently with no checks.
        /// </summary>
        private string _wx_serial_nonce = string.Empty;
        [DataMember]
        public string wx_serial_nonce
        {
            get { return _wx_serial_nonce; }
            set { _wx_serial_nonce = value; }
        }
        private string _wx_associated_data = string.Empty;
        [DataMember]
        public string wx_associated_data
        {
            get { return _wx_associated_data; }
            set { _wx_associated_data = value; }
        }
        private string _wx_algorithm = string.Empty;
        [DataMember]
        public string wx_algorithm
        {
            get { return _wx_algorithm; }
            set { _wx_algorithm = value; }
        }
        /// <summary>
        /// State is a byte, 0 to 255; a wider value needs a cast, which wraps in an unchecked
        /// context, e.g. (byte)258 is 2.
        /// </summary>
        private byte _State = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _State; }
            set { _State = value; }
        }
        /// <summary>
        /// last_modified is not updated automatically when other properties change; a caller must
        /// set it.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
