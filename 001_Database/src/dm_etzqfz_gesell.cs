/*
 * Carries one dm_etzqfz_gesell record as a data contract. Its thirteen private fields are each
 * exposed through a DataMember property with a direct get and set. A constructor placed after the
 * properties seeds them with string.Empty, false and DefaultValue constants, and its position has
 * no effect because C# members can appear in any order.
 */
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	[DataContractAttribute]
	public class dm_etzqfz_gesell
	{
		private string _yhid;
		private string _xmid;
		/// <summary>
		/// Weight and Spare are decimals, so fractional values keep their exact decimal digits
		/// instead of being rounded as binary floating point would round them.
		/// </summary>
		private decimal _zl;
		private decimal _yl;
		/// <summary>
		/// MajorCategory, MajorCategoryCode and MajorCategoryName are three independent strings,
		/// and nothing here keeps them consistent with each other.
		/// </summary>
		private string _dl;
		private string _dldm;
		private string _dlmc;
		/// <summary>
		/// SequenceNo is a byte here, so it cannot exceed 255, unlike the int SequenceNo in
		/// ExposureAssignment and PercentileItem.
		/// </summary>
		private byte _xh;
		private string _xmdm;
		private string _xmmc;
		/// <summary>
		/// UsageStatus is a bool and Status is a byte, set independently. They start at false and
		/// at DefaultValue.DefaultValueForByte, and deserialization skips the constructor, so a
		/// missing member stays at its type default instead.
		/// </summary>
		private bool _syzt;
		private string _bz;
		private byte _zt;

        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string ProjectId
        {
            get { return _xmid; }
            set { _xmid = value; }
        }

        [DataMember]
        public decimal Weight
        {
            get { return _zl; }
            set { _zl = value; }
        }

        [DataMember]
        public decimal Spare
        {
            get { return _yl; }
            set { _yl = value; }
        }

        [DataMember]
        public string MajorCategory
        {
            get { return _dl; }
            set { _dl = value; }
        }

        [DataMember]
        public string MajorCategoryCode
        {
            get { return _dldm; }
            set { _dldm = value; }
        }

        [DataMember]
        public string MajorCategoryName
        {
            get { return _dlmc; }
            set { _dlmc = value; }
        }

        [DataMember]
        public byte SequenceNo
        {
            get { return _xh; }
            set { _xh = value; }
        }

        [DataMember]
        public string ProjectCode
        {
            get { return _xmdm; }
            set { _xmdm = value; }
        }

        [DataMember]
        public string ProjectName
        {
            get { return _xmmc; }
            set { _xmmc = value; }
        }

        [DataMember]
        public bool UsageStatus
        {
            get { return _syzt; }
            set { _syzt = value; }
        }

        [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz = value; }
        }

        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }



		#region "dm_etzqfz_gesell class constructor"

		public dm_etzqfz_gesell()
		{
			_yhid = string.Empty;
			_xmid = string.Empty;
			_zl = DefaultValue.DefaultValueForDecimal;
			_yl = DefaultValue.DefaultValueForDecimal;
			_dl = string.Empty;
			_dldm = string.Empty;
			_dlmc = string.Empty;
			_xh = DefaultValue.DefaultValueForByte;
			_xmdm = string.Empty;
			_xmmc = string.Empty;
			_syzt = false;
			_bz = string.Empty;
			_zt = DefaultValue.DefaultValueForByte;
		}
		#endregion
	}
	
}
