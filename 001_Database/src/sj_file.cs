/*
 * Describes one stored file linked by dybid to a record in another table, with its FileName, Url,
 * Source, BusinessSystem, Category, creation date, creator and a status byte. Properties only get
 * and set their fields. The class does not fetch or build the URL, and nothing ties FileName to
 * the last segment of Url.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 文件
    /// </summary>
    [DataContract]
    public class sj_file
    {
        /// <summary>
        /// Empty; defaults come only from the field initializers.
        /// </summary>
        public sj_file()
		{
		}
		
		

        /// <summary>
        /// The only link to the owning record. It is an unvalidated string, so an empty value on a
        /// new instance means no link has been set.
        /// </summary>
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

	
		
        private string _fileName = string.Empty;
        /// <summary>
        /// 对应表
        /// </summary>
        [DataMember]
        public string FileName
        {
            get { return _fileName; }
            set { _fileName = value; }
        }

	
		
        /// <summary>
        /// Kept exactly as assigned; no escaping or absolute-versus-relative check is made here.
        /// </summary>
        private string _url = string.Empty;
        /// <summary>
        /// 文件URL
        /// </summary>
        [DataMember]
        public string Url
        {
            get { return _url; }
            set { _url = value; }
        }

	
		
        private string _source = string.Empty;
        /// <summary>
        /// 文件来源
        /// </summary>
        [DataMember]
        public string Source
        {
            get { return _source; }
            set { _source = value; }
        }

	
		
        private string _businessSystem = string.Empty;
        /// <summary>
        /// 业务系统
        /// </summary>
        [DataMember]
        public string BusinessSystem
        {
            get { return _businessSystem; }
            set { _businessSystem = value; }
        }

	
		
        private string _category = string.Empty;
        /// <summary>
        /// 类别
        /// </summary>
        [DataMember]
        public string Category
        {
            get { return _category; }
            set { _category = value; }
        }
		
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

	
		
        /// <summary>
        /// A byte status with range 0 to 255; this class defines no status values.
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

	
		
    }
}
