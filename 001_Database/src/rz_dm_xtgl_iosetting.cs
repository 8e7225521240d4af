/*
 * Carries one log entry for an input/output setting as a serializable data contract: the shared
 * log header, then a connection id, type, name, property, address, user, token, database and table
 * names, a setting string, other description, unit id, state and last-modified time. Each property
 * is a [DataMember] over one private field with no validation, so every string, null included, is
 * kept as set.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
		/// <summary>
		/// 代码库-日志 输入输出设置 业务类
		/// </summary>	
		[DataContract]
		public class rz_dm_xtgl_iosetting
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
			/// Of the io fields only _ioid is exposed under a different name, ConnectionId; the
			/// others keep their lowercase names as both property and wire names.
			/// </summary>
			private string _ioid = string.Empty;
			private string _iotype = string.Empty;
			private string _ioname = string.Empty;
			private string _ioprop = string.Empty;
			private string _ioaddress = string.Empty;
			private string _iouser = string.Empty;
			private string _iostoken = string.Empty;
			/// <summary>
			/// io_v_databasename and io_v_tbname are separate strings; nothing checks that the
			/// table belongs to the database.
			/// </summary>
			private string _io_v_databasename = string.Empty;
			private string _io_v_tbname = string.Empty;
			/// <summary>
			/// iosetting is held as one opaque string; any format inside it is not parsed here.
			/// </summary>
			private string _iosetting = string.Empty;
			/// <summary>
			/// _qtsm backs OtherDescription, free text stored as given.
			/// </summary>
			private string _qtsm = string.Empty;
			private string _dwid = string.Empty;
			private byte _zt = DefaultValue.DefaultValueForByte;
			private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
			#endregion

			/// <summary>
			/// 构造函数
			/// </summary>
			public rz_dm_xtgl_iosetting()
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
			/// The serialized name is ConnectionId, not the field name.
			/// </summary>
			[DataMember]	
			public string ConnectionId
			{
				get { return _ioid; }
				set { _ioid = value; }
			}
			/// <summary>
			/// iotype is free text; the class defines no set of allowed types.
			/// </summary>
			[DataMember]	
			public string iotype
			{
				get { return _iotype; }
				set { _iotype = value; }
			}
			[DataMember]	
			public string ioname
			{
				get { return _ioname; }
				set { _ioname = value; }
			}
			[DataMember]	
			public string ioprop
			{
				get { return _ioprop; }
				set { _ioprop = value; }
			}
			[DataMember]	
			public string ioaddress
			{
				get { return _ioaddress; }
				set { _ioaddress = value; }
			}
			[DataMember]	
			public string iouser
			{
				get { return _iouser; }
				set { _iouser = value; }
			}
			[DataMember]	
			public string iostoken
			{
				get { return _iostoken; }
				set { _iostoken = value; }
			}
			[DataMember]	
			public string io_v_databasename
			{
				get { return _io_v_databasename; }
				set { _io_v_databasename = value; }
			}
			[DataMember]	
			public string io_v_tbname
			{
				get { return _io_v_tbname; }
				set { _io_v_tbname = value; }
			}
			[DataMember]	
			public string iosetting
			{
				get { return _iosetting; }
				set { _iosetting = value; }
			}
			[DataMember]	
			public string OtherDescription
			{
				get { return _qtsm; }
				set { _qtsm = value; }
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
				// RecordState accepts any byte; codes outside those in the summary are kept as is.
				set { _zt = value; }
			}
			/// <summary>
			/// 最后修改时间
			/// </summary>
			[DataMember]	
			public DateTime last_modified
			{
				get { return _last_modified; }
				// Not set by any other setter; the caller stamps it.
				set { _last_modified = value; }
			}
		}
}
