/*
 * Represents one extra alarm field for data-contract transfer. Its ten private fields are exposed
 * one-to-one through DataMember get/set properties, and the constructor sets their defaults.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	[DataContractAttribute]
	public class ExtraAlarmField
	{
		private string _yhid;
		/// <summary>
		/// RecordId is an int here but a string in AlarmFieldEntry, ExposureAssignment and
		/// PercentileItem, so matching records across these types needs a conversion.
		/// </summary>
		private int _sjid;
		private bool _dy;
		private string _lb;
		private int _yl;
		private byte _xh;
		private string _zd;
		private byte _zt;
		private DateTime _scrq;
		private string _scczyxm;


		#region "ExtraAlarmField class constructor"

		public ExtraAlarmField()
		{
			_yhid = string.Empty;
			_sjid = DefaultValue.DefaultValueForInt;
			_dy = false;
			_lb = string.Empty;
			_yl = DefaultValue.DefaultValueForInt;
			_xh = DefaultValue.DefaultValueForByte;
			_zd = string.Empty;
			_zt = DefaultValue.DefaultValueForByte;
			// ProducedDate is a non-nullable DateTime, so an unset date is the
			// DefaultValue.DefaultValueForNullDate value. Code should compare against that value,
			// not against null.
			_scrq = DefaultValue.DefaultValueForNullDate;
			_scczyxm = string.Empty;
		}
		#endregion

		#region "ExtraAlarmField public Properties"
		[DataMember]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value;}
		}

		[DataMember]
		public int RecordId
		{
			get { return _sjid; }
			set { _sjid = value;}
		}

		[DataMember]
		public bool IsPrintable
		{
			get { return _dy; }
			set { _dy = value;}
		}

		[DataMember]
		public string Category
		{
			get { return _lb; }
			set { _lb = value;}
		}

		[DataMember]
		public int Spare
		{
			get { return _yl; }
			set { _yl = value;}
		}

		[DataMember]
		public byte SequenceNo
		{
			get { return _xh; }
			set { _xh = value;}
		}

		[DataMember]
		public string Field
		{
			get { return _zd; }
			set { _zd = value;}
		}

		[DataMember]
		public byte Status
		{
			get { return _zt; }
			set { _zt = value;}
		}

		[DataMember]
		public DateTime ProducedDate
		{
			get { return _scrq; }
			set { _scrq = value;}
		}

		[DataMember]
		public string ProducedByName
		{
			get { return _scczyxm; }
			set { _scczyxm = value;}
		}
		#endregion
	}
	
}
