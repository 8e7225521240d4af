using System;
using System.Runtime.Serialization;
using peltaVel;
namespace Database
{
	/// <summary>
	/// Object category. As with the other records, the serializer does not run the initializers.
	/// </summary>
	[DataContract]
	public class ObjectCategory
	{
		public ObjectCategory()
		{}

	    #region Model
		private string _categoryId=string.Empty;
		private string _categoryCode=string.Empty;
		private string _categoryName=string.Empty;
		/// <summary>
		/// IsInUse starts false. A new category is inactive until it is set.
		/// </summary>
		private bool _isInUse=false;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string CategoryId
		{
			set{ _categoryId=value;}
			get{return _categoryId;}
		}
		[DataMember]
		public string CategoryCode
		{
			set{ _categoryCode=value;}
			get{return _categoryCode;}
		}
		[DataMember]
		public string CategoryName
		{
			set{ _categoryName=value;}
			get{return _categoryName;}
		}
		[DataMember]
		public bool IsInUse
		{
			set{ _isInUse=value;}
			get{return _isInUse;}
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
