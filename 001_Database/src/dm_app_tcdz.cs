/*
 * Serializable row that ties a menu id and an item id to a name, a URL string and a byte status.
 * Each property just stores its value.
 */
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	[DataContract]
		public class dm_app_tcdz
	{
		public dm_app_tcdz()
		{}

	    #region Model
		private string _menuId=string.Empty;
		private string _name=string.Empty;
		private string _itemId=string.Empty;
		private string _url=string.Empty;
		/// <summary>
		/// Status starts at the DefaultValue byte constant and accepts any byte from 0 to 255
		/// without checks.
		/// </summary>
		private byte _status=DefaultValue.DefaultValueForByte;
		[DataMember]
		public string MenuId
		{
			set{ _menuId=value;}
			get{return _menuId;}
		}
		[DataMember]
		public string Name
		{
			set{ _name=value;}
			get{return _name;}
		}
		[DataMember]
		public string ItemId
		{
			set{ _itemId=value;}
			get{return _itemId;}
		}
		[DataMember]
		public string Url
		{
			set{ _url=value;}
			get{return _url;}
		}
		[DataMember]
		public byte Status
		{
			set{ _status=value;}
			get{return _status;}
		}
		#endregion Model

	}
}
