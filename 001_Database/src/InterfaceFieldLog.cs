/*
 * Carries one log entry for an interface dictionary entry as a serializable data contract: the
 * shared log header, then dictionary, category, item and analysis ids, code, sex, owner item, item
 * name, analysis source, entry text, sort number, state, three flags and last-modified time. Each
 * property is a [DataMember] reading and writing one private field with no checks.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
		/// <summary>
		/// 代码库-日志 接口字典 业务类
		/// </summary>	
		[DataContract]
		public class InterfaceFieldLog
		{
			#region 声明变量
			private string _rzid = string.Empty;
			private string _czyid = string.Empty;
			private string _czyxm = string.Empty;
			private DateTime _rq = DefaultValue.DefaultValueForNullDate;
			private string _status = string.Empty;
			private string _rzbz = string.Empty;
			private string _yhid = string.Empty;
			/// <summary>
			/// The four ids are independent strings; none is checked against another or against an
			/// existing record.
			/// </summary>
			private string _zdid = string.Empty;
			private string _zdlbid = string.Empty;
			private string _zdxmid = string.Empty;
			private string _fxid = string.Empty;
			private string _dm = string.Empty;
			private string _xb = string.Empty;
			private string _ssxm = string.Empty;
			private string _xmmc = string.Empty;
			private string _fxys = string.Empty;
			private string _zdlr = string.Empty;
			/// <summary>
			/// Both _xh and _zt are bytes, so SortNo only holds 0 to 255; an int assigned to it
			/// needs an explicit cast, which wraps past 255 in unchecked code and throws in checked
			/// code.
			/// </summary>
			private byte _xh = DefaultValue.DefaultValueForByte;
			private byte _zt = DefaultValue.DefaultValueForByte;
			/// <summary>
			/// _sd, _yz and _ty back IsSearchable, IsValid and IsDisabled; all start false and are
			/// stored separately, so any mix of the three can be set.
			/// </summary>
			private bool _sd = false;
			private bool _yz = false;
			private bool _ty = false;
			private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
			#endregion

			/// <summary>
			/// 构造函数
			/// </summary>
			public InterfaceFieldLog()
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
			/// 字典GUID
			/// </summary>
			[DataMember]	
			public string FieldId
			{
				get { return _zdid; }
				set { _zdid = value; }
			}
			/// <summary>
			/// 字典类别
			/// </summary>
			[DataMember]	
			public string FieldCategoryId
			{
				get { return _zdlbid; }
				set { _zdlbid = value; }
			}
			/// <summary>
			/// 字典项目id
			/// </summary>
			[DataMember]	
			public string FieldItemId
			{
				get { return _zdxmid; }
				set { _zdxmid = value; }
			}
			/// <summary>
			/// 分析ID
			/// </summary>
			[DataMember]	
			public string AnalysisId
			{
				get { return _fxid; }
				set { _fxid = value; }
			}
			/// <summary>
			/// Code is stored as given; nothing links it to FieldId or FieldItemId.
			/// </summary>
			[DataMember]	
			public string Code
			{
				get { return _dm; }
				set { _dm = value; }
			}
			/// <summary>
			/// 性别
			/// </summary>
			[DataMember]	
			public string Sex
			{
				// Sex is a free string; the class does not limit it to particular values.
				get { return _xb; }
				set { _xb = value; }
			}
			/// <summary>
			/// 所属项目
			/// </summary>
			[DataMember]	
			public string OwnerItem
			{
				get { return _ssxm; }
				set { _ssxm = value; }
			}
			/// <summary>
			/// 项目名称
			/// </summary>
			[DataMember]	
			public string ItemName
			{
				get { return _xmmc; }
				set { _xmmc = value; }
			}
			/// <summary>
			/// AnalysisSource is free text stored beside AnalysisId, with nothing keeping the two
			/// consistent.
			/// </summary>
			[DataMember]	
			public string AnalysisSource
			{
				get { return _fxys; }
				set { _fxys = value; }
			}
			/// <summary>
			/// 字典录入
			/// </summary>
			[DataMember]	
			public string FieldEntry
			{
				get { return _zdlr; }
				set { _zdlr = value; }
			}
			/// <summary>
			/// 序号
			/// </summary>
			[DataMember]	
			public byte SortNo
			{
				get { return _xh; }
				set { _xh = value; }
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
			/// IsSearchable starts false, so a new entry is not searchable until set; a payload
			/// lacking it also yields false.
			/// </summary>
			[DataMember]	
			public bool IsSearchable
			{
				get { return _sd; }
				set { _sd = value; }
			}
			/// <summary>
			/// 是否有效
			/// </summary>
			[DataMember]	
			public bool IsValid
			{
				get { return _yz; }
				set { _yz = value; }
			}
			/// <summary>
			/// 是否停用
			/// </summary>
			[DataMember]	
			public bool IsDisabled
			{
				get { return _ty; }
				set { _ty = value; }
			}
			/// <summary>
			/// 最后修改时间
			/// </summary>
			[DataMember]	
			public DateTime last_modified
			{
				get { return _last_modified; }
				// Stored as set; changing other properties does not touch it.
				set { _last_modified = value; }
			}
		}
}
