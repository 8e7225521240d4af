using System;
using System.Runtime.Serialization;

namespace Database
{
	[DataContract]
	public class sj_etzqfz_gesell_mx
	{
		public sj_etzqfz_gesell_mx()
		{
		}
		
		#region Model

		#region 成员变量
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

		private string _domainId = String.Empty;
		[DataMember]
		public string DomainId
		{
  			get{ return _domainId; }
			set{ _domainId = value; }
		}

		private string _itemId = String.Empty;
		[DataMember]
		public string ItemId
		{
  			get{ return _itemId; }
			set{ _itemId = value; }
		}

		/// <summary>
		/// SerialNo is a byte here, so values above 255 do not fit, unlike the int SerialNo on
		/// BatchDetail.
		/// </summary>
		private byte _serialNo = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte SerialNo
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

		/// <summary>
		/// Result is free text; the class does not restrict it to any fixed set of values.
		/// </summary>
		private string _result = String.Empty;
		[DataMember]
		public string Result
		{
  			get{ return _result; }
			set{ _result = value; }
		}

		private string _remark = String.Empty;
		[DataMember]
		public string Remark
		{
  			get{ return _remark; }
			set{ _remark = value; }
		}

		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Status
		{
  			get{ return _status; }
			set{ _status = value; }
		}
		#endregion
		

		#endregion

	}
}
