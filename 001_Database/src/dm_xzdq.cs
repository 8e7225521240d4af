/*
 * Describes one record of forty strings, numbers, flags and dates as a serializable data contract.
 * Every property stores and returns its value unchanged. Related members, such as dqid and dqid_f
 * or the string group from sheng through hao, are therefore never derived from or checked against
 * each other here. Callers decide which members to fill, and any member they skip keeps its
 * initial default when the object is created in code.
 */
using eroStandComm;
using System.Runtime.Serialization;
namespace Database
{
	[DataContract]
	public class dm_xzdq
	{
		private string _xzdqid = string.Empty;
		/// <summary>
		/// nf is the only int member and starts at the shared DefaultValue int constant, which code
		/// testing for an unset value must compare against.
		/// </summary>
		private int _nf = DefaultValue.DefaultValueForInt;
		private string _dqid = string.Empty;
		/// <summary>
		/// dqid and dqid_f are independent strings; setting one never updates the other. Any link
		/// between records built from them is kept only by the code that fills these objects.
		/// </summary>
		private string _dqid_f = string.Empty;
		private string _bjdm = string.Empty;
		private string _bm = string.Empty;
		private string _pybm = string.Empty;
		private string _dqmc = string.Empty;
		private string _dqqc = string.Empty;
		/// <summary>
		/// dqlb1, dqlb2 and dqlb3 are three separate strings rather than a collection, so adding a
		/// fourth means adding a new field, a new property and a DataMember.
		/// </summary>
		private string _dqlb1 = string.Empty;
		private string _dqlb2 = string.Empty;
		private string _dqlb3 = string.Empty;
		private string _lb = string.Empty;
		private string _dqfl = string.Empty;
		/// <summary>
		/// xzjb and lcjb are bytes, so their values must fit in 0 to 255. An int source needs an
		/// explicit cast, which wraps in an unchecked context and throws OverflowException in a
		/// checked one.
		/// </summary>
		private byte _xzjb = DefaultValue.DefaultValueForByte;
		private string _jb = string.Empty;
		private bool _bhbjmc = false;
		private string _dqfhmc = string.Empty;
		/// <summary>
		/// sheng, shi, xian, xiang, cun, zu and hao are seven separate strings that each start
		/// empty; nothing here joins or validates them.
		/// </summary>
		private string _sheng = string.Empty;
		private string _shi = string.Empty;
		private string _xian = string.Empty;
		private string _xiang = string.Empty;
		private string _cun = string.Empty;
		private string _zu = string.Empty;
		private string _hao = string.Empty;
		private bool _sd = false;
		private bool _ty = false;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private string _jcd = string.Empty;
		private byte _lcjb = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// cjrq, gxrq, bbh and last_modified all start at DefaultValueForNullDate and are never
		/// stamped automatically. Code that changes a record must set gxrq and gxczyid itself if it
		/// wants them to be current.
		/// </summary>
		private System.DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
		private string _cjczyid = string.Empty;
		private System.DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
		private string _gxczyid = string.Empty;
		private System.DateTime _bbh = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The four qypt_ members are declared apart, with qypt_id_lx placed after last_modified.
		/// Renaming any of these properties changes its element name in serialized data, so
		/// previously serialized copies would no longer fill it on read.
		/// </summary>
		private string _qypt_id = string.Empty;
		private string _qypt_lx = string.Empty;
		private string _qypt_dqid = string.Empty;
		private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		private string _qypt_id_lx = string.Empty;
		[DataMember]
		public string xzdqid
		{
			get { return _xzdqid;}
			set { _xzdqid = value;}
		}
		[DataMember]
		public int nf
		{
			get { return _nf;}
			set { _nf = value;}
		}
		[DataMember]
		public string dqid
		{
			get { return _dqid;}
			set { _dqid = value;}
		}
		[DataMember]
		public string dqid_f
		{
			get { return _dqid_f;}
			set { _dqid_f = value;}
		}
		[DataMember]
		public string bjdm
		{
			get { return _bjdm;}
			set { _bjdm = value;}
		}
		[DataMember]
		public string bm
		{
			get { return _bm;}
			set { _bm = value;}
		}
		[DataMember]
		public string pybm
		{
			get { return _pybm;}
			set { _pybm = value;}
		}
		[DataMember]
		public string dqmc
		{
			get { return _dqmc;}
			set { _dqmc = value;}
		}
		[DataMember]
		public string dqqc
		{
			get { return _dqqc;}
			set { _dqqc = value;}
		}
		[DataMember]
		public string dqlb1
		{
			get { return _dqlb1;}
			set { _dqlb1 = value;}
		}
		[DataMember]
		public string dqlb2
		{
			get { return _dqlb2;}
			set { _dqlb2 = value;}
		}
		[DataMember]
		public string dqlb3
		{
			get { return _dqlb3;}
			set { _dqlb3 = value;}
		}
		[DataMember]
		public string lb
		{
			get { return _lb;}
			set { _lb = value;}
		}
		[DataMember]
		public string dqfl
		{
			get { return _dqfl;}
			set { _dqfl = value;}
		}
		[DataMember]
		public byte xzjb
		{
			get { return _xzjb;}
			set { _xzjb = value;}
		}
		[DataMember]
		public string jb
		{
			get { return _jb;}
			set { _jb = value;}
		}
		[DataMember]
		public bool bhbjmc
		{
			get { return _bhbjmc;}
			set { _bhbjmc = value;}
		}
		[DataMember]
		public string dqfhmc
		{
			get { return _dqfhmc;}
			set { _dqfhmc = value;}
		}
		[DataMember]
		public string sheng
		{
			get { return _sheng;}
			set { _sheng = value;}
		}
		[DataMember]
		public string shi
		{
			get { return _shi;}
			set { _shi = value;}
		}
		[DataMember]
		public string xian
		{
			get { return _xian;}
			set { _xian = value;}
		}
		[DataMember]
		public string xiang
		{
			get { return _xiang;}
			set { _xiang = value;}
		}
		[DataMember]
		public string cun
		{
			get { return _cun;}
			set { _cun = value;}
		}
		[DataMember]
		public string zu
		{
			get { return _zu;}
			set { _zu = value;}
		}
		[DataMember]
		public string hao
		{
			get { return _hao;}
			set { _hao = value;}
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
		public byte zt
		{
			get { return _zt;}
			set { _zt = value;}
		}
		[DataMember]
		public string jcd
		{
			get { return _jcd;}
			set { _jcd = value;}
		}
		[DataMember]
		public byte lcjb
		{
			get { return _lcjb;}
			set { _lcjb = value;}
		}
		[DataMember]
		public System.DateTime cjrq
		{
			get { return _cjrq;}
			set { _cjrq = value;}
		}
		[DataMember]
		public string cjczyid
		{
			get { return _cjczyid;}
			set { _cjczyid = value;}
		}
		[DataMember]
		public System.DateTime gxrq
		{
			get { return _gxrq;}
			set { _gxrq = value;}
		}
		[DataMember]
		public string gxczyid
		{
			get { return _gxczyid;}
			set { _gxczyid = value;}
		}
		[DataMember]
		public System.DateTime bbh
		{
			get { return _bbh;}
			set { _bbh = value;}
		}
		[DataMember]
		public string qypt_id
		{
			get { return _qypt_id;}
			set { _qypt_id = value;}
		}
		[DataMember]
		public string qypt_lx
		{
			get { return _qypt_lx;}
			set { _qypt_lx = value;}
		}
		[DataMember]
		public string qypt_dqid
		{
			get { return _qypt_dqid;}
			set { _qypt_dqid = value;}
		}
		[DataMember]
		public System.DateTime last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}
		[DataMember]
		public string qypt_id_lx
		{
			get { return _qypt_id_lx;}
			set { _qypt_id_lx = value;}
		}
	}
}
