/*
 * Carries one log entry for a lab check item as a serializable data contract: seven log header
 * members (log id, operator id and name, log date, status, log remark, user id) followed by a
 * snapshot of the item itself, from codes and names through qualitative and quantitative standards
 * to state and last-modified time. Each public property is a [DataMember] that reads and writes
 * exactly one private field, with no checks, conversions or links between properties. Defaults
 * come from field initializers, and the class itself never changes a value after it is set.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
		/// <summary>
		/// 代码库-日志 化验检查项目 业务类
		/// </summary>	
		[DataContract]
		public class CheckItemLog
		{
			#region 声明变量
			/// <summary>
			/// The same seven header fields, under the same property names, open IcdLog,
			/// IndicatorLog, InterfaceFieldLog, rz_dm_xtgl_interface and rz_dm_xtgl_iosetting, so
			/// code that fills the header can follow one pattern for all of them.
			/// </summary>
			private string _rzid = string.Empty;
			private string _czyid = string.Empty;
			private string _czyxm = string.Empty;
			/// <summary>
			/// Starts at DefaultValue.DefaultValueForNullDate, but a DataContractSerializer read
			/// skips field initializers, so a log date missing from the payload comes back as
			/// default(DateTime) instead; an "unset" test may need to accept both.
			/// </summary>
			private DateTime _rq = DefaultValue.DefaultValueForNullDate;
			private string _status = string.Empty;
			private string _rzbz = string.Empty;
			private string _yhid = string.Empty;
			private string _xmid = string.Empty;
			private string _dm = string.Empty;
			private string _dm_f = string.Empty;
			private string _mc = string.Empty;
			/// <summary>
			/// IsValid, IsOptional and IsDisabled all start false and are stored independently, so
			/// an entry can be both valid and disabled at once.
			/// </summary>
			private bool _yz = false;
			private string _ywsx = string.Empty;
			private string _pysx = string.Empty;
			private string _ywmc = string.Empty;
			private bool _dx = false;
			private string _dx_bzz = string.Empty;
			/// <summary>
			/// LowerLimit and UpperLimit are separate decimals that both start at
			/// DefaultValue.DefaultValueForDecimal, so an unset limit cannot be told apart from one
			/// set to that same value.
			/// </summary>
			private decimal _dl_bzzfw1 = DefaultValue.DefaultValueForDecimal;
			private decimal _dl_bzzfw2 = DefaultValue.DefaultValueForDecimal;
			private string _dw = string.Empty;
			private string _bzz = string.Empty;
			private string _zlx = string.Empty;
			private string _zfw = string.Empty;
			private bool _ty = false;
			private string _lcyy = string.Empty;
			private string _bz = string.Empty;
			private string _dwid = string.Empty;
			/// <summary>
			/// The byte holds any value from 0 to 255; the codes listed on RecordState are not
			/// enforced here.
			/// </summary>
			private byte _zt = DefaultValue.DefaultValueForByte;
			private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
			#endregion

			/// <summary>
			/// 构造函数
			/// </summary>
			public CheckItemLog()
			{
			}

			/// <summary>
			/// 日志ID
			/// </summary>
			[DataMember]	
			public string LogId
			{
				// Every property in the class follows this shape: the getter returns the field and
				// the setter stores value as given, so assigning null replaces the string.Empty
				// default with null.
				get { return _rzid; }
				set { _rzid = value; }
			}
			/// <summary>
			/// No Name is given on any DataMember here, so each serialized name is the property
			/// name exactly as written; renaming a property, including the lowercase status and
			/// last_modified, changes the wire contract.
			/// </summary>
			[DataMember]	
			public string OperatorId
			{
				get { return _czyid; }
				set { _czyid = value; }
			}
			[DataMember]	
			public string OperatorName
			{
				get { return _czyxm; }
				set { _czyxm = value; }
			}
			[DataMember]	
			public DateTime LogDate
			{
				get { return _rq; }
				set { _rq = value; }
			}
			[DataMember]	
			public string status
			{
				get { return _status; }
				set { _status = value; }
			}
			[DataMember]	
			public string LogRemark
			{
				get { return _rzbz; }
				set { _rzbz = value; }
			}
			[DataMember]	
			public string UserId
			{
				get { return _yhid; }
				set { _yhid = value; }
			}
			[DataMember]	
			public string ItemId
			{
				get { return _xmid; }
				set { _xmid = value; }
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
				// ParentCode is a plain string with no check that it names an existing Code or
				// differs from this entry's own Code.
				get { return _dm_f; }
				set { _dm_f = value; }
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
			/// 有效
			/// </summary>
			[DataMember]	
			public bool IsValid
			{
				get { return _yz; }
				set { _yz = value; }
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
			/// 拼音缩写
			/// </summary>
			[DataMember]	
			public string PinyinOrder
			{
				get { return _pysx; }
				set { _pysx = value; }
			}
			/// <summary>
			/// 英文名称
			/// </summary>
			[DataMember]	
			public string BusinessName
			{
				get { return _ywmc; }
				set { _ywmc = value; }
			}
			/// <summary>
			/// 定性
			/// </summary>
			[DataMember]	
			public bool IsOptional
			{
				get { return _dx; }
				set { _dx = value; }
			}
			/// <summary>
			/// 定性-标准值
			/// </summary>
			[DataMember]	
			public string OptionalNote
			{
				get { return _dx_bzz; }
				set { _dx_bzz = value; }
			}
			/// <summary>
			/// 定量-标准值范围1
			/// </summary>
			[DataMember]	
			public decimal LowerLimit
			{
				get { return _dl_bzzfw1; }
				set { _dl_bzzfw1 = value; }
			}
			/// <summary>
			/// 定量-标准值范围2
			/// </summary>
			[DataMember]	
			public decimal UpperLimit
			{
				get { return _dl_bzzfw2; }
				set { _dl_bzzfw2 = value; }
			}
			/// <summary>
			/// 定量-单位
			/// </summary>
			[DataMember]	
			public string Unit
			{
				get { return _dw; }
				set { _dw = value; }
			}
			/// <summary>
			/// 文本-标准值
			/// </summary>
			[DataMember]	
			public string Standard
			{
				get { return _bzz; }
				set { _bzz = value; }
			}
			/// <summary>
			/// 值类型
			/// </summary>
			[DataMember]	
			public string CategoryType
			{
				get { return _zlx; }
				set { _zlx = value; }
			}
			/// <summary>
			/// 值范围
			/// </summary>
			[DataMember]	
			public string Range
			{
				// CategoryType and Range are free text; the class does not parse Range or check it
				// against LowerLimit and UpperLimit.
				get { return _zfw; }
				set { _zfw = value; }
			}
			/// <summary>
			/// 停用
			/// </summary>
			[DataMember]	
			public bool IsDisabled
			{
				get { return _ty; }
				set { _ty = value; }
			}
			/// <summary>
			/// 弃用原因
			/// </summary>
			[DataMember]	
			public string StopReason
			{
				get { return _lcyy; }
				set { _lcyy = value; }
			}
			/// <summary>
			/// 备注
			/// </summary>
			[DataMember]	
			public string Remark
			{
				get { return _bz; }
				set { _bz = value; }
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
				// Not refreshed when other setters run; whoever changes the entry must set this
				// value too.
				get { return _last_modified; }
				set { _last_modified = value; }
			}
		}
}
