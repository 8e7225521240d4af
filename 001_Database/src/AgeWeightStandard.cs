/*
 * Carries one row of reference figures as the data contract "bz_et_nltw": UserId, Category, Gender
 * and Value, six z-score points around Mean, StandardDeviation and last_modified. It uses the same
 * wire names as AgeHeightStandard for the members they share but has no Stature or percentile
 * members. Each property passes straight through to its field with no checks.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    #region Entity

    /// <summary>
    /// Only this Name separates the contract from the other entities in the shared Namespace.
    /// </summary>
    [DataContract(Name = "bz_et_nltw", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class AgeWeightStandard
    {
        #region Local Variables

		private string _yhid = string.Empty;
		private string _dl = string.Empty;
		private string _xb = string.Empty;
		private int _yl = DefaultValue.DefaultValueForInt;
		/// <summary>
		/// These starting values apply only when the object is built with new.
		/// DataContractSerializer skips the initializers, so a member missing from incoming data
		/// keeps its CLR default.
		/// </summary>
		private decimal _et_3 = DefaultValue.DefaultValueForDecimal;
		private decimal _et_2 = DefaultValue.DefaultValueForDecimal;
		private decimal _et_1 = DefaultValue.DefaultValueForDecimal;
		private decimal _pjz = DefaultValue.DefaultValueForDecimal;
		private decimal _et1 = DefaultValue.DefaultValueForDecimal;
		private decimal _et2 = DefaultValue.DefaultValueForDecimal;
		private decimal _et3 = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// StandardDeviation is stored alongside the z-score points but is not derived from them or
		/// checked against them.
		/// </summary>
		private decimal _sd = DefaultValue.DefaultValueForDecimal;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        #endregion

        #region Constructor

        public AgeWeightStandard()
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
		[DataMember(Name = "sd")]
		public decimal StandardDeviation
		{
			get { return _sd; }
			set { _sd = value; }
		}
		/// <summary>
		/// With no Name set, the property name itself is the wire name.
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
