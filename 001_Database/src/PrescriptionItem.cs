/*
 * Holds one line of a prescription for the data contract, with a cfdid property like the one on
 * Prescription. Each [DataMember] property reads or writes one private field with no checks.
 */
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 数据库sj_fybj_cfd_mx表的数据模型
	/// </summary>
	[DataContract]
	public class PrescriptionItem
	{
		private string _sjid = string.Empty;
		private string _cfdid = string.Empty;
		private string _mc = string.Empty;
		private string _gg = string.Empty;
		private string _jx = string.Empty;
		private string _dw = string.Empty;
		private decimal _sl = DefaultValue.DefaultValueForDecimal;
		private string _yfyl = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private string _yjfl = string.Empty;

		public PrescriptionItem()
		{
		}
		[DataMember]
		public string RecordId
		{
			set{ _sjid = value;}
			get{return _sjid;}
		}
		[DataMember]
		public string cfdid
		{
			set{ _cfdid = value;}
			get{return _cfdid;}
		}
		[DataMember]
		public string ItemName
		{
			set{ _mc = value;}
			get{return _mc;}
		}
		[DataMember]
		public string Specification
		{
			set{ _gg = value;}
			get{return _gg;}
		}
		[DataMember]
		public string DosageForm
		{
			set{ _jx = value;}
			get{return _jx;}
		}
		[DataMember]
		public string Unit
		{
			set{ _dw = value;}
			get{return _dw;}
		}
		/// <summary>
		/// A decimal, so fractional amounts such as 0.5 are kept exactly. The value is not checked
		/// for zero or negative numbers, and Unit is stored separately.
		/// </summary>
		[DataMember]
		public decimal Quantity
		{
			set{ _sl = value;}
			get{return _sl;}
		}
		[DataMember]
		public string Dosage
		{
			set{ _yfyl = value;}
			get{return _yfyl;}
		}
		/// <summary>
		/// A raw byte accepted without a range check and kept separate from the header's Status.
		/// </summary>
		[DataMember]
		public byte Status
		{
			set{ _zt = value;}
			get{return _zt;}
		}
		[DataMember]
		public string InsuranceCategory
		{
			set{ _yjfl = value;}
			get{return _yjfl;}
		}
	}
}
