using System.Runtime.Serialization;
using peltaVel;
namespace Database
{
	/// <summary>
	/// Menu entry. Each DataMember serializes under its exact property name, including the
	/// lower-case cdid_f, isParent and address, so changing their casing changes the contract.
	/// </summary>
	[DataContract]
		public class MenuItem
	{
		public MenuItem()
		{}

	    #region Model
		/// <summary>
		/// Instances created by the serializer skip these initializers. A string member missing
		/// from the payload comes back null, not empty.
		/// </summary>
		private string _menuId=string.Empty;
		private string _cdid_f=string.Empty;
		private bool _isParent=false;
		private string _code=string.Empty;
		private string _shortName=string.Empty;
		private string _fullName=string.Empty;
		private string _address=string.Empty;
		private string _icon=string.Empty;
		private string _objectCode=string.Empty;
		private string _operationMode=string.Empty;
		private bool _isFinished=false;
		private bool _isEnabled=false;
		private bool _isVisible=false;
		private string _category=string.Empty;
		private string _url=string.Empty;
		/// <summary>
		/// ModuleId is an int here, while OperationObject carries ModuleId as a string. Values have
		/// to be converted between the two types.
		/// </summary>
		private int _moduleId=DefaultValue.DefaultValueForInt;
		private string _applicationName=string.Empty;
		[DataMember]
		public string MenuId
		{
			set{ _menuId=value;}
			get{return _menuId;}
		}
		/// <summary>
		/// The name is kept as it stands because it is the serialized member name.
		/// </summary>
		[DataMember]
		public string cdid_f
		{
			set{ _cdid_f=value;}
			get{return _cdid_f;}
		}
		[DataMember]
		public bool isParent
		{
			set{ _isParent=value;}
			get{return _isParent;}
		}
		[DataMember]
		public string Code
		{
			set{ _code=value;}
			get{return _code;}
		}
		[DataMember]
		public string ShortName
		{
			set{ _shortName=value;}
			get{return _shortName;}
		}
		[DataMember]
		public string FullName
		{
			set{ _fullName=value;}
			get{return _fullName;}
		}
		[DataMember]
		public string address
		{
			set{ _address=value;}
			get{return _address;}
		}
		[DataMember]
		public string Icon
		{
			set{ _icon=value;}
			get{return _icon;}
		}
		[DataMember]
		public string ObjectCode
		{
			set{ _objectCode=value;}
			get{return _objectCode;}
		}
		[DataMember]
		public string OperationMode
		{
			set{ _operationMode=value;}
			get{return _operationMode;}
		}
		/// <summary>
		/// IsFinished, IsEnabled and IsVisible each start false. A new item is hidden and disabled
		/// until it is set otherwise.
		/// </summary>
		[DataMember]
		public bool IsFinished
		{
			set{ _isFinished=value;}
			get{return _isFinished;}
		}
		[DataMember]
		public bool IsEnabled
		{
			set{ _isEnabled=value;}
			get{return _isEnabled;}
		}
		[DataMember]
		public bool IsVisible
		{
			set{ _isVisible=value;}
			get{return _isVisible;}
		}
		[DataMember]
		public string Category
		{
			set{ _category=value;}
			get{return _category;}
		}
		[DataMember]
		public string Url
		{
			set{ _url=value;}
			get{return _url;}
		}
		[DataMember]
		public int ModuleId
		{
			set{ _moduleId=value;}
			get{return _moduleId;}
		}
		[DataMember]
		public string ApplicationName
		{
			set{ _applicationName=value;}
			get{return _applicationName;}
		}
		#endregion Model

	}
}
