/*
 * Holds one batch detail row per instance as a plain data contract, where each public property
 * reads and writes its own private field with no checks. Every property carries [DataMember], so
 * DataContractSerializer writes all of them under their property names. The field initializers
 * only apply to objects built with new. The serializer creates instances without running
 * constructors or initializers, so members missing from incoming data read as null, zero, false or
 * DateTime.MinValue.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
	/// <summary>
	/// [DataContract] is opt-in: only members marked [DataMember] are serialized, so a property
	/// added without that attribute is silently left out of the payload.
	/// </summary>
	[DataContract]
	public class BatchDetail
	{
		/// <summary>
		/// Parameterless and empty; only callers using new go through it and get the initializer
		/// values below.
		/// </summary>
		public BatchDetail()
		{
		}
		
		#region Model

		#region 成员变量
		/// <summary>
		/// Strings start as String.Empty when built in code, but every setter accepts null, so
		/// readers cannot assume a non-null value.
		/// </summary>
		private string _userId = String.Empty;
		[DataMember]
		public string UserId
		{
  			get{ return _userId; }
			set{ _userId = value; }
		}

		private string _dataId = String.Empty;
		[DataMember]
		public string DataId
		{
  			get{ return _dataId; }
			set{ _dataId = value; }
		}

		private string _batchId = String.Empty;
		[DataMember]
		public string BatchId
		{
  			get{ return _batchId; }
			set{ _batchId = value; }
		}

		private string _categoryCode = String.Empty;
		[DataMember]
		public string CategoryCode
		{
  			get{ return _categoryCode; }
			set{ _categoryCode = value; }
		}

		private string _categoryName = String.Empty;
		[DataMember]
		public string CategoryName
		{
  			get{ return _categoryName; }
			set{ _categoryName = value; }
		}

		/// <summary>
		/// SerialNo is an int here, while the property of the same name on sj_etzqfz_gesell_mx is a
		/// byte; copying across needs a cast, and values above 255 do not fit.
		/// </summary>
		private int _serialNo = eroStandComm.DefaultValue.DefaultValueForInt;
		[DataMember]
		public int SerialNo
		{
  			get{ return _serialNo; }
			set{ _serialNo = value; }
		}

		private string _itemName = String.Empty;
		[DataMember]
		public string ItemName
		{
  			get{ return _itemName; }
			set{ _itemName = value; }
		}

		private decimal _threshold25 = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal Threshold25
		{
  			get{ return _threshold25; }
			set{ _threshold25 = value; }
		}

		private decimal _threshold90 = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal Threshold90
		{
  			get{ return _threshold90; }
			set{ _threshold90 = value; }
		}

		private string _batchOutcome = String.Empty;
		[DataMember]
		public string BatchOutcome
		{
  			get{ return _batchOutcome; }
			set{ _batchOutcome = value; }
		}

		private string _institutionCode = String.Empty;
		[DataMember]
		public string InstitutionCode
		{
  			get{ return _institutionCode; }
			set{ _institutionCode = value; }
		}

		private bool _isDeviant = false;
		[DataMember]
		public bool IsDeviant
		{
  			get{ return _isDeviant; }
			set{ _isDeviant = value; }
		}

		private string _orgId = String.Empty;
		[DataMember]
		public string OrgId
		{
  			get{ return _orgId; }
			set{ _orgId = value; }
		}

		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Status
		{
  			get{ return _status; }
			set{ _status = value; }
		}

		private DateTime _version = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime Version
		{
  			get{ return _version; }
			set{ _version = value; }
		}

		private DateTime _modifiedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime ModifiedDate
		{
  			get{ return _modifiedDate; }
			set{ _modifiedDate = value; }
		}

		private string _modifiedByName = String.Empty;
		[DataMember]
		public string ModifiedByName
		{
  			get{ return _modifiedByName; }
			set{ _modifiedByName = value; }
		}

		private string _machineId = String.Empty;
		[DataMember]
		public string MachineId
		{
  			get{ return _machineId; }
			set{ _machineId = value; }
		}

		/// <summary>
		/// No Name is given, so the serialized member name is exactly last_modified; renaming the
		/// property changes the wire name and stops existing payloads from filling it.
		/// </summary>
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime last_modified
		{
  			get{ return _last_modified; }
			set{ _last_modified = value; }
		}

		private bool _isSynced = false;
		[DataMember]
		public bool IsSynced
		{
  			get{ return _isSynced; }
			set{ _isSynced = value; }
		}
		#endregion
		

		#endregion

	}
}
