/*
 * Holds one stock-in record as a data contract: the product, batch, quantity and expiry received,
 * the stock-in and source unit names and areas, the applicant and apply date, and the accepting
 * keeper and accept date. Each of the twenty-two fields is reached through a [DataMember] property
 * that stores its value without checks. Its StockInId has the same name and type as
 * MaterialTransfer.StockInId, so a transfer record can refer to a stock-in record by that value.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
	/// <summary>
	/// <para>table_name:sj_wz_rk</para>
	/// <para>table_comment:物资入库，退库</para>
	/// </summary>
    [DataContract]
	public class MaterialStockIn
	{
		#region 定义局部变量
		/// <summary>
		/// When DataContractSerializer deserializes this type it skips field initializers, so a
		/// member missing from the payload arrives as null, 0 or DateTime.MinValue rather than the
		/// defaults written here.
		/// </summary>
		private string _userId  = string.Empty;
		private string _stockInId  = string.Empty;
		/// <summary>
		/// ModuleId is an int here, while MaterialIssue, MaterialStockCheck and MaterialStockLedger
		/// declare ModuleId as a string, so comparing them needs an explicit conversion.
		/// </summary>
		private int _moduleId  = eroStandComm.DefaultValue.DefaultValueForInt;
		private string _batchNo  = string.Empty;
		private DateTime _stockInDate  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _stockInType  = string.Empty;
		private string _rk_dwid  = string.Empty;
		private string _stockInUnitName  = string.Empty;
		private string _stockInUnitArea  = string.Empty;
		private string _sourceUnitName  = string.Empty;
		private string _sourceUnitArea  = string.Empty;
		private string _productId  = string.Empty;
		private string _productName  = string.Empty;
		/// <summary>
		/// ProductQuantity is an unchecked int; zero or negative amounts are stored as given.
		/// </summary>
		private int _productQuantity  = eroStandComm.DefaultValue.DefaultValueForInt;
		private DateTime _productExpiryDate  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _applicantName  = string.Empty;
		private string _applicantId  = string.Empty;
		/// <summary>
		/// ApplyDate and AcceptDate are independent fields, and nothing here requires acceptance to
		/// come after application.
		/// </summary>
		private DateTime _applyDate  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _acceptingKeeper  = string.Empty;
		private DateTime _acceptDate  = eroStandComm.DefaultValue.DefaultValueForNullDate;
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
		public string StockInId
		{
			get { return _stockInId; }
			set { _stockInId = value; }
		}
       [DataMember]
		public int ModuleId
		{
			get { return _moduleId; }
			set { _moduleId = value; }
		}
       [DataMember]
		public string BatchNo
		{
			get { return _batchNo; }
			set { _batchNo = value; }
		}
       [DataMember]
		public DateTime StockInDate
		{
			get { return _stockInDate; }
			set { _stockInDate = value; }
		}
       [DataMember]
		public string StockInType
		{
			get { return _stockInType; }
			set { _stockInType = value; }
		}
       [DataMember]
		public string rk_dwid
		{
			get { return _rk_dwid; }
			set { _rk_dwid = value; }
		}
       [DataMember]
		public string StockInUnitName
		{
			get { return _stockInUnitName; }
			set { _stockInUnitName = value; }
		}
       [DataMember]
		public string StockInUnitArea
		{
			get { return _stockInUnitArea; }
			set { _stockInUnitArea = value; }
		}
       [DataMember]
		public string SourceUnitName
		{
			get { return _sourceUnitName; }
			set { _sourceUnitName = value; }
		}
       [DataMember]
		public string SourceUnitArea
		{
			get { return _sourceUnitArea; }
			set { _sourceUnitArea = value; }
		}
       [DataMember]
		public string ProductId
		{
			get { return _productId; }
			set { _productId = value; }
		}
       [DataMember]
		public string ProductName
		{
			get { return _productName; }
			set { _productName = value; }
		}
       [DataMember]
		public int ProductQuantity
		{
			get { return _productQuantity; }
			set { _productQuantity = value; }
		}
       [DataMember]
		public DateTime ProductExpiryDate
		{
			get { return _productExpiryDate; }
			set { _productExpiryDate = value; }
		}
       [DataMember]
		public string ApplicantName
		{
			get { return _applicantName; }
			set { _applicantName = value; }
		}
       [DataMember]
		public string ApplicantId
		{
			get { return _applicantId; }
			set { _applicantId = value; }
		}
       [DataMember]
		public DateTime ApplyDate
		{
			get { return _applyDate; }
			set { _applyDate = value; }
		}
       [DataMember]
		public string AcceptingKeeper
		{
			get { return _acceptingKeeper; }
			set { _acceptingKeeper = value; }
		}
       [DataMember]
		public DateTime AcceptDate
		{
			get { return _acceptDate; }
			set { _acceptDate = value; }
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
