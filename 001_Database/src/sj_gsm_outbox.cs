/*
 * Represents one outgoing text-message row as a data contract in which every public property
 * carries DataMemberAttribute, so all twenty-five cross the wire under their property names. Each
 * property simply reads or writes its private field, and the type itself formats, sends and
 * retries nothing. Its id is an int rather than the string ids used by the other record types in
 * this namespace.
 */
using System;

namespace Database
{
    /// <summary>
    /// 数据库表名称:sj_gsm_outbox
    /// 表说明:短信消息
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute]
    public  class sj_gsm_outbox
    {
        #region 相关变量
                /// <summary>
                /// MessageId starts at the shared int sentinel rather than at a generated id, so
                /// any numbering comes from whoever assigns it.
                /// </summary>
                private int _sjid = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _xm = string.Empty;
        /// <summary>
        /// PhoneNumber is a string, so leading zeros and a plus sign survive; no format or length
        /// check is made.
        /// </summary>
        private string _dhhm = string.Empty;
        private DateTime _fssj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private int _dkh = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _bg = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        private string _grb = string.Empty;
        private string _grbid = string.Empty;
        private string _lb = string.Empty;
        private string _lbmc = string.Empty;
        /// <summary>
        /// SendCount and PreviousSendCount are bytes holding 0 to 255, and an unchecked increment
        /// past 255 wraps, so 255 plus one stores 0. The two are independent, so nothing keeps
        /// PreviousSendCount at or below SendCount.
        /// </summary>
        private byte _fscs = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _yfscs = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _xx = string.Empty;
        private string _dwid = string.Empty;
        private string _dwmc = string.Empty;
        /// <summary>
        /// VersionDate is a DateTime, not a number, and is stored exactly as assigned; nothing here
        /// bumps it when other members change.
        /// </summary>
        private DateTime _bbh = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        private DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;

        /// <summary>
        /// With no Name or Order, element names are the property names, matched case-sensitively
        /// and written alphabetically, so renaming a property breaks exchange with peers that still
        /// use the old name.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int MessageId
        {
            set { _sjid = value; }
            get { return _sjid; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RecipientName
        {
            set { _xm = value; }
            get { return _xm; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PhoneNumber
        {
            set { _dhhm = value; }
            get { return _dhhm; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime SentTime
        {
            set { _fssj = value; }
            get { return _fssj; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SlotNumber
        {
            set { _dkh = value; }
            get { return _dkh; }
        }
        /// <summary>
        /// ReportStatus and SlotNumber are plain ints with no codes defined in this type, and any
        /// value round-trips unchanged.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ReportStatus
        {
            set { _bg = value; }
            get { return _bg; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TemplateName
        {
            set { _dyb = value; }
            get { return _dyb; }
        }
        /// <summary>
        /// dybid and grbid are stored apart from TemplateName and ManagerName, so setting one never
        /// changes the other.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string dybid
        {
            set { _dybid = value; }
            get { return _dybid; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ManagerName
        {
            set { _grb = value; }
            get { return _grb; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string grbid
        {
            set { _grbid = value; }
            get { return _grbid; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Category
        {
            set { _lb = value; }
            get { return _lb; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CategoryName
        {
            set { _lbmc = value; }
            get { return _lbmc; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte SendCount
        {
            set { _fscs = value; }
            get { return _fscs; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte PreviousSendCount
        {
            set { _yfscs = value; }
            get { return _yfscs; }
        }
        /// <summary>
        /// Content is stored whole, with no length limit or splitting applied here, however long
        /// the text is.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Content
        {
            set { _xx = value; }
            get { return _xx; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitName
        {
            set { _dwmc = value; }
            get { return _dwmc; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime VersionDate
        {
            set { _bbh = value; }
            get { return _bbh; }
        }
        /// <summary>
        /// Status is a raw byte with no codes defined in this type.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime CreatedDate
        {
            set { _cjrq = value; }
            get { return _cjrq; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatedByUserId
        {
            set { _cjczyid = value; }
            get { return _cjczyid; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatedByUserName
        {
            set { _cjczyxm = value; }
            get { return _cjczyxm; }
        }
        /// <summary>
        /// ModifiedDate and the two ModifiedBy members are not updated when other properties
        /// change; the caller assigns them.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime ModifiedDate
        {
            set { _scrq = value; }
            get { return _scrq; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ModifiedByUserId
        {
            set { _scczyid = value; }
            get { return _scczyid; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ModifiedByUserName
        {
            set { _scczyxm = value; }
            get { return _scczyxm; }
        }
        #endregion
    }

}
