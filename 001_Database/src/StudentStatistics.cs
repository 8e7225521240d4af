/*
 * Holds one row of reference statistics for a group and gender at an integer Rank, exchanged as a
 * data contract. Its statistic block matches HeightWeightStatistics: seven decimals from
 * GradeMinus3 through Average to GradePlus3, thirteen percentiles from 3 to 97, and
 * StandardDeviation. Unlike that class, it has no RecordId, Weight, Height or Note. Every property
 * only reads or writes its backing field, so unassigned values stay at string.Empty or the
 * DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using System.Text.RegularExpressions;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// No explicit member Order is given, so members are serialized alphabetically, and the
	/// property names form the contract, so any rename alters the serialized shape.
	/// </summary>
	[DataContract]
	public class StudentStatistics
	{
		public StudentStatistics() {}
		
		#region Model
		private string _yhid = string.Empty;
		private string _dl = string.Empty;
		private string _xb = string.Empty;
		/// <summary>
		/// Rank is backed by _yl as an int, while IndexLibrary uses the same field name for a short
		/// Level.
		/// </summary>
		private int _yl = DefaultValue.DefaultValueForInt;
		/// <summary>
		/// Nothing enforces that GradeMinus3 through GradePlus3 ascend or that Average sits between
		/// them; the values are stored exactly as given.
		/// </summary>
		private decimal _et_3 = DefaultValue.DefaultValueForDecimal;
		private decimal _et_2 = DefaultValue.DefaultValueForDecimal;
		private decimal _et_1 = DefaultValue.DefaultValueForDecimal;
		private decimal _pjz = DefaultValue.DefaultValueForDecimal;
		private decimal _et1 = DefaultValue.DefaultValueForDecimal;
		private decimal _et2 = DefaultValue.DefaultValueForDecimal;
		private decimal _et3 = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// Each percentile has its own field and property, so adding one means adding both with a
		/// DataMember attribute, or the serializer ignores it.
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
		/// StandardDeviation is stored as given, not computed from the percentiles or grades.
		/// </summary>
		private decimal _sd = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// No setter updates last_modified; it changes only when it is assigned directly.
		/// </summary>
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
		public int Rank
		{
			get{ return _yl; }
			set{ _yl = value;}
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
		public decimal StandardDeviation
		{
			get{ return _sd; }
			set{ _sd = value;}
		}
		[DataMember]
		public DateTime last_modified
		{
			get{ return _last_modified; }
			set{ _last_modified = value;}
		}
		#endregion Model

	}
}
