/*
 * Tracks one write-back record: the patient and registration it belongs to, its type and key
 * value, when it was pushed, and whether it was written back. Only the two DateTime fields need
 * the System import. Strings start empty, the bool starts false, and both times start at the
 * moment the instance is constructed.
 */
using System;
namespace Database
{
    public class ObjReBack
    {
        private string _PatientID = string.Empty;
        /// <summary>
        /// 患者唯一标识号.
        /// </summary>
        public string PatientID
        {
            get { return _PatientID; }
            set { _PatientID = value; }
        }
        private string _RegisterId = string.Empty;
        /// <summary>
        /// 挂号ID.
        /// </summary>
        public string RegisterId
        {
            get { return _RegisterId; }
            set { _RegisterId = value; }
        }
        private string _Number = string.Empty;
        /// <summary>
        /// 流水号.
        /// </summary>
        public string Number
        {
            get { return _Number; }
            set { _Number = value; }
        }
        private string _DataType = string.Empty;
        /// <summary>
        /// 类型.
        /// </summary>
        public string DataType
        {
            get { return _DataType; }
            set { _DataType = value; }
        }
        private string _KeyValue = string.Empty;
        /// <summary>
        /// 关键值.
        /// </summary>
        public string KeyValue
        {
            get { return _KeyValue; }
            set { _KeyValue = value; }
        }
        private string _OtherValue = string.Empty;
        /// <summary>
        /// 完成标记.
        /// </summary>
        public string OtherValue
        {
            get { return _OtherValue; }
            set { _OtherValue = value; }
        }
        /// <summary>
        /// DateTime.Now is evaluated per instance at construction, in local time. An object built
        /// now and filled later therefore carries its creation time unless WriteTime is set
        /// explicitly.
        /// </summary>
        private DateTime _WriteTime = DateTime.Now;
        /// <summary>
        /// 推送时间.
        /// </summary>
        public DateTime WriteTime
        {
            get { return _WriteTime; }
            set { _WriteTime = value; }
        }
        /// <summary>
        /// Starts false, so a new record reads as not yet written back until a caller sets it.
        /// </summary>
        private bool _GetState = false;
        /// <summary>
        /// 是否回写成功.
        /// </summary>
        public bool GetState
        {
            get { return _GetState; }
            set { _GetState = value; }
        }
        /// <summary>
        /// Also defaults to construction time, so GetTime is roughly equal to WriteTime even when
        /// no write-back has happened. Check GetState before relying on GetTime.
        /// </summary>
        private DateTime _GetTime = DateTime.Now;
        /// <summary>
        /// 时间.
        /// </summary>
        public DateTime GetTime
        {
            get { return _GetTime; }
            set { _GetTime = value; }
        }
    }
}
