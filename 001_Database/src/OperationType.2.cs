using System;
using System.Runtime.Serialization;
using peltaVel;
namespace Database
{
	/// <summary>
	/// Operation type. Defaults hold only for instances created with new. A deserialized copy gets
	/// null strings and false for any member not sent.
	/// </summary>
	[DataContract]
		public class OperationType
	{
		public OperationType()
		{}

	    #region Model
		private string _typeId=string.Empty;
		private string _attribute=string.Empty;
		private string _operationCode=string.Empty;
		private string _operationName=string.Empty;
		/// <summary>
		/// IsApplied starts false until it is set.
		/// </summary>
		private bool _isApplied=false;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string TypeId
		{
			set{ _typeId=value;}
			get{return _typeId;}
		}
		[DataMember]
		public string Attribute
		{
			set{ _attribute=value;}
			get{return _attribute;}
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
		[DataMember]
		public bool IsApplied
		{
			set{ _isApplied=value;}
			get{return _isApplied;}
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
