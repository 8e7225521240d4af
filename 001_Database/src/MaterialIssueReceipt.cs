/*
 * Holds one receipt record as a data contract of eleven fields, each behind a [DataMember]
 * property that stores its value unchecked. Its IssueId has the same name and type as
 * MaterialIssue.IssueId, so a receipt can refer to an issue record by that value.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
	/// <summary>
	/// <para>table_name:sj_wz_ff_sf</para>
	/// <para>table_comment:领用人信息</para>
	/// </summary>
    [DataContract]
	public class MaterialIssueReceipt
	{
		#region 定义局部变量
		private string _userId  = string.Empty;
		private string _receiptId  = string.Empty;
		/// <summary>
		/// The class does not check that IssueId is non-empty or names an existing issue; an unset
		/// receipt carries the empty string.
		/// </summary>
		private string _issueId  = string.Empty;
		private string _receiptMethod  = string.Empty;
		private string _sfrid  = string.Empty;
		private string _receiverName  = string.Empty;
		/// <summary>
		/// ReceiptDate starts at eroStandComm.DefaultValue.DefaultValueForNullDate rather than the
		/// current time, so a receipt built without setting it carries that constant.
		/// </summary>
		private DateTime _receiptDate  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _receiptNote  = string.Empty;
		private string _unitId  = string.Empty;
		private byte _status  = eroStandComm.DefaultValue.DefaultValueForByte;
		private DateTime _last_modified  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		#endregion
		#region 定义属性
       [DataMember]
		public string UserId
		{
			get { return _userId; }
			set { _userId = value; }
		}
       [DataMember]
		public string ReceiptId
		{
			get { return _receiptId; }
			set { _receiptId = value; }
		}
       [DataMember]
		public string IssueId
		{
			get { return _issueId; }
			set { _issueId = value; }
		}
       [DataMember]
		public string ReceiptMethod
		{
			get { return _receiptMethod; }
			set { _receiptMethod = value; }
		}
       [DataMember]
		public string sfrid
		{
			get { return _sfrid; }
			set { _sfrid = value; }
		}
       [DataMember]
		public string ReceiverName
		{
			get { return _receiverName; }
			set { _receiverName = value; }
		}
       [DataMember]
		public DateTime ReceiptDate
		{
			get { return _receiptDate; }
			set { _receiptDate = value; }
		}
       [DataMember]
		public string ReceiptNote
		{
			get { return _receiptNote; }
			set { _receiptNote = value; }
		}
       [DataMember]
		public string UnitId
		{
			get { return _unitId; }
			set { _unitId = value; }
		}
       /// <summary>
       /// Status is a raw byte with no meaning attached by this class.
       /// </summary>
       [DataMember]
		public byte Status
		{
			get { return _status; }
			set { _status = value; }
		}
       /// <summary>
       /// last_modified is not refreshed by any setter here, so callers must assign it.
       /// </summary>
       [DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}
		#endregion
	}
}
