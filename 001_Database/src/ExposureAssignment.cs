/*
 * Holds one exposure-assignment row for data-contract serialization. Its eleven private fields are
 * each read and written directly by a DataMember property. The constructor seeds the strings with
 * string.Empty and the numbers with DefaultValue constants, and the class holds no date values.
 */
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	[DataContractAttribute]
	public class ExposureAssignment
	{
		private string _yhid;
		private string _sjid;
		/// <summary>
		/// SequenceNo is an int here, but ExtraAlarmField and dm_etzqfz_gesell keep theirs as a
		/// byte. A value copied from here into either of those can exceed 255 and must be
		/// range-checked first.
		/// </summary>
		private int _xh;
		private byte _yl1;
		private byte _yl2;
		private byte _zt;
		private string _dyd;
		private string _jxdz;
		private string _synl;
		private string _yy;
		private string _shxw;


		#region "ExposureAssignment class constructor"

		public ExposureAssignment()
		{
			_yhid = string.Empty;
			_sjid = string.Empty;
			_xh = DefaultValue.DefaultValueForInt;
			_yl1 = DefaultValue.DefaultValueForByte;
			_yl2 = DefaultValue.DefaultValueForByte;
			_zt = DefaultValue.DefaultValueForByte;
			_dyd = string.Empty;
			_jxdz = string.Empty;
			_synl = string.Empty;
			_yy = string.Empty;
			_shxw = string.Empty;
		}
		#endregion

		#region "ExposureAssignment public Properties"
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
		public int SequenceNo
		{
			get { return _xh; }
			set { _xh = value;}
		}

		[DataMember]
		public byte Spare1
		{
			get { return _yl1; }
			set { _yl1 = value;}
		}

		/// <summary>
		/// Spare1 and Spare2 are bytes limited to 0–255, and the setters store any byte without
		/// checks.
		/// </summary>
		[DataMember]
		public byte Spare2
		{
			get { return _yl2; }
			set { _yl2 = value;}
		}

		[DataMember]
		public byte Status
		{
			get { return _zt; }
			set { _zt = value;}
		}

		[DataMember]
		public string PrintTarget
		{
			get { return _dyd; }
			set { _dyd = value;}
		}

		[DataMember]
		public string StationAddress
		{
			get { return _jxdz; }
			set { _jxdz = value;}
		}

		[DataMember]
		public string UsageCategory
		{
			get { return _synl; }
			set { _synl = value;}
		}

		[DataMember]
		public string Reason
		{
			get { return _yy; }
			set { _yy = value;}
		}

		[DataMember]
		public string AuditItem
		{
			get { return _shxw; }
			set { _shxw = value;}
		}
		#endregion
	}
	
}
