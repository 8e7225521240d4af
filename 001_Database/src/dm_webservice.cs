/*
 * Carries one record of strings, an int, a byte and a flag for DataContractSerializer. Each
 * property passes values straight through to its private field, so nothing validates or links the
 * values, and setting one never changes another.
 */
using eroStandComm;
using System.Runtime.Serialization;
namespace Database
{
	[DataContract]
	public class dm_webservice
	{
		/// <summary>
		/// Here sjid and mkid are strings, whereas dm_xtsz declares mkid as an int, so code copying
		/// between those two types must convert that value rather than assign it.
		/// </summary>
		private string _sjid = string.Empty;
		private string _mkid = string.Empty;
		private string _serviceType = string.Empty;
		private string _serviceName = string.Empty;
		private string _serviceUrl = string.Empty;
		private string _serviceMethod = string.Empty;
		/// <summary>
		/// argNumber starts from the shared DefaultValue int constant rather than a literal zero,
		/// so a test for an unset value has to compare against that constant.
		/// </summary>
		private int _argNumber = DefaultValue.DefaultValueForInt;
		private string _bz = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private bool _ty = false;
		private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string sjid
		{
			get { return _sjid;}
			set { _sjid = value;}
		}
		[DataMember]
		public string mkid
		{
			get { return _mkid;}
			set { _mkid = value;}
		}
		[DataMember]
		public string serviceType
		{
			get { return _serviceType;}
			set { _serviceType = value;}
		}
		[DataMember]
		public string serviceName
		{
			get { return _serviceName;}
			set { _serviceName = value;}
		}
		[DataMember]
		public string serviceUrl
		{
			get { return _serviceUrl;}
			set { _serviceUrl = value;}
		}
		[DataMember]
		public string serviceMethod
		{
			get { return _serviceMethod;}
			set { _serviceMethod = value;}
		}
		[DataMember]
		public int argNumber
		{
			get { return _argNumber;}
			set { _argNumber = value;}
		}
		[DataMember]
		public string bz
		{
			get { return _bz;}
			set { _bz = value;}
		}
		[DataMember]
		public byte zt
		{
			get { return _zt;}
			set { _zt = value;}
		}
		[DataMember]
		public bool ty
		{
			get { return _ty;}
			set { _ty = value;}
		}
		[DataMember]
		public System.DateTime last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}
	}
}
