/*
 * Holds one material issue record as a data contract of twenty private fields, each exposed
 * through a [DataMember] property whose getter and setter only read and store the value, with no
 * validation or change tracking. Strings start empty, and the quantity, dates and Status start at
 * the shared eroStandComm.DefaultValue constants, so an unset value is recognised by comparing
 * against those same constants.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
	/// <summary>
	/// <para>table_name:sj_wz_ff</para>
	/// <para>table_comment:物资发放，申请</para>
	/// </summary>
    [DataContract]
	public class MaterialIssue
	{
		#region 定义局部变量
		/// <summary>
		/// Under DataContractSerializer, which creates objects without running constructors or
		/// field initializers, a member absent from the incoming data is left null, 0 or
		/// DateTime.MinValue instead of taking the defaults written here.
		/// </summary>
		private string _userId  = string.Empty;
		private string _issueId  = string.Empty;
		private string _moduleId  = string.Empty;
		private string _stockId  = string.Empty;
		private string _ff_dwid  = string.Empty;
		private string _issueUnitName  = string.Empty;
		/// <summary>
		/// IssueQuantity is a plain int with no range check, so zero or negative values are stored
		/// as given.
		/// </summary>
		private int _issueQuantity  = eroStandComm.DefaultValue.DefaultValueForInt;
		private string _issuerName  = string.Empty;
		private string _issuerId  = string.Empty;
		private DateTime _issueDate  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _gridCode  = string.Empty;
		private string _printRecord  = string.Empty;
		private string _dybid  = string.Empty;
		private string _contactPhone  = string.Empty;
		private string _issueType  = string.Empty;
		private string _scrapReason  = string.Empty;
		private string _remarks  = string.Empty;
		private string _unitId  = string.Empty;
		private byte _status  = eroStandComm.DefaultValue.DefaultValueForByte;
		private DateTime _last_modified  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		#endregion
		#region 定义属性
       /// <summary>
       /// Each property's name is its serialized member name, so renaming one changes the data
       /// contract seen by any peer that exchanges this type.
       /// </summary>
       [DataMember]
		public string UserId
		{
			get { return _userId; }
			set { _userId = value; }
		}
       [DataMember]
		public string IssueId
		{
			get { return _issueId; }
			set { _issueId = value; }
		}
       [DataMember]
		public string ModuleId
		{
			get { return _moduleId; }
			set { _moduleId = value; }
		}
       /// <summary>
       /// StockId has the same name and type as MaterialStockLedger.StockId, so an issue can be
       /// looked up against a ledger row by this value.
       /// </summary>
       [DataMember]
		public string StockId
		{
			get { return _stockId; }
			set { _stockId = value; }
		}
       [DataMember]
		public string ff_dwid
		{
			get { return _ff_dwid; }
			set { _ff_dwid = value; }
		}
       [DataMember]
		public string IssueUnitName
		{
			get { return _issueUnitName; }
			set { _issueUnitName = value; }
		}
       [DataMember]
		public int IssueQuantity
		{
			get { return _issueQuantity; }
			set { _issueQuantity = value; }
		}
       [DataMember]
		public string IssuerName
		{
			get { return _issuerName; }
			set { _issuerName = value; }
		}
       [DataMember]
		public string IssuerId
		{
			get { return _issuerId; }
			set { _issuerId = value; }
		}
       [DataMember]
		public DateTime IssueDate
		{
			get { return _issueDate; }
			set { _issueDate = value; }
		}
       [DataMember]
		public string GridCode
		{
			get { return _gridCode; }
			set { _gridCode = value; }
		}
       [DataMember]
		public string PrintRecord
		{
			get { return _printRecord; }
			set { _printRecord = value; }
		}
       [DataMember]
		public string dybid
		{
			get { return _dybid; }
			set { _dybid = value; }
		}
       [DataMember]
		public string ContactPhone
		{
			get { return _contactPhone; }
			set { _contactPhone = value; }
		}
       [DataMember]
		public string IssueType
		{
			get { return _issueType; }
			set { _issueType = value; }
		}
       [DataMember]
		public string ScrapReason
		{
			get { return _scrapReason; }
			set { _scrapReason = value; }
		}
       [DataMember]
		public string Remarks
		{
			get { return _remarks; }
			set { _remarks = value; }
		}
       [DataMember]
		public string UnitId
		{
			get { return _unitId; }
			set { _unitId = value; }
		}
       /// <summary>
       /// Status is a raw byte from 0 to 255, and this class gives its values no meaning.
       /// </summary>
       [DataMember]
		public byte Status
		{
			get { return _status; }
			set { _status = value; }
		}
       /// <summary>
       /// Nothing here updates last_modified when other properties change, so callers must set it
       /// themselves.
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
