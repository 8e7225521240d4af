using System;
using System.Runtime.Serialization;
using peltaVel;
namespace Database
{
	/// <summary>
	/// Permission object. dxid_f is kept lower-case because it is the serialized member name.
	/// </summary>
	[DataContract]
		public class OperationObject
	{
		public OperationObject()
		{}

	    #region Model
		private string _objectId=string.Empty;
		private string _dxid_f=string.Empty;
		/// <summary>
		/// This ModuleId is a string, while FunctionModule and MenuItem use an int. Comparisons
		/// between them need a conversion.
		/// </summary>
		private string _moduleId=string.Empty;
		private string _objectCode=string.Empty;
		private string _objectName=string.Empty;
		private bool _isInUse=false;
		/// <summary>
		/// IsLeaf starts false, so a new object counts as a non-leaf until it is set.
		/// </summary>
		private bool _isLeaf=false;
		private byte _status=DefaultValue.DefaultValueForByte;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string ObjectId
		{
			set{ _objectId=value;}
			get{return _objectId;}
		}
		[DataMember]
		public string dxid_f
		{
			set{ _dxid_f=value;}
			get{return _dxid_f;}
		}
		[DataMember]
		public string ModuleId
		{
			set{ _moduleId=value;}
			get{return _moduleId;}
		}
		[DataMember]
		public string ObjectCode
		{
			set{ _objectCode=value;}
			get{return _objectCode;}
		}
		[DataMember]
		public string ObjectName
		{
			set{ _objectName=value;}
			get{return _objectName;}
		}
		[DataMember]
		public bool IsInUse
		{
			set{ _isInUse=value;}
			get{return _isInUse;}
		}
		[DataMember]
		public bool IsLeaf
		{
			set{ _isLeaf=value;}
			get{return _isLeaf;}
		}
		[DataMember]
		public byte Status
		{
			set{ _status=value;}
			get{return _status;}
		}
		[DataMember]
		public DateTime last_modified
		{
			set{ _last_modified=value;}
			get{return _last_modified;}
		}
		#endregion Model

	}
}
