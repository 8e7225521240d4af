/*
 * Pairs an object, given by category id, id, code and name, with one operation, given by code and
 * name, as a flat serializable row. Each property only stores its value.
 */
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	[DataContract]
		public class ObjectOperationLink
	{
		public ObjectOperationLink()
		{}

	    #region Model
		/// <summary>
		/// All string fields start empty rather than null, so objects built through the constructor
		/// can be compared without null checks.
		/// </summary>
		private string _objectCategoryId=string.Empty;
		private string _objectId=string.Empty;
		private string _objectCode=string.Empty;
		private string _objectName=string.Empty;
		/// <summary>
		/// OperationOrder is a byte, so an operation's position can only be 0 to 255. It starts at
		/// the shared DefaultValue byte constant.
		/// </summary>
		private byte _operationOrder=DefaultValue.DefaultValueForByte;
		private string _operationCode=string.Empty;
		private string _operationName=string.Empty;
		[DataMember]
		public string ObjectCategoryId
		{
			set{ _objectCategoryId=value;}
			get{return _objectCategoryId;}
		}
		[DataMember]
		public string ObjectId
		{
			set{ _objectId=value;}
			get{return _objectId;}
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
		public byte OperationOrder
		{
			set{ _operationOrder=value;}
			get{return _operationOrder;}
		}
		[DataMember]
		public string OperationCode
		{
			set{ _operationCode=value;}
			get{return _operationCode;}
		}
		[DataMember]
		public string OperationName
		{
			set{ _operationName=value;}
			get{return _operationName;}
		}
		#endregion Model

	}
}
