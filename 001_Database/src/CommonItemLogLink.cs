/*
 * Holds one flat record as a data contract, with sixteen private fields each backing one
 * DataMember property. It has the same shape as CommonItemLogDetail, but RelatedName and
 * RelatedSource take the place of ItemId. There is no logic: values are stored and returned
 * unchanged, and defaults exist only for objects created with new, because deserialization skips
 * the initializers.
 */
namespace Database
{
	using System;
	using System.Runtime.Serialization;

	using eroStandComm;

	///<summary>
	///CLASS CommonItemLogLink
	///</summary>
	[DataContract]
	public class CommonItemLogLink
	{
		/// <summary>
		/// The seven fields from _logId to _userId recur with the same names and types at the top
		/// of every class in this namespace. Keeping them identical keeps the shared data member
		/// names identical.
		/// </summary>
		string _logId = string.Empty;
		string _operatorId = string.Empty;
		string _operatorName = string.Empty;
		DateTime _logDate = DefaultValue.DefaultValueForNullDate;
		string _status = string.Empty;
		string _logRemark = string.Empty;
		string _userId = string.Empty;
		string _parentId = string.Empty;
		string _templateId = string.Empty;
		string _relatedName = string.Empty;
		string _relatedSource = string.Empty;
		/// <summary>
		/// Declared before _isDisabled here, unlike in CommonItemLogDetail. With no Order on any
		/// DataMember, the serializer writes members alphabetically, so declaration order does not
		/// change the XML.
		/// </summary>
		int _seqNo = DefaultValue.DefaultValueForInt;
		bool _isDisabled = false;
		string _unitId = string.Empty;
		byte _stateCode = DefaultValue.DefaultValueForByte;
		DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public CommonItemLogLink()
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
		public string RelatedName
		{
			get { return _relatedName; }
			set { _relatedName = value; }
		}
		[DataMember]
		public string RelatedSource
		{
			get { return _relatedSource; }
			set { _relatedSource = value; }
		}
		[DataMember]
		public int SeqNo
		{
			get { return _seqNo; }
			set { _seqNo = value; }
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
		public byte StateCode
		{
			get { return _stateCode; }
			set { _stateCode = value; }
		}
		/// <summary>
		/// The snake_case name is also the wire name, so renaming it breaks peers expecting
		/// last_modified.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}
		#endregion
	};
}
