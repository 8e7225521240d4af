/*
 * Carries one log entry for an ICD code record as a serializable data contract: the shared log
 * header members followed by the record's code, parent code, class code, category, names, leaf
 * flag, sort number, description, state and last-modified time. Every property is a [DataMember]
 * that passes straight through to one private field, so values, null included, are kept exactly as
 * set.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
		/// <summary>
		/// 代码库-日志 ICD 业务类
		/// </summary>	
		[DataContract]
		public class IcdLog
		{
			#region 声明变量
			/// <summary>
			/// A DataContractSerializer read does not run these initializers, so members missing
			/// from the payload come back as null, false, zero or default(DateTime) rather than the
			/// values set here.
			/// </summary>
			private string _rzid = string.Empty;
			private string _czyid = string.Empty;
			private string _czyxm = string.Empty;
			private DateTime _rq = DefaultValue.DefaultValueForNullDate;
			private string _status = string.Empty;
			private string _rzbz = string.Empty;
			private string _yhid = string.Empty;
			private string _dm = string.Empty;
			/// <summary>
			/// ParentCode is not checked against Code, so a record may name itself, or a code that
			/// does not exist, as its parent.
			/// </summary>
			private string _dm_f = string.Empty;
			private string _bm = string.Empty;
			private string _lb = string.Empty;
			private string _mc = string.Empty;
			private string _pybm = string.Empty;
			/// <summary>
			/// IsLeaf starts false and is stored on its own; nothing compares it with whether other
			/// records name this Code as their ParentCode.
			/// </summary>
			private bool _leaf = false;
			/// <summary>
			/// SortNo is an int here, while InterfaceFieldLog uses a byte for its SortNo, so values
			/// above 255 or below zero fit in this class only.
			/// </summary>
			private int _xh = DefaultValue.DefaultValueForInt;
			private string _sm = string.Empty;
			private byte _zt = DefaultValue.DefaultValueForByte;
			private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
			#endregion

			/// <summary>
			/// 构造函数
			/// </summary>
			public IcdLog()
			{
			}

			/// <summary>
			/// 日志ID
			/// </summary>
			[DataMember]	
			public string LogId
			{
				get { return _rzid; }
				set { _rzid = value; }
			}
			/// <summary>
			/// 操作员ID
			/// </summary>
			[DataMember]	
			public string OperatorId
			{
				get { return _czyid; }
				set { _czyid = value; }
			}
			/// <summary>
			/// 操作员姓名
			/// </summary>
			[DataMember]	
			public string OperatorName
			{
				get { return _czyxm; }
				set { _czyxm = value; }
			}
			/// <summary>
			/// 操作时间
			/// </summary>
			[DataMember]	
			public DateTime LogDate
			{
				get { return _rq; }
				set { _rq = value; }
			}
			/// <summary>
			/// 数据状态
			/// </summary>
			[DataMember]	
			public string status
			{
				get { return _status; }
				set { _status = value; }
			}
			/// <summary>
			/// 日志备注
			/// </summary>
			[DataMember]	
			public string LogRemark
			{
				get { return _rzbz; }
				set { _rzbz = value; }
			}
			/// <summary>
			/// 用户ID
			/// </summary>
			[DataMember]	
			public string UserId
			{
				get { return _yhid; }
				set { _yhid = value; }
			}
			/// <summary>
			/// 代码
			/// </summary>
			[DataMember]	
			public string Code
			{
				get { return _dm; }
				set { _dm = value; }
			}
			/// <summary>
			/// 父代码
			/// </summary>
			[DataMember]	
			public string ParentCode
			{
				get { return _dm_f; }
				set { _dm_f = value; }
			}
			/// <summary>
			/// 编码
			/// </summary>
			[DataMember]	
			public string ClassCode
			{
				get { return _bm; }
				set { _bm = value; }
			}
			/// <summary>
			/// 类别
			/// </summary>
			[DataMember]	
			public string Category
			{
				get { return _lb; }
				set { _lb = value; }
			}
			/// <summary>
			/// 名称
			/// </summary>
			[DataMember]	
			public string Name
			{
				get { return _mc; }
				set { _mc = value; }
			}
			/// <summary>
			/// 拼音编码
			/// </summary>
			[DataMember]	
			public string PinyinCode
			{
				get { return _pybm; }
				set { _pybm = value; }
			}
			/// <summary>
			/// 明细
			/// </summary>
			[DataMember]	
			public bool IsLeaf
			{
				get { return _leaf; }
				set { _leaf = value; }
			}
			/// <summary>
			/// 序号
			/// </summary>
			[DataMember]	
			public int SortNo
			{
				get { return _xh; }
				set { _xh = value; }
			}
			/// <summary>
			/// 说明
			/// </summary>
			[DataMember]	
			public string Description
			{
				get { return _sm; }
				set { _sm = value; }
			}
			/// <summary>
			/// 0 =删除|D 1 =有效|V 
			/// </summary>
			[DataMember]	
			public byte RecordState
			{
				get { return _zt; }
				set { _zt = value; }
			}
			/// <summary>
			/// 最后修改时间
			/// </summary>
			[DataMember]	
			public DateTime last_modified
			{
				// Kept as set; no setter in the class updates it, so the caller must stamp it
				// after a change.
				get { return _last_modified; }
				set { _last_modified = value; }
			}
		}
}
