/*
 * Holds one record as a plain serializable bag of values. Each public property reads and writes
 * only its own private field, with no checks, conversions or shared state, so callers may set
 * properties in any order. Because the class is a data contract, DataContractSerializer exposes
 * only the properties. It names each element after its property and, since no DataMember gives an
 * Order, writes them alphabetically.
 */
using eroStandComm;
using System.Runtime.Serialization;
namespace Database
{
	[DataContract]
	public class dm_sjzd_xm
	{
		/// <summary>
		/// Strings start empty rather than null, and the numeric and date fields take
		/// eroStandComm's DefaultValue constants. DataContractSerializer does not run field
		/// initializers when it creates an instance, so a member missing from incoming data is left
		/// null, zero or default(DateTime) rather than these starting values.
		/// </summary>
		private string _zdxmid = string.Empty;
		private int _sjid = DefaultValue.DefaultValueForInt;
		private string _zdlbid = string.Empty;
		private string _zdlb = string.Empty;
		private string _fzlb = string.Empty;
		private string _dm = string.Empty;
		private string _mc = string.Empty;
		private string _fzdm = string.Empty;
		private bool _sd = false;
		private bool _ty = false;
		private string _bzjb = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private System.DateTime _bbh = DefaultValue.DefaultValueForNullDate;
		private string _sm = string.Empty;
		private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string zdxmid
		{
			get { return _zdxmid;}
			set { _zdxmid = value;}
		}
		[DataMember]
		public int sjid
		{
			get { return _sjid;}
			set { _sjid = value;}
		}
		[DataMember]
		public string zdlbid
		{
			get { return _zdlbid;}
			set { _zdlbid = value;}
		}
		[DataMember]
		public string zdlb
		{
			get { return _zdlb;}
			set { _zdlb = value;}
		}
		[DataMember]
		public string fzlb
		{
			get { return _fzlb;}
			set { _fzlb = value;}
		}
		[DataMember]
		public string dm
		{
			get { return _dm;}
			set { _dm = value;}
		}
		[DataMember]
		public string mc
		{
			get { return _mc;}
			set { _mc = value;}
		}
		[DataMember]
		public string fzdm
		{
			get { return _fzdm;}
			set { _fzdm = value;}
		}
		[DataMember]
		public bool sd
		{
			get { return _sd;}
			set { _sd = value;}
		}
		[DataMember]
		public bool ty
		{
			get { return _ty;}
			set { _ty = value;}
		}
		[DataMember]
		public string bzjb
		{
			get { return _bzjb;}
			set { _bzjb = value;}
		}
		[DataMember]
		public byte zt
		{
			get { return _zt;}
			set { _zt = value;}
		}
		[DataMember]
		public System.DateTime bbh
		{
			get { return _bbh;}
			set { _bbh = value;}
		}
		[DataMember]
		public string sm
		{
			get { return _sm;}
			set { _sm = value;}
		}
		[DataMember]
		public System.DateTime last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}
	}
}
