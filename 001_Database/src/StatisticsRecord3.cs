/*
 * Holds one serializable record under the contract name StatisticsRecord, so it is written and
 * read under that name and not under the class name. Each public property is a DataMember that
 * reads and writes one private field with no checks. Every field starts at a "not set" value:
 * string.Empty for text and the DefaultValue constants for the year, the dates and the status.
 * Serializers use the property names, so the short field names can change freely, but renaming a
 * property changes the contract.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 数据库rz_bbtj_ycfdjtz_tjjl表的数据模型
	/// </summary>
	[DataContract(Name = "StatisticsRecord")]
	public class StatisticsRecord3
	{
		private string _sjid = string.Empty;
		private string _tzid = string.Empty;
		private string _dl = string.Empty;
		private string _hklb = string.Empty;
		private string _lx = string.Empty;
		/// <summary>
		/// Year is an int that starts at DefaultValue.DefaultValueForInt until set. It is not
		/// checked against StartDate or EndDate.
		/// </summary>
		private int _nf = DefaultValue.DefaultValueForInt;
		private string _jd = string.Empty;
		/// <summary>
		/// Both bounds start at the no-date default. Nothing here enforces that StartDate comes
		/// before EndDate.
		/// </summary>
		private DateTime _qsrq = DefaultValue.DefaultValueForNullDate;
		private DateTime _zzrq = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Status starts at DefaultValue.DefaultValueForByte, which is byte.MaxValue (255), so a
		/// stored status of 255 cannot be told apart from one that was never set.
		/// </summary>
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		private string _ioname = string.Empty;

		public StatisticsRecord3()
		{
		}
		[DataMember]
		public string RecordId
		{
			set{ _sjid = value;}
			get{return _sjid;}
		}
		[DataMember]
		public string NoticeId
		{
			set{ _tzid = value;}
			get{return _tzid;}
		}
		[DataMember]
		public string MainCategory
		{
			set{ _dl = value;}
			get{return _dl;}
		}
		[DataMember]
		public string RegistrationCategory
		{
			set{ _hklb = value;}
			get{return _hklb;}
		}
		[DataMember]
		public string RecordType
		{
			set{ _lx = value;}
			get{return _lx;}
		}
		[DataMember]
		public int Year
		{
			set{ _nf = value;}
			get{return _nf;}
		}
		[DataMember]
		public string Stage
		{
			set{ _jd = value;}
			get{return _jd;}
		}
		[DataMember]
		public DateTime StartDate
		{
			set{ _qsrq = value;}
			get{return _qsrq;}
		}
		[DataMember]
		public DateTime EndDate
		{
			set{ _zzrq = value;}
			get{return _zzrq;}
		}
		[DataMember]
		public byte Status
		{
			set{ _zt = value;}
			get{return _zt;}
		}
		/// <summary>
		/// The lower-case names last_modified and ioname are the serialized member names as they
		/// stand, so renaming either property breaks data already written under the old name.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			set{ _last_modified = value;}
			get{return _last_modified;}
		}
		[DataMember]
		public string ioname
		{
			set{ _ioname = value;}
			get{return _ioname;}
		}
	}
}
