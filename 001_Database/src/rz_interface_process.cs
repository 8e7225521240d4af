/*
 * Holds one record of user and data ids, a log date, protype and process strings, a message, a
 * byte status, a unit id and a last_modified time. Each value is a DataMember get/set property
 * over a private field, with no logic.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	[DataContract]
	public class rz_interface_process
	{
	    #region 字段定义
	    private string _userId = string.Empty;
	    private string _dataId = string.Empty;
	    /// <summary>
	    /// LogDate and last_modified start at DefaultValue.DefaultValueForNullDate only through
	    /// new. Deserialization skips the initializer, so a missing member leaves
	    /// DateTime.MinValue.
	    /// </summary>
	    private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
	    private string _protype = string.Empty;
	    private string _process = string.Empty;
	    private string _message = string.Empty;
	    private byte _status = DefaultValue.DefaultValueForByte;
	    private string _unitId = string.Empty;
	    private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
	    #endregion
        #region 构造函数
	    public rz_interface_process()
	    {
	    }
        #endregion
        #region 属性定义
        [DataMember]
            public string UserId
            {
                get { return _userId; }
                set { _userId = value; }
            }
        [DataMember]
            public string DataId
            {
                get { return _dataId; }
                set { _dataId = value; }
            }
        [DataMember]
            public DateTime LogDate
            {
                get { return _logDate; }
                set { _logDate = value; }
            }
        /// <summary>
        /// The lower-case protype and process are also the serialized names and are matched
        /// case-sensitively, so changing their casing changes the contract.
        /// </summary>
        [DataMember]
            public string protype
            {
                get { return _protype; }
                set { _protype = value; }
            }
        [DataMember]
            public string process
            {
                get { return _process; }
                set { _process = value; }
            }
        [DataMember]
            public string Message
            {
                get { return _message; }
                set { _message = value; }
            }
        [DataMember]
            public byte Status
            {
                get { return _status; }
                set { _status = value; }
            }
        [DataMember]
            public string UnitId
            {
                get { return _unitId; }
                set { _unitId = value; }
            }
        [DataMember]
            public DateTime last_modified
            {
                get { return _last_modified; }
                set { _last_modified = value; }
            }
        #endregion
    }
}
