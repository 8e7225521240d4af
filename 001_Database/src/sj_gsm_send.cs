/*
 * Represents one SMS message record: recipient name, phone number and postal code, message text,
 * category, related table and record ID, send date and time, a sent flag, a send counter, unit,
 * status, remark, and created, updated and deleted audit fields. The class sends nothing itself.
 * Send state lives in IsSent, send_sj and send_cs, and callers must update these together because
 * no setter touches another. Deletion is recorded only in DeletedDate and the deleted-by fields;
 * setting them changes neither Status nor IsSent.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// GSM短信发送
    /// </summary>
    [DataContract]
    public class sj_gsm_send
    {
        public sj_gsm_send()
		{
		}
		
		

        /// <summary>
        /// A string here, unlike the numeric event IDs of other classes, so ordinal ordering on it
        /// is textual: "10" sorts before "9".
        /// </summary>
        private string _eventId = string.Empty;
        /// <summary>
        /// 事件ID
        /// </summary>
        [DataMember]
        public string EventId
        {
            get { return _eventId; }
            set { _eventId = value; }
        }

	
		
        private string _categoryName = string.Empty;
        /// <summary>
        /// 类别名称
        /// </summary>
        [DataMember]
        public string CategoryName
        {
            get { return _categoryName; }
            set { _categoryName = value; }
        }

	
		
        /// <summary>
        /// Recipient and dybid are unvalidated strings independent of PersonName and PhoneNumber;
        /// setting one does not fill the others.
        /// </summary>
        private string _recipient = string.Empty;
        /// <summary>
        /// 对应表
        /// </summary>
        [DataMember]
        public string Recipient
        {
            get { return _recipient; }
            set { _recipient = value; }
        }

	
		
        private string _dybid = string.Empty;
        /// <summary>
        /// 对应表ID
        /// </summary>
        [DataMember]
        public string dybid
        {
            get { return _dybid; }
            set { _dybid = value; }
        }

	
		
        private string _personName = string.Empty;
        /// <summary>
        /// 姓名
        /// </summary>
        [DataMember]
        public string PersonName
        {
            get { return _personName; }
            set { _personName = value; }
        }

	
		
        /// <summary>
        /// Free text with no format or length check, so spaces, prefixes and an empty value are all
        /// stored unchanged.
        /// </summary>
        private string _phoneNumber = string.Empty;
        /// <summary>
        /// 联系电话
        /// </summary>
        [DataMember]
        public string PhoneNumber
        {
            get { return _phoneNumber; }
            set { _phoneNumber = value; }
        }

	
		
        private string _postalCode = string.Empty;
        /// <summary>
        /// 邮政编码
        /// </summary>
        [DataMember]
        public string PostalCode
        {
            get { return _postalCode; }
            set { _postalCode = value; }
        }
		
        /// <summary>
        /// The class applies no length limit to the text.
        /// </summary>
        private string _message = string.Empty;
        /// <summary>
        /// 消息
        /// </summary>
        [DataMember]
        public string Message
        {
            get { return _message; }
            set { _message = value; }
        }
		
        /// <summary>
        /// send_rq and send_sj are separate DateTime values, both defaulting to
        /// DefaultValue.DefaultValueForNullDate; neither is set when IsSent changes.
        /// </summary>
        private DateTime _send_rq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 发送日期
        /// </summary>
        [DataMember]
        public DateTime send_rq
        {
            get { return _send_rq; }
            set { _send_rq = value; }
        }

	
		
        /// <summary>
        /// Defaults to false and is not linked to send_cs or send_sj, so IsSent can be true while
        /// send_cs is zero unless callers keep them consistent.
        /// </summary>
        private bool _isSent = false;
        /// <summary>
        /// 发送 
        /// </summary>
        [DataMember]
        public bool IsSent
        {
            get { return _isSent; }
            set { _isSent = value; }
        }
		
        private DateTime _send_sj = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 发送时间
        /// </summary>
        [DataMember]
        public DateTime send_sj
        {
            get { return _send_sj; }
            set { _send_sj = value; }
        }
		
        /// <summary>
        /// A byte counter holding 0 to 255. A caller doing send_cs++ at 255 wraps to 0 in an
        /// unchecked context or throws OverflowException in a checked one.
        /// </summary>
        private byte _send_cs = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 发送次数
        /// </summary>
        [DataMember]
        public byte send_cs
        {
            get { return _send_cs; }
            set { _send_cs = value; }
        }

	
		
        private string _unitId = string.Empty;
        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

	
		
        /// <summary>
        /// A byte status kept separately from IsSent; this class defines no status values.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 状态
        /// </summary> 
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

	
		
        private string _remark = string.Empty;
        /// <summary>
        /// 备注
        /// </summary>
        [DataMember]
        public string Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }
		
        /// <summary>
        /// The created, updated and deleted groups each store an ID and a name side by side.
        /// Nothing keeps the name in step with the ID, so both must be assigned.
        /// </summary>
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 创建日期
        /// </summary>
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }

	
		
        private string _createdByUserId = string.Empty;
        /// <summary>
        /// 创建操作员ID
        /// </summary>
        [DataMember]
        public string CreatedByUserId
        {
            get { return _createdByUserId; }
            set { _createdByUserId = value; }
        }

	
		
        private string _createdByName = string.Empty;
        /// <summary>
        /// 创建操作员姓名
        /// </summary>
        [DataMember]
        public string CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }

	
		
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 更新日期
        /// </summary>
        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }

	
		
        private string _updatedByUserId = string.Empty;
        /// <summary>
        /// 更新操作员ID
        /// </summary>
        [DataMember]
        public string UpdatedByUserId
        {
            get { return _updatedByUserId; }
            set { _updatedByUserId = value; }
        }

	
		
        private string _updatedByName = string.Empty;
        /// <summary>
        /// 更新操作员姓名
        /// </summary>
        [DataMember]
        public string UpdatedByName
        {
            get { return _updatedByName; }
            set { _updatedByName = value; }
        }

	
		
        /// <summary>
        /// An unset deletion time is DefaultValue.DefaultValueForNullDate, not null, because
        /// DateTime cannot be null. Test against that constant to tell whether a deletion was
        /// recorded.
        /// </summary>
        private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 删除日期
        /// </summary>
        [DataMember]
        public DateTime DeletedDate
        {
            get { return _deletedDate; }
            set { _deletedDate = value; }
        }

	
		
        private string _deletedByUserId = string.Empty;
        /// <summary>
        /// 删除操作员ID
        /// </summary>
        [DataMember]
        public string DeletedByUserId
        {
            get { return _deletedByUserId; }
            set { _deletedByUserId = value; }
        }

	
		
        private string _deletedByName = string.Empty;
        /// <summary>
        /// 删除操作员姓名
        /// </summary>
        [DataMember]
        public string DeletedByName
        {
            get { return _deletedByName; }
            set { _deletedByName = value; }
        }

	
		
    }
}
