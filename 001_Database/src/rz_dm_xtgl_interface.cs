/*
 * Carries one log entry for an interface definition as a serializable data contract: the shared
 * log header, then the owning data id, kind and type name, field label, field name, description,
 * state and last-modified time. Each property is a [DataMember] that passes straight to one
 * private field, storing whatever is assigned.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
		/// <summary>
		/// 代码库-日志 接口 业务类
		/// </summary>	
		[DataContract]
		public class rz_dm_xtgl_interface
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
			/// _sjid backs ParentId and _type backs Kind; both are free strings with no checks.
			/// </summary>
			private string _sjid = string.Empty;
			private string _type = string.Empty;
			/// <summary>
			/// _typeName is kept apart from _type, so Kind and typeName can disagree; nothing here
			/// derives one from the other.
			/// </summary>
			private string _typeName = string.Empty;
			/// <summary>
			/// These three fields share their property names, which are also the serialized names
			/// FieldLabel, FieldName and Description.
			/// </summary>
			private string _FieldLabel = string.Empty;
			private string _FieldName = string.Empty;
			private string _Description = string.Empty;
			private byte _zt = DefaultValue.DefaultValueForByte;
			private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
			#endregion

			/// <summary>
			/// 构造函数
			/// </summary>
			public rz_dm_xtgl_interface()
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
			/// 数据ID
			/// </summary>
			[DataMember]	
			public string ParentId
			{
				get { return _sjid; }
				set { _sjid = value; }
			}
			/// <summary>
			/// 接口对应的类型
			/// </summary>
			[DataMember]	
			public string Kind
			{
				get { return _type; }
				set { _type = value; }
			}
			/// <summary>
			/// The lowercase typeName is both the property name and the wire name; renaming it
			/// changes the contract.
			/// </summary>
			[DataMember]	
			public string typeName
			{
				get { return _typeName; }
				set { _typeName = value; }
			}
			/// <summary>
			/// 字段标签
			/// </summary>
			[DataMember]	
			public string FieldLabel
			{
				get { return _FieldLabel; }
				set { _FieldLabel = value; }
			}
			/// <summary>
			/// 替换字段
			/// </summary>
			[DataMember]	
			public string FieldName
			{
				get { return _FieldName; }
				set { _FieldName = value; }
			}
			/// <summary>
			/// 接口用途描述
			/// </summary>
			[DataMember]	
			public string Description
			{
				get { return _Description; }
				set { _Description = value; }
			}
			/// <summary>
			/// 0 =删除|D 1 =有效|V 
			/// </summary>
			[DataMember]	
			public byte RecordState
			{
				get { return _zt; }
				// Any byte is accepted, not only the codes in the summary above.
				set { _zt = value; }
			}
			/// <summary>
			/// 最后修改时间
			/// </summary>
			[DataMember]	
			public DateTime last_modified
			{
				get { return _last_modified; }
				// Left as set; no other setter updates it.
				set { _last_modified = value; }
			}
		}
}
