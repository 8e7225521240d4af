/*
 * Carries one row of reference figures as a serializable data contract named "bz_et_nlsg". The row
 * holds a key set of UserId, Category, Gender, Value and Stature, then six z-score points around
 * Mean, thirteen percentile points, StandardDeviation and last_modified. Every property is a plain
 * get/set over its private field, with no validation or computed values, so any consistency
 * between the numbers is up to whoever fills the object. The wire names come from the DataMember
 * attributes, not from the CLR property names.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    #region Entity

    /// <summary>
    /// Name and Namespace together form the contract's qualified name on the wire, so changing
    /// either breaks exchange with peers that expect "bz_et_nlsg". The other entities here share
    /// this Namespace, so Name alone tells them apart.
    /// </summary>
    [DataContract(Name = "bz_et_nlsg", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class AgeHeightStandard
    {
        #region Local Variables

		/// <summary>
		/// Strings start as string.Empty, not null, only when the object is built with new.
		/// DataContractSerializer creates instances without running field initializers or the
		/// constructor, so a member absent from incoming data is left null, 0 or DateTime.MinValue
		/// instead.
		/// </summary>
		private string _yhid = string.Empty;
		private string _dl = string.Empty;
		private string _xb = string.Empty;
		/// <summary>
		/// Value is an int, while every reference figure below is a decimal.
		/// </summary>
		private int _yl = DefaultValue.DefaultValueForInt;
		private string _tw = string.Empty;
		private decimal _et_3 = DefaultValue.DefaultValueForDecimal;
		private decimal _et_2 = DefaultValue.DefaultValueForDecimal;
		private decimal _et_1 = DefaultValue.DefaultValueForDecimal;
		private decimal _pjz = DefaultValue.DefaultValueForDecimal;
		private decimal _et1 = DefaultValue.DefaultValueForDecimal;
		private decimal _et2 = DefaultValue.DefaultValueForDecimal;
		private decimal _et3 = DefaultValue.DefaultValueForDecimal;
		private decimal _p3 = DefaultValue.DefaultValueForDecimal;
		private decimal _p5 = DefaultValue.DefaultValueForDecimal;
		private decimal _p10 = DefaultValue.DefaultValueForDecimal;
		private decimal _p20 = DefaultValue.DefaultValueForDecimal;
		private decimal _p30 = DefaultValue.DefaultValueForDecimal;
		private decimal _p40 = DefaultValue.DefaultValueForDecimal;
		private decimal _p50 = DefaultValue.DefaultValueForDecimal;
		private decimal _p60 = DefaultValue.DefaultValueForDecimal;
		private decimal _p70 = DefaultValue.DefaultValueForDecimal;
		private decimal _p80 = DefaultValue.DefaultValueForDecimal;
		private decimal _p90 = DefaultValue.DefaultValueForDecimal;
		private decimal _p95 = DefaultValue.DefaultValueForDecimal;
		private decimal _p97 = DefaultValue.DefaultValueForDecimal;
		private decimal _sd = DefaultValue.DefaultValueForDecimal;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        #endregion

        #region Constructor

        /// <summary>
        /// The empty constructor leaves all setup to the field initializers, and deserialization
        /// skips both.
        /// </summary>
        public AgeHeightStandard()
        {
        }

        #endregion

        #region Property

		/// <summary>
		/// No member sets Order, so DataContractSerializer writes them in ordinal order of their
		/// wire names, not in declaration order. For example, "p10" is emitted before "p3", and
		/// "et1" before "et_1".
		/// </summary>
		[DataMember(Name = "yhid")]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value; }
		}
		[DataMember(Name = "dl")]
		public string Category
		{
			get { return _dl; }
			set { _dl = value; }
		}
		[DataMember(Name = "xb")]
		public string Gender
		{
			get { return _xb; }
			set { _xb = value; }
		}
		[DataMember(Name = "yl")]
		public int Value
		{
			get { return _yl; }
			set { _yl = value; }
		}
		[DataMember(Name = "tw")]
		public string Stature
		{
			get { return _tw; }
			set { _tw = value; }
		}
		/// <summary>
		/// ZScoreMinus3 through ZScorePlus3, with Mean between them, are seven independent
		/// decimals. Nothing here checks that they ascend or relates them to StandardDeviation.
		/// </summary>
		[DataMember(Name = "et_3")]
		public decimal ZScoreMinus3
		{
			get { return _et_3; }
			set { _et_3 = value; }
		}
		[DataMember(Name = "et_2")]
		public decimal ZScoreMinus2
		{
			get { return _et_2; }
			set { _et_2 = value; }
		}
		[DataMember(Name = "et_1")]
		public decimal ZScoreMinus1
		{
			get { return _et_1; }
			set { _et_1 = value; }
		}
		[DataMember(Name = "pjz")]
		public decimal Mean
		{
			get { return _pjz; }
			set { _pjz = value; }
		}
		[DataMember(Name = "et1")]
		public decimal ZScorePlus1
		{
			get { return _et1; }
			set { _et1 = value; }
		}
		[DataMember(Name = "et2")]
		public decimal ZScorePlus2
		{
			get { return _et2; }
			set { _et2 = value; }
		}
		[DataMember(Name = "et3")]
		public decimal ZScorePlus3
		{
			get { return _et3; }
			set { _et3 = value; }
		}
		/// <summary>
		/// The thirteen percentile points are 3, 5, 10 through 90 in steps of ten, 95 and 97. As
		/// with the z-scores, their setters impose no ordering between them.
		/// </summary>
		[DataMember(Name = "p3")]
		public decimal Percentile3
		{
			get { return _p3; }
			set { _p3 = value; }
		}
		[DataMember(Name = "p5")]
		public decimal Percentile5
		{
			get { return _p5; }
			set { _p5 = value; }
		}
		[DataMember(Name = "p10")]
		public decimal Percentile10
		{
			get { return _p10; }
			set { _p10 = value; }
		}
		[DataMember(Name = "p20")]
		public decimal Percentile20
		{
			get { return _p20; }
			set { _p20 = value; }
		}
		[DataMember(Name = "p30")]
		public decimal Percentile30
		{
			get { return _p30; }
			set { _p30 = value; }
		}
		[DataMember(Name = "p40")]
		public decimal Percentile40
		{
			get { return _p40; }
			set { _p40 = value; }
		}
		[DataMember(Name = "p50")]
		public decimal Percentile50
		{
			get { return _p50; }
			set { _p50 = value; }
		}
		[DataMember(Name = "p60")]
		public decimal Percentile60
		{
			get { return _p60; }
			set { _p60 = value; }
		}
		[DataMember(Name = "p70")]
		public decimal Percentile70
		{
			get { return _p70; }
			set { _p70 = value; }
		}
		[DataMember(Name = "p80")]
		public decimal Percentile80
		{
			get { return _p80; }
			set { _p80 = value; }
		}
		[DataMember(Name = "p90")]
		public decimal Percentile90
		{
			get { return _p90; }
			set { _p90 = value; }
		}
		[DataMember(Name = "p95")]
		public decimal Percentile95
		{
			get { return _p95; }
			set { _p95 = value; }
		}
		[DataMember(Name = "p97")]
		public decimal Percentile97
		{
			get { return _p97; }
			set { _p97 = value; }
		}
		[DataMember(Name = "sd")]
		public decimal StandardDeviation
		{
			get { return _sd; }
			set { _sd = value; }
		}
		/// <summary>
		/// A DataMember without a Name takes its wire name from the property, so renaming
		/// last_modified changes the serialized element. The other properties keep their wire names
		/// because Name pins them.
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
