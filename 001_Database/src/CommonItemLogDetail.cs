/*
 * Holds one flat record as a WCF data contract: fifteen private fields back fifteen public
 * properties. Only the properties carry DataMember, so they alone are serialized, under their
 * exact C# names. Nothing here validates or transforms values; the class stores whatever a caller
 * or the serializer assigns.
 */
namespace Database
{
	using System;
	using System.Runtime.Serialization;

	using eroStandComm;

	///<summary>
	///CLASS CommonItemLogDetail
	///</summary>
	[DataContract]
	public class CommonItemLogDetail
	{
		/// <summary>
		/// These initializers run only when the object is built with new. DataContractSerializer
		/// creates instances without running field initializers or the constructor, so a member
		/// absent from incoming data stays null, 0 or DateTime.MinValue instead of these defaults.
		/// </summary>
		string _logId = string.Empty;
		string _operatorId = string.Empty;
		string _operatorName = string.Empty;
		/// <summary>
		/// A deserialized instance with no LogDate holds default(DateTime), which need not equal
		/// DefaultValue.DefaultValueForNullDate.
		/// </summary>
		DateTime _logDate = DefaultValue.DefaultValueForNullDate;
		string _status = string.Empty;
		string _logRemark = string.Empty;
		string _userId = string.Empty;
		string _parentId = string.Empty;
		string _templateId = string.Empty;
		string _itemId = string.Empty;
		bool _isDisabled = false;
		string _unitId = string.Empty;
		int _seqNo = DefaultValue.DefaultValueForInt;
		byte _stateCode = DefaultValue.DefaultValueForByte;
		DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public CommonItemLogDetail()
		{
		}

		#region Property

		[DataMember]
		public string LogId
		{
			get { return _logId; }
			set { _logId = value; }
		}
		[DataMember]
		public string OperatorId
		{
			get { return _operatorId; }
			set { _operatorId = value; }
		}
		[DataMember]
		public string OperatorName
		{
			get { return _operatorName; }
			set { _operatorName = value; }
		}
		[DataMember]
		public DateTime LogDate
		{
			get { return _logDate; }
			set { _logDate = value; }
		}
		/// <summary>
		/// The lowercase name is the data member name because DataMember sets no Name, so renaming
		/// the property changes the contract.
		/// </summary>
		[DataMember]
		public string status
		{
			get { return _status; }
			set { _status = value; }
		}
		[DataMember]
		public string LogRemark
		{
			get { return _logRemark; }
			set { _logRemark = value; }
		}
		[DataMember]
		public string UserId
		{
			get { return _userId; }
			set { _userId = value; }
		}
		[DataMember]
		public string ParentId
		{
			get { return _parentId; }
			set { _parentId = value; }
		}
		[DataMember]
		public string TemplateId
		{
			get { return _templateId; }
			set { _templateId = value; }
		}
		[DataMember]
		public string ItemId
		{
			get { return _itemId; }
			set { _itemId = value; }
		}
		[DataMember]
		public bool IsDisabled
		{
			get { return _isDisabled; }
			set { _isDisabled = value; }
		}
		[DataMember]
		public string UnitId
		{
			get { return _unitId; }
			set { _unitId = value; }
		}
		[DataMember]
		public int SeqNo
		{
			get { return _seqNo; }
			set { _seqNo = value; }
		}
		[DataMember]
		public byte StateCode
		{
			get { return _stateCode; }
			set { _stateCode = value; }
		}
		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}
		#endregion
	};
}
