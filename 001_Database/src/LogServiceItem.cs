/*
 * Adds log metadata to the members inherited from dm_fybj_fwxm: a log ID, date, operator ID and
 * name, and operation method. One instance can therefore carry the inherited values along with who
 * made the change and how. Each added property is a plain accessor over a field that starts as
 * string.Empty or DefaultValue.DefaultValueForNullDate.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 发药原因修改记录表
    /// </summary>
    [DataContract]
    public class LogServiceItem : dm_fybj_fwxm
    {
        /// <summary>
        /// The field initializers of this class run first, then the parameterless base constructor
        /// of dm_fybj_fwxm, and then this empty body.
        /// </summary>
        public LogServiceItem()
		{
		}
        
		

        private string _logId = string.Empty;
        /// <summary>
        /// 日志ID
        /// </summary>
        [DataMember]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }

	
		
        private DateTime _date = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 日期
        /// </summary>
        [DataMember]
        public DateTime Date
        {
            get { return _date; }
            set { _date = value; }
        }

	
		
        private string _operatorId = string.Empty;
        /// <summary>
        /// 操作员ID
        /// </summary>
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }

	
		
        private string _operatorName = string.Empty;
        /// <summary>
        /// 操作员姓名
        /// </summary>
        [DataMember]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }

	
		
        private string _operationMethod = string.Empty;
        /// <summary>
        /// 操作方式
        /// </summary>
        [DataMember]
        public string OperationMethod
        {
            get { return _operationMethod; }
            set { _operationMethod = value; }
        }

	
		
    }
}
