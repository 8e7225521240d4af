/*
 * Holds nine values of mixed types (Int32, strings, decimal and Byte) as a serializable data
 * contract with no behaviour of its own. Each value sits in a private field with a default, and
 * the public property marked as a data member is the only way in or out, so a serializer reads and
 * writes the properties, not the fields.
 */
using System;
using eroStandComm;

namespace Database
{
	using System.Runtime.Serialization;
	
	[DataContractAttribute]
	public class bz_dycs
	{
        /// <summary>
        /// The defaults come from the field initializers, which run when this constructor is
        /// called; DataContractSerializer builds objects without calling a constructor, so a
        /// deserialized object lacking a member keeps default(T) for it instead.
        /// </summary>
        public bz_dycs()
        {
        }
		
		#region 字段列表
		private Int32 _sjid  =DefaultValue.DefaultValueForInt;
		private string _tbname =string.Empty;
		private string _row =string.Empty;
		private string _xm =string.Empty;
		private string _mc =string.Empty;
		private string _zb =string.Empty;
		/// <summary>
		/// jg is a decimal, so base-ten amounts are stored exactly; the setter does no rounding, so
		/// any scale given is kept as is.
		/// </summary>
		private decimal _jg  =DefaultValue.DefaultValueForDecimal;
		private Byte _zt  =DefaultValue.DefaultValueForByte;
		private string _sm =string.Empty;
		#endregion
		
		#region 属性列表
 	[DataMemberAttribute]
		public Int32 sjid
		{
			set{ _sjid = value;}
			get{ return _sjid;}
		}
		
 	[DataMemberAttribute]
		public string tbname
		{
			set{ _tbname = value;}
			get{ return _tbname;}
		}
		
 	[DataMemberAttribute]
		public string row
		{
			set{ _row = value;}
			get{ return _row;}
		}
		
 	[DataMemberAttribute]
		public string xm
		{
			set{ _xm = value;}
			get{ return _xm;}
		}
		
 	[DataMemberAttribute]
		public string mc
		{
			set{ _mc = value;}
			get{ return _mc;}
		}
		
 	[DataMemberAttribute]
		public string zb
		{
			set{ _zb = value;}
			get{ return _zb;}
		}
		
 	[DataMemberAttribute]
		public decimal jg
		{
			set{ _jg = value;}
			get{ return _jg;}
		}
		
 	[DataMemberAttribute]
		public Byte zt
		{
			set{ _zt = value;}
			get{ return _zt;}
		}
		
 	[DataMemberAttribute]
		public string sm
		{
			set{ _sm = value;}
			get{ return _sm;}
		}
		
		#endregion

	}
}
