/*
 * Carries one coded record and the common header as a data contract, with twenty-five private
 * fields each backing one DataMember property. Callers fill the properties and
 * DataContractSerializer writes them by name in alphabetical order. Defaults come only from field
 * initializers, so an object produced by deserialization holds null, 0, false or DateTime.MinValue
 * for any member the data lacked.
 */
namespace Database
{
	using System;
	using System.Runtime.Serialization;

	using eroStandComm;

	///<summary>
	///CLASS DiagnosisCodeLog
	///</summary>
	[DataContract]
	public class DiagnosisCodeLog
	{
		string _logId = string.Empty;
		string _operatorId = string.Empty;
		string _operatorName = string.Empty;
		DateTime _logDate = DefaultValue.DefaultValueForNullDate;
		string _status = string.Empty;
		string _logRemark = string.Empty;
		string _userId = string.Empty;
		string _diagnosisCode = string.Empty;
		string _parentCode = string.Empty;
		/// <summary>
		/// ParentCode and isLeaf are plain values. Nothing in this class checks them against each
		/// other or against other records, so a record can claim to be a leaf while other records
		/// name it as parent.
		/// </summary>
		bool _isLeaf = false;
		/// <summary>
		/// Objects made with new start at DefaultValue.DefaultValueForInt, but a deserialized
		/// object with no SeqNo starts at 0, so code comparing against the constant sees the two
		/// cases differently.
		/// </summary>
		int _seqNo = DefaultValue.DefaultValueForInt;
		string _name = string.Empty;
		/// <summary>
		/// IcdCode, IcdCategory and IcdName are independent strings. The class derives none of them
		/// from another, so each one must be set on its own.
		/// </summary>
		string _icdCode = string.Empty;
		string _icdCategory = string.Empty;
		string _icdName = string.Empty;
		string _categoryKey = string.Empty;
		string _tableType = string.Empty;
		string _category = string.Empty;
		string _clinicalType = string.Empty;
		string _description = string.Empty;
		string _basis = string.Empty;
		bool _isDisabled = false;
		/// <summary>
		/// _remark and _logRemark are distinct members, serialized as Remark and LogRemark. Setting
		/// one leaves the other unchanged.
		/// </summary>
		string _remark = string.Empty;
		byte _stateCode = DefaultValue.DefaultValueForByte;
		DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public DiagnosisCodeLog()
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
		public string DiagnosisCode
		{
			get { return _diagnosisCode; }
			set { _diagnosisCode = value; }
		}
		[DataMember]
		public string ParentCode
		{
			get { return _parentCode; }
			set { _parentCode = value; }
		}
		/// <summary>
		/// Unlike the other members, this one starts with a lowercase letter, and that casing is
		/// part of the data member name.
		/// </summary>
		[DataMember]
		public bool isLeaf
		{
			get { return _isLeaf; }
			set { _isLeaf = value; }
		}
		[DataMember]
		public int SeqNo
		{
			get { return _seqNo; }
			set { _seqNo = value; }
		}
		[DataMember]
		public string Name
		{
			get { return _name; }
			set { _name = value; }
		}
		[DataMember]
		public string IcdCode
		{
			get { return _icdCode; }
			set { _icdCode = value; }
		}
		[DataMember]
		public string IcdCategory
		{
			get { return _icdCategory; }
			set { _icdCategory = value; }
		}
		[DataMember]
		public string IcdName
		{
			get { return _icdName; }
			set { _icdName = value; }
		}
		[DataMember]
		public string CategoryKey
		{
			get { return _categoryKey; }
			set { _categoryKey = value; }
		}
		[DataMember]
		public string TableType
		{
			get { return _tableType; }
			set { _tableType = value; }
		}
		[DataMember]
		public string Category
		{
			get { return _category; }
			set { _category = value; }
		}
		[DataMember]
		public string ClinicalType
		{
			get { return _clinicalType; }
			set { _clinicalType = value; }
		}
		[DataMember]
		public string Description
		{
			get { return _description; }
			set { _description = value; }
		}
		[DataMember]
		public string Basis
		{
			get { return _basis; }
			set { _basis = value; }
		}
		[DataMember]
		public bool IsDisabled
		{
			get { return _isDisabled; }
			set { _isDisabled = value; }
		}
		[DataMember]
		public string Remark
		{
			get { return _remark; }
			set { _remark = value; }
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
