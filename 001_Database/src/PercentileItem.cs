/*
 * Carries one percentile item as a data contract. Its twenty-two private fields are each mirrored
 * by a DataMember property with a direct get and set, and the constructor seeds them from
 * string.Empty, false and the DefaultValue helpers. The three percentile values, the two limits
 * and the sample quantity are stored as given, with no checks or derived values.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	[DataContractAttribute]
	public class PercentileItem
	{
		private string _yhid;
		private string _sjid;
		private string _lbdm;
		private string _lbmc;
		private int _xh;
		private string _mc;
		private string _ddstbz;
		/// <summary>
		/// Percentile25, Percentile75 and Percentile90 are independent decimals, and nothing here
		/// keeps them in order. A reader that expects the 25th value not to exceed the 75th must
		/// check that itself.
		/// </summary>
		private decimal _tg25;
		private decimal _tg75;
		private decimal _tg90;
        private bool _xw;
		/// <summary>
		/// UpperLimit and LowerLimit are bytes (0–255) that are never compared with each other, so
		/// LowerLimit can hold a value above UpperLimit.
		/// </summary>
		private byte _hs;
		private byte _ls;
		private byte _zt;
		private DateTime _last_modified;
		private string _jqid;
		/// <summary>
		/// SampleTime is free text and its unit is kept in a separate string, so reading a sample
		/// time takes both values, while SampleQuantity is a decimal.
		/// </summary>
		private string _pcsj;
		private decimal _pcyl;
		/// <summary>
		/// Spare1 and Spare2 are decimals here, whereas ExposureAssignment and IndicatorRecord keep
		/// their Spare1 and Spare2 as bytes.
		/// </summary>
		private decimal _yl1;
		private decimal _yl2;
		private string _pcsj_dw;
		private string _xmmc;


		#region "PercentileItem class constructor"

		/// <summary>
		/// Data-contract deserialization bypasses this constructor, so missing members stay null or
		/// zero instead of taking these defaults.
		/// </summary>
		public PercentileItem()
		{
			_yhid = string.Empty;
			_sjid = string.Empty;
			_lbdm = string.Empty;
			_lbmc = string.Empty;
			_xh = DefaultValue.DefaultValueForInt;
			_mc = string.Empty;
			_ddstbz = string.Empty;
			_tg25 = DefaultValue.DefaultValueForDecimal;
			_tg75 = DefaultValue.DefaultValueForDecimal;
			_tg90 = DefaultValue.DefaultValueForDecimal;
			_xw = false;
			_hs = DefaultValue.DefaultValueForByte;
			_ls = DefaultValue.DefaultValueForByte;
			_zt = DefaultValue.DefaultValueForByte;
			_last_modified = DefaultValue.DefaultValueForNullDate;
			_jqid = string.Empty;
			_pcsj = string.Empty;
			_pcyl = DefaultValue.DefaultValueForDecimal;
			_yl1 = DefaultValue.DefaultValueForDecimal;
			_yl2 = DefaultValue.DefaultValueForDecimal;
			_pcsj_dw = string.Empty;
			_xmmc = string.Empty;
		}
		#endregion

		#region "PercentileItem public Properties"
		[DataMember]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value;}
		}

		[DataMember]
		public string RecordId
		{
			get { return _sjid; }
			set { _sjid = value;}
		}

		[DataMember]
		public string CategoryCode
		{
			get { return _lbdm; }
			set { _lbdm = value;}
		}

		[DataMember]
		public string CategoryName
		{
			get { return _lbmc; }
			set { _lbmc = value;}
		}

		[DataMember]
		public int SequenceNo
		{
			get { return _xh; }
			set { _xh = value;}
		}

		[DataMember]
		public string Name
		{
			get { return _mc; }
			set { _mc = value;}
		}

		[DataMember]
		public string Remark
		{
			get { return _ddstbz; }
			set { _ddstbz = value;}
		}

		[DataMember]
		public decimal Percentile25
		{
			get { return _tg25; }
			set { _tg25 = value;}
		}

		[DataMember]
		public decimal Percentile75
		{
			get { return _tg75; }
			set { _tg75 = value;}
		}

		[DataMember]
		public decimal Percentile90
		{
			get { return _tg90; }
			set { _tg90 = value;}
		}

		[DataMember]
		public bool IsMajor
		{
			get { return _xw; }
			set { _xw = value;}
		}

		[DataMember]
		public byte UpperLimit
		{
			get { return _hs; }
			set { _hs = value;}
		}

		[DataMember]
		public byte LowerLimit
		{
			get { return _ls; }
			set { _ls = value;}
		}

		[DataMember]
		public byte Status
		{
			get { return _zt; }
			set { _zt = value;}
		}

		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value;}
		}

		[DataMember]
		public string GroupId
		{
			get { return _jqid; }
			set { _jqid = value;}
		}

		[DataMember]
		public string SampleTime
		{
			get { return _pcsj; }
			set { _pcsj = value;}
		}

		[DataMember]
		public decimal SampleQuantity
		{
			get { return _pcyl; }
			set { _pcyl = value;}
		}

		[DataMember]
		public decimal Spare1
		{
			get { return _yl1; }
			set { _yl1 = value;}
		}

		[DataMember]
		public decimal Spare2
		{
			get { return _yl2; }
			set { _yl2 = value;}
		}

		[DataMember]
		public string SampleTimeUnit
		{
			get { return _pcsj_dw; }
			set { _pcsj_dw = value;}
		}

		[DataMember]
		public string ProjectName
		{
			get { return _xmmc; }
			set { _xmmc = value;}
		}
		#endregion
	}
	
}
