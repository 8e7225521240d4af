/*
 * Holds one transfer record as a data contract: the quantity, date and method of the transfer, the
 * sender's details, the receiving unit's details, and the reviewer with a receive date and
 * confirmation flag. Every one of the eighteen fields is exposed through a [DataMember] property
 * that stores its value unchecked. StockInId has the same name and type as
 * MaterialStockIn.StockInId, so a transfer can refer to a stock-in record by that value.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
	/// <summary>
	/// <para>table_name:sj_wz_db</para>
	/// <para>table_comment:物资调拨</para>
	/// </summary>
    [DataContract]
	public class MaterialTransfer
	{
		#region 定义局部变量
		private string _userId  = string.Empty;
		private string _transferId  = string.Empty;
		private string _stockInId  = string.Empty;
		/// <summary>
		/// TransferQuantity is an unchecked int, and nothing here compares it with the
		/// ProductQuantity of the referenced stock-in record.
		/// </summary>
		private int _transferQuantity  = eroStandComm.DefaultValue.DefaultValueForInt;
		private DateTime _transferDate  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _transferMethod  = string.Empty;
		private string _senderId  = string.Empty;
		private string _senderName  = string.Empty;
		private string _senderPhone  = string.Empty;
		private string _receivingUnitName  = string.Empty;
		private string _receivingUnitArea  = string.Empty;
		private string _receivingUnitId  = string.Empty;
		private string _reviewerName  = string.Empty;
		private string _reviewerId  = string.Empty;
		/// <summary>
		/// ReceiveDate, IsReviewConfirmed and Status are set independently; confirming a review
		/// neither fills ReceiveDate nor changes Status.
		/// </summary>
		private DateTime _receiveDate  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// IsReviewConfirmed starts false, which is also what DataContractSerializer leaves when
		/// the member is missing, so both cases read as unconfirmed.
		/// </summary>
		private bool _isReviewConfirmed  = false;
		private byte _status  = eroStandComm.DefaultValue.DefaultValueForByte;
		private DateTime _last_modified  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		#endregion
		#region 定义属性
       /// <summary>
       /// Each property's name is its serialized member name, so renaming one changes the contract
       /// for any peer exchanging this type.
       /// </summary>
       [DataMember]
		public string UserId
		{
			get { return _userId; }
			set { _userId = value; }
		}
       [DataMember]
		public string TransferId
		{
			get { return _transferId; }
			set { _transferId = value; }
		}
       [DataMember]
		public string StockInId
		{
			get { return _stockInId; }
			set { _stockInId = value; }
		}
       [DataMember]
		public int TransferQuantity
		{
			get { return _transferQuantity; }
			set { _transferQuantity = value; }
		}
       [DataMember]
		public DateTime TransferDate
		{
			get { return _transferDate; }
			set { _transferDate = value; }
		}
       [DataMember]
		public string TransferMethod
		{
			get { return _transferMethod; }
			set { _transferMethod = value; }
		}
       [DataMember]
		public string SenderId
		{
			get { return _senderId; }
			set { _senderId = value; }
		}
       [DataMember]
		public string SenderName
		{
			get { return _senderName; }
			set { _senderName = value; }
		}
       [DataMember]
		public string SenderPhone
		{
			get { return _senderPhone; }
			set { _senderPhone = value; }
		}
       [DataMember]
		public string ReceivingUnitName
		{
			get { return _receivingUnitName; }
			set { _receivingUnitName = value; }
		}
       [DataMember]
		public string ReceivingUnitArea
		{
			get { return _receivingUnitArea; }
			set { _receivingUnitArea = value; }
		}
       [DataMember]
		public string ReceivingUnitId
		{
			get { return _receivingUnitId; }
			set { _receivingUnitId = value; }
		}
       [DataMember]
		public string ReviewerName
		{
			get { return _reviewerName; }
			set { _reviewerName = value; }
		}
       [DataMember]
		public string ReviewerId
		{
			get { return _reviewerId; }
			set { _reviewerId = value; }
		}
       [DataMember]
		public DateTime ReceiveDate
		{
			get { return _receiveDate; }
			set { _receiveDate = value; }
		}
       [DataMember]
		public bool IsReviewConfirmed
		{
			get { return _isReviewConfirmed; }
			set { _isReviewConfirmed = value; }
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
       /// last_modified is only what callers assign; no other setter updates it.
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
