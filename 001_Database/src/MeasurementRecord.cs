/*
 * Carries one record as the data contract "bz_et_bjzs". It holds UserId and MeasurementId as keys,
 * two age/value pairs with StartValue and EndValue, five string members from Expense to
 * ReferralNote, a DateTime Version, a byte Status, creator and modifier stamps, and last_modified.
 * The properties store and return exactly what they are given. Stamping the dates and giving
 * meaning to Status values is left to the calling code.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    #region Entity

    [DataContract(Name = "bz_et_bjzs", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class MeasurementRecord
    {
        #region Local Variables

		/// <summary>
		/// Strings start at string.Empty and dates at DefaultValue.DefaultValueForNullDate only
		/// through these initializers. Deserialization skips them, so an incoming record that lacks
		/// a member arrives with null or DateTime.MinValue there.
		/// </summary>
		private string _yhid = string.Empty;
		private string _bjzsid = string.Empty;
		/// <summary>
		/// These six ints use the wire names nl1, yl1, qsyl, nl2, yl2 and zzyl, the same as
		/// StandardItem. Nothing here checks that Age1 precedes Age2 or that StartValue is below
		/// EndValue.
		/// </summary>
		private int _nl1 = DefaultValue.DefaultValueForInt;
		private int _yl1 = DefaultValue.DefaultValueForInt;
		private int _qsyl = DefaultValue.DefaultValueForInt;
		private int _nl2 = DefaultValue.DefaultValueForInt;
		private int _yl2 = DefaultValue.DefaultValueForInt;
		private int _zzyl = DefaultValue.DefaultValueForInt;
		/// <summary>
		/// Expense and the three members after it are strings, not numbers, so this class does no
		/// parsing or range check on them, and an empty string is a valid value.
		/// </summary>
		private string _szfy = string.Empty;
		private string _zltlfy = string.Empty;
		private string _hlwy = string.Empty;
		private string _zltlpy = string.Empty;
		private string _ylyd = string.Empty;
		/// <summary>
		/// Version is typed DateTime rather than a counter, and its setter accepts any value,
		/// including one earlier than the current one.
		/// </summary>
		private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Status is a byte, so only 0 to 255 fit; the codes it may take are not defined in this
		/// class.
		/// </summary>
		private byte _zt = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// The created and modified stamps are separate date/id/name triples that the setters never
		/// fill in by themselves.
		/// </summary>
		private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
		private string _cjczyid = string.Empty;
		private string _cjczyxm = string.Empty;
		private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
		private string _gxczyid = string.Empty;
		private string _gxczyxm = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        #endregion

        #region Constructor

        public MeasurementRecord()
        {
        }

        #endregion

        #region Property

		[DataMember(Name = "yhid")]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value; }
		}
		[DataMember(Name = "bjzsid")]
		public string MeasurementId
		{
			get { return _bjzsid; }
			set { _bjzsid = value; }
		}
		[DataMember(Name = "nl1")]
		public int Age1
		{
			get { return _nl1; }
			set { _nl1 = value; }
		}
		[DataMember(Name = "yl1")]
		public int Value1
		{
			get { return _yl1; }
			set { _yl1 = value; }
		}
		[DataMember(Name = "qsyl")]
		public int StartValue
		{
			get { return _qsyl; }
			set { _qsyl = value; }
		}
		[DataMember(Name = "nl2")]
		public int Age2
		{
			get { return _nl2; }
			set { _nl2 = value; }
		}
		[DataMember(Name = "yl2")]
		public int Value2
		{
			get { return _yl2; }
			set { _yl2 = value; }
		}
		[DataMember(Name = "zzyl")]
		public int EndValue
		{
			get { return _zzyl; }
			set { _zzyl = value; }
		}
		[DataMember(Name = "szfy")]
		public string Expense
		{
			get { return _szfy; }
			set { _szfy = value; }
		}
		[DataMember(Name = "zltlfy")]
		public string TreatmentExpense
		{
			get { return _zltlfy; }
			set { _zltlfy = value; }
		}
		[DataMember(Name = "hlwy")]
		public string NursingExpense
		{
			get { return _hlwy; }
			set { _hlwy = value; }
		}
		[DataMember(Name = "zltlpy")]
		public string TreatmentSurcharge
		{
			get { return _zltlpy; }
			set { _zltlpy = value; }
		}
		[DataMember(Name = "ylyd")]
		public string ReferralNote
		{
			get { return _ylyd; }
			set { _ylyd = value; }
		}
		[DataMember(Name = "bbh")]
		public DateTime Version
		{
			get { return _bbh; }
			set { _bbh = value; }
		}
		[DataMember(Name = "zt")]
		public byte Status
		{
			get { return _zt; }
			set { _zt = value; }
		}
		[DataMember(Name = "cjrq")]
		public DateTime CreatedDate
		{
			get { return _cjrq; }
			set { _cjrq = value; }
		}
		[DataMember(Name = "cjczyid")]
		public string CreatorId
		{
			get { return _cjczyid; }
			set { _cjczyid = value; }
		}
		[DataMember(Name = "cjczyxm")]
		public string CreatorName
		{
			get { return _cjczyxm; }
			set { _cjczyxm = value; }
		}
		[DataMember(Name = "gxrq")]
		public DateTime ModifiedDate
		{
			get { return _gxrq; }
			set { _gxrq = value; }
		}
		[DataMember(Name = "gxczyid")]
		public string ModifierId
		{
			get { return _gxczyid; }
			set { _gxczyid = value; }
		}
		[DataMember(Name = "gxczyxm")]
		public string ModifierName
		{
			get { return _gxczyxm; }
			set { _gxczyxm = value; }
		}
		/// <summary>
		/// last_modified is the one member serialized under its property name, so its spelling is
		/// part of the wire format.
		/// </summary>
		[DataMember()]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}

        #endregion
    }

    #endregion
}
