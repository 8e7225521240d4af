/*
 * Carries one batch definition record across a DataContractSerializer boundary. Every private
 * field backs exactly one public DataMember property, and each getter and setter only reads or
 * writes that field, with no validation. Strings start empty and the other fields start at false
 * or at DefaultValue constants. Any member that is never assigned is therefore serialized with
 * those defaults.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 批次定义表
	/// </summary>
	[DataContract]
	public class BatchDefinition
	{
		public BatchDefinition() {}
		
		#region Model
		private string _yhid = string.Empty;
		private string _pcid = string.Empty;
		/// <summary>
		/// BatchNo, Level1, Level2 and Status are bytes, so they hold only 0 to 255, and a wider
		/// value must be narrowed by the caller before it is assigned.
		/// </summary>
		private byte _pc = DefaultValue.DefaultValueForByte;
		private string _pcmc = string.Empty;
		private byte _yl1 = DefaultValue.DefaultValueForByte;
		private byte _yl2 = DefaultValue.DefaultValueForByte;
		private string _yldw = string.Empty;
		private bool _ty = false;
		private byte _zt = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// CreatedDate is not set to the current time on construction; it holds
		/// DefaultValueForNullDate until it is assigned.
		/// </summary>
		private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 用户标识
		/// </summary>
		[DataMember]
		public string UserId
		{
			get{ return _yhid; }
			set{ _yhid = value;}
		}
		/// <summary>
		/// 批次id
		/// </summary>
		[DataMember]
		public string BatchId
		{
			get{ return _pcid; }
			set{ _pcid = value;}
		}
		/// <summary>
		/// 批次
		/// </summary>
		[DataMember]
		public byte BatchNo
		{
			get{ return _pc; }
			set{ _pc = value;}
		}
		/// <summary>
		/// 批次名称
		/// </summary>
		[DataMember]
		public string BatchName
		{
			get{ return _pcmc; }
			set{ _pcmc = value;}
		}
		[DataMember]
		public byte Level1
		{
			get{ return _yl1; }
			set{ _yl1 = value;}
		}
		[DataMember]
		public byte Level2
		{
			get{ return _yl2; }
			set{ _yl2 = value;}
		}
		[DataMember]
		public string Unit
		{
			get{ return _yldw; }
			set{ _yldw = value;}
		}
		/// <summary>
		/// 停用
		/// </summary>
		[DataMember]
		public bool IsDisabled
		{
			get{ return _ty; }
			set{ _ty = value;}
		}
		/// <summary>
		/// 状态
		/// </summary>
		[DataMember]
		public byte Status
		{
			get{ return _zt; }
			set{ _zt = value;}
		}
		/// <summary>
		/// 创建日期
		/// </summary>
		[DataMember]
		public DateTime CreatedDate
		{
			get{ return _cjrq; }
			set{ _cjrq = value;}
		}
		#endregion Model

	}
}
