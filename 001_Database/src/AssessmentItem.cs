/*
 * Holds one assessed item as a data contract. Each private field starts at string.Empty, false or
 * a shared eroStandComm default, and each public property reads or writes its field unchanged. The
 * data contract serializer exchanges the marked properties by name. Nothing computes or checks a
 * value: callers fill the properties and the serializer copies them.
 */
using System; 
using System.Runtime.Serialization; 
using eroStandComm;

namespace Database
{
	/// <summary>
	/// The serializer creates instances without running the constructor or the field initializers.
	/// A member missing from incoming data therefore holds null, zero, false or DateTime.MinValue,
	/// not the defaults set below.
	/// </summary>
	[DataContract()]public class AssessmentItem
	{
		
		private string _userId = string.Empty;
		private string _recordId = string.Empty;
		private string _batchId = string.Empty;
		private string _batchCode = string.Empty;
		private string _category = string.Empty;
		private int _index = eroStandComm.DefaultValue.DefaultValueForInt;
		private string _itemName = string.Empty;
		private bool _isChecked =false;
		/// <summary>
		/// ItemScore is a byte, so it holds only 0 to 255. An int score of 300 must be cast, and in
		/// an unchecked context it wraps to 44 (300 minus 256).
		/// </summary>
		private byte _itemScore = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _detail = string.Empty;
		private string _remark = string.Empty;
		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		private DateTime _versionDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private DateTime _modifiedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _modifiedByName = string.Empty;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        public AssessmentItem()
		{
            
		}

		[DataMember()]public string UserId
		{
			get{return _userId;}
			set{ _userId=value;}
		}

		[DataMember()] public string RecordId
		{
			get{return _recordId;}
			set{ _recordId=value;}
		}

		[DataMember()] public string BatchId
		{
			get{return _batchId;}
			set{ _batchId=value;}
		}

		[DataMember()] public string BatchCode
		{
			get{return _batchCode;}
			set{ _batchCode=value;}
		}

		[DataMember()] public string Category
		{
			get{return _category;}
			set{ _category=value;}
		}

		[DataMember()] public int Index
		{
			get{return _index;}
			set{ _index=value;}
		}

		[DataMember()] public string ItemName
		{
			get{return _itemName;}
			set{ _itemName=value;}
		}

		[DataMember()] public bool IsChecked
		{
			get{return _isChecked;}
			set{ _isChecked=value;}
		}

		[DataMember()] public byte ItemScore
		{
			get{return _itemScore;}
			set{ _itemScore=value;}
		}

		[DataMember()] public string Detail
		{
			get{return _detail;}
			set{ _detail=value;}
		}

		[DataMember()] public string Remark
		{
			get{return _remark;}
			set{ _remark=value;}
		}

		[DataMember()] public byte Status
		{
			get{return _status;}
			set{ _status=value;}
		}

		[DataMember()] public string UnitId
		{
			get{return _unitId;}
			set{ _unitId=value;}
		}

		[DataMember()] public DateTime VersionDate
		{
			get{return _versionDate;}
			set{ _versionDate=value;}
		}

		[DataMember()] public DateTime ModifiedDate
		{
			get{return _modifiedDate;}
			set{ _modifiedDate=value;}
		}

		[DataMember()] public string ModifiedByName
		{
			get{return _modifiedByName;}
			set{ _modifiedByName=value;}
		}

		/// <summary>
		/// The wire name follows the property name. Renaming last_modified, or any other marked
		/// property, breaks agreement with peers that still use the old name.
		/// </summary>
		[DataMember()] public DateTime last_modified
		{
			get{return _last_modified;}
			set{  _last_modified=value;}
		}

	}
}
