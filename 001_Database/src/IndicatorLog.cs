/*
 * Carries one log entry for a check indicator element as a serializable data contract: the shared
 * log header, then the indicator's owner id, kind, instrument and indicator names, abbreviations,
 * standard value, reference range, description, report flag, linked item name and abbreviation,
 * print name and id, unit id, state and last-modified time. Each property is a [DataMember] over
 * one private field, with plain get and set and no validation.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
		/// <summary>
		/// 代码库-日志 检查指标要素 业务类
		/// </summary>	
		[DataContract]
		public class IndicatorLog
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
			/// _sjid backs ParentId; it is a free string and is not checked against any record.
			/// </summary>
			private string _sjid = string.Empty;
			/// <summary>
			/// _type backs Kind, a free string; the class defines no fixed set of kinds.
			/// </summary>
			private string _type = string.Empty;
			private string _yqmc = string.Empty;
			private string _zbmc = string.Empty;
			private string _ywsx = string.Empty;
			private string _bzz = string.Empty;
			/// <summary>
			/// Standard and ReferenceRange are both text, so no numeric parsing or comparison
			/// happens here.
			/// </summary>
			private string _ckfw = string.Empty;
			private string _sm = string.Empty;
			/// <summary>
			/// _bz_ys backs IsReportable and starts false, so an entry is not reportable until the
			/// flag is set.
			/// </summary>
			private bool _bz_ys = false;
			private string _bz_xmmc = string.Empty;
			private string _bz_ywsx = string.Empty;
			/// <summary>
			/// _dyb backs PrintName and _dybid backs dybid; the two are set separately and nothing
			/// keeps them in step.
			/// </summary>
			private string _dyb = string.Empty;
			private string _dybid = string.Empty;
			private string _dwid = string.Empty;
			private byte _zt = DefaultValue.DefaultValueForByte;
			private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
			#endregion

			/// <summary>
			/// 构造函数
			/// </summary>
			public IndicatorLog()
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
			/// 类型
			/// </summary>
			[DataMember]	
			public string Kind
			{
				get { return _type; }
				set { _type = value; }
			}
			/// <summary>
			/// 仪器名称
			/// </summary>
			[DataMember]	
			public string InstrumentName
			{
				get { return _yqmc; }
				set { _yqmc = value; }
			}
			/// <summary>
			/// With no Name on the attribute, the wire name is IndicatorName; renaming the property
			/// breaks payloads written earlier.
			/// </summary>
			[DataMember]	
			public string IndicatorName
			{
				get { return _zbmc; }
				set { _zbmc = value; }
			}
			/// <summary>
			/// 英文缩写
			/// </summary>
			[DataMember]	
			public string BusinessOrder
			{
				get { return _ywsx; }
				set { _ywsx = value; }
			}
			/// <summary>
			/// 标准值
			/// </summary>
			[DataMember]	
			public string Standard
			{
				get { return _bzz; }
				set { _bzz = value; }
			}
			/// <summary>
			/// 参考范围
			/// </summary>
			[DataMember]	
			public string ReferenceRange
			{
				get { return _ckfw; }
				set { _ckfw = value; }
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
			/// Serialized under the name IsReportable; a payload without it deserializes to false.
			/// </summary>
			[DataMember]	
			public bool IsReportable
			{
				get { return _bz_ys; }
				set { _bz_ys = value; }
			}
			/// <summary>
			/// 项目名称
			/// </summary>
			[DataMember]	
			public string ItemName
			{
				get { return _bz_xmmc; }
				set { _bz_xmmc = value; }
			}
			/// <summary>
			/// 项目英文缩写
			/// </summary>
			[DataMember]	
			public string ItemBusinessOrder
			{
				get { return _bz_ywsx; }
				set { _bz_ywsx = value; }
			}
			[DataMember]	
			public string PrintName
			{
				get { return _dyb; }
				set { _dyb = value; }
			}
			/// <summary>
			/// The property keeps the lowercase name dybid, which is also its serialized name.
			/// </summary>
			[DataMember]	
			public string dybid
			{
				get { return _dybid; }
				set { _dybid = value; }
			}
			/// <summary>
			/// 单位ID
			/// </summary>
			[DataMember]	
			public string UnitId
			{
				get { return _dwid; }
				set { _dwid = value; }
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
				get { return _last_modified; }
				// Never changed by the other setters; the caller must update it with each change.
				set { _last_modified = value; }
			}
		}
}
