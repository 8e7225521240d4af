/*
 * Holds one record of string and date values plus a status byte and a modification date, as a
 * plain property bag that DataContractSerializer can write and read. Each public property only
 * reads and writes its own private field, with no checks or conversion. All eleven properties are
 * marked DataMember and are serialized under their own names.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContractAttribute]
	public class sj_mzjksc_tmsk
	{
		private	string _yhid = string.Empty;
		private	string _sjid = string.Empty;
		private	string _daid = string.Empty;
		/// <summary>
		/// DateTime cannot be null, so DefaultValue.DefaultValueForNullDate is what marks an unset
		/// date here. The only way to detect an unset date is to compare against that same value.
		/// </summary>
		private	DateTime _ydmmrq = DefaultValue.DefaultValueForNullDate;
		private	string _ydmmxqyl = string.Empty;
		private	DateTime _txyrq = DefaultValue.DefaultValueForNullDate;
		private	string _txyxqyl = string.Empty;
		private	DateTime _tdrq = DefaultValue.DefaultValueForNullDate;
		private	string _tdxqyl = string.Empty;
		private	byte _zt = DefaultValue.DefaultValueForByte;
		private	DateTime _last_modified = DefaultValue.DefaultValueForNullDate;




		/// <summary>
		/// DataContractSerializer runs neither this constructor nor the field initializers when it
		/// deserializes. A member missing from the incoming data is therefore left as null or
		/// DateTime.MinValue, not at the defaults above.
		/// </summary>
		public sj_mzjksc_tmsk()
		{
		    
		}

		[DataMemberAttribute]
		public string yhid
		{
			get { return _yhid; }
			set { _yhid = value;}
		}
		[DataMemberAttribute]
		public string sjid
		{
			get { return _sjid; }
			set { _sjid = value;}
		}
		[DataMemberAttribute]
		public string daid
		{
			get { return _daid; }
			set { _daid = value;}
		}
		[DataMemberAttribute]
		public DateTime ydmmrq
		{
			get { return _ydmmrq; }
			set { _ydmmrq = value;}
		}
		[DataMemberAttribute]
		public string ydmmxqyl
		{
			get { return _ydmmxqyl; }
			set { _ydmmxqyl = value;}
		}
		[DataMemberAttribute]
		public DateTime txyrq
		{
			get { return _txyrq; }
			set { _txyrq = value;}
		}
		[DataMemberAttribute]
		public string txyxqyl
		{
			get { return _txyxqyl; }
			set { _txyxqyl = value;}
		}
		[DataMemberAttribute]
		public DateTime tdrq
		{
			get { return _tdrq; }
			set { _tdrq = value;}
		}
		[DataMemberAttribute]
		public string tdxqyl
		{
			get { return _tdxqyl; }
			set { _tdxqyl = value;}
		}
		[DataMemberAttribute]
		public byte zt
		{
			get { return _zt; }
			set { _zt = value;}
		}
		[DataMemberAttribute]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value;}
		}
	}
}
