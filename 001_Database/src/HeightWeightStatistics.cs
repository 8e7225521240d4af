/*
 * Holds one row of reference statistics for a combination of group, gender, weight and height,
 * serialized as a data contract. Seven decimals run from GradeMinus3 through Average to
 * GradePlus3, and thirteen more hold percentiles 3 to 97, with StandardDeviation beside them.
 * Every property is a plain pass-through to its backing field. No setter checks that these values
 * are ordered or consistent with each other, so whoever fills the object decides that. Unassigned
 * members keep string.Empty or the DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using System.Text.RegularExpressions;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// With no Name, Namespace or Order set, the serializer takes the contract name from the class
	/// name and writes the members in alphabetical order, so renaming the class or any DataMember
	/// property changes the serialized form.
	/// </summary>
	[DataContract]
	public class HeightWeightStatistics
	{
		public HeightWeightStatistics() {}
		
		#region Model
		private string _yhid = string.Empty;
		/// <summary>
		/// RecordId is an int here, while IndexLibrary keeps its RecordId as a string.
		/// </summary>
		private int _sjid = DefaultValue.DefaultValueForInt;
		private string _dl = string.Empty;
		private string _xb = string.Empty;
		/// <summary>
		/// Weight is stored as text while Height is a decimal, so a numeric weight has to be parsed
		/// by the caller.
		/// </summary>
		private string _tw = string.Empty;
		private decimal _sg = DefaultValue.DefaultValueForDecimal;
		private decimal _et_3 = DefaultValue.DefaultValueForDecimal;
		private decimal _et_2 = DefaultValue.DefaultValueForDecimal;
		private decimal _et_1 = DefaultValue.DefaultValueForDecimal;
		private decimal _pjz = DefaultValue.DefaultValueForDecimal;
		private decimal _et1 = DefaultValue.DefaultValueForDecimal;
		private decimal _et2 = DefaultValue.DefaultValueForDecimal;
		private decimal _et3 = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// The percentile fields are the same fixed set used in StudentStatistics: 3, 5, then 10
		/// through 90 in steps of ten, then 95 and 97.
		/// </summary>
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
		/// <summary>
		/// Note is free text stored beside the numeric statistics.
		/// </summary>
		private string _nl = string.Empty;
		private decimal _sd = DefaultValue.DefaultValueForDecimal;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 用户标识
		/// </summary>
		[DataMember]
		public string UserId
		{
			get{ return _yhid; }
			set{ _yhid = value;}
		}
		/// <summary>
		/// 数据标识
		/// </summary>
		[DataMember]
		public int RecordId
		{
			get{ return _sjid; }
			set{ _sjid = value;}
		}
		[DataMember]
		public string Group
		{
			get{ return _dl; }
			set{ _dl = value;}
		}
		/// <summary>
		/// 性别
		/// </summary>
		[DataMember]
		public string Gender
		{
			get{ return _xb; }
			set{ _xb = value;}
		}
		[DataMember]
		public string Weight
		{
			get{ return _tw; }
			set{ _tw = value;}
		}
		[DataMember]
		public decimal Height
		{
			get{ return _sg; }
			set{ _sg = value;}
		}
		[DataMember]
		public decimal GradeMinus3
		{
			get{ return _et_3; }
			set{ _et_3 = value;}
		}
		[DataMember]
		public decimal GradeMinus2
		{
			get{ return _et_2; }
			set{ _et_2 = value;}
		}
		[DataMember]
		public decimal GradeMinus1
		{
			get{ return _et_1; }
			set{ _et_1 = value;}
		}
		[DataMember]
		public decimal Average
		{
			get{ return _pjz; }
			set{ _pjz = value;}
		}
		[DataMember]
		public decimal GradePlus1
		{
			get{ return _et1; }
			set{ _et1 = value;}
		}
		[DataMember]
		public decimal GradePlus2
		{
			get{ return _et2; }
			set{ _et2 = value;}
		}
		[DataMember]
		public decimal GradePlus3
		{
			get{ return _et3; }
			set{ _et3 = value;}
		}
		[DataMember]
		public decimal Percentile3
		{
			get{ return _p3; }
			set{ _p3 = value;}
		}
		[DataMember]
		public decimal Percentile5
		{
			get{ return _p5; }
			set{ _p5 = value;}
		}
		[DataMember]
		public decimal Percentile10
		{
			get{ return _p10; }
			set{ _p10 = value;}
		}
		[DataMember]
		public decimal Percentile20
		{
			get{ return _p20; }
			set{ _p20 = value;}
		}
		[DataMember]
		public decimal Percentile30
		{
			get{ return _p30; }
			set{ _p30 = value;}
		}
		[DataMember]
		public decimal Percentile40
		{
			get{ return _p40; }
			set{ _p40 = value;}
		}
		[DataMember]
		public decimal Percentile50
		{
			get{ return _p50; }
			set{ _p50 = value;}
		}
		[DataMember]
		public decimal Percentile60
		{
			get{ return _p60; }
			set{ _p60 = value;}
		}
		[DataMember]
		public decimal Percentile70
		{
			get{ return _p70; }
			set{ _p70 = value;}
		}
		[DataMember]
		public decimal Percentile80
		{
			get{ return _p80; }
			set{ _p80 = value;}
		}
		[DataMember]
		public decimal Percentile90
		{
			get{ return _p90; }
			set{ _p90 = value;}
		}
		[DataMember]
		public decimal Percentile95
		{
			get{ return _p95; }
			set{ _p95 = value;}
		}
		[DataMember]
		public decimal Percentile97
		{
			get{ return _p97; }
			set{ _p97 = value;}
		}
		[DataMember]
		public string Note
		{
			get{ return _nl; }
			set{ _nl = value;}
		}
		[DataMember]
		public decimal StandardDeviation
		{
			get{ return _sd; }
			set{ _sd = value;}
		}
		/// <summary>
		/// The lowercase name last_modified is also the serialized member name, so any code that
		/// matches on it must use this exact spelling.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get{ return _last_modified; }
			set{ _last_modified = value;}
		}
		#endregion Model

	}
}
