using System;
using System.Runtime.Serialization;

namespace Database
{
	[DataContract]
	public class sj_etzqfz_gesell_sd
	{
		public sj_etzqfz_gesell_sd()
		{
		}
		
		#region Model

		#region 成员变量
		private string _userId = String.Empty;
		[DataMember]
		public string UserId
		{
  			get{ return _userId; }
			set{ _userId = value; }
		}

		private string _domainId = String.Empty;
		[DataMember]
		public string DomainId
		{
  			get{ return _domainId; }
			set{ _domainId = value; }
		}

		private string _batchId = String.Empty;
		[DataMember]
		public string BatchId
		{
  			get{ return _batchId; }
			set{ _batchId = value; }
		}

		/// <summary>
		/// Category, CategoryCode and CategoryName are three independent strings; setting one does
		/// not fill the others.
		/// </summary>
		private string _category = String.Empty;
		[DataMember]
		public string Category
		{
  			get{ return _category; }
			set{ _category = value; }
		}

		private string _categoryCode = String.Empty;
		[DataMember]
		public string CategoryCode
		{
  			get{ return _categoryCode; }
			set{ _categoryCode = value; }
		}

		private string _categoryName = String.Empty;
		[DataMember]
		public string CategoryName
		{
  			get{ return _categoryName; }
			set{ _categoryName = value; }
		}

		/// <summary>
		/// IsHalfPassed and IsFullPassed are separate bools with no rule between them, so all four
		/// true/false combinations can be stored.
		/// </summary>
		private bool _isHalfPassed = false;
		[DataMember]
		public bool IsHalfPassed
		{
  			get{ return _isHalfPassed; }
			set{ _isHalfPassed = value; }
		}

		private bool _isFullPassed = false;
		[DataMember]
		public bool IsFullPassed
		{
  			get{ return _isFullPassed; }
			set{ _isFullPassed = value; }
		}

		private decimal _totalScore = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal TotalScore
		{
  			get{ return _totalScore; }
			set{ _totalScore = value; }
		}

		private decimal _ageMonths = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal AgeMonths
		{
  			get{ return _ageMonths; }
			set{ _ageMonths = value; }
		}

		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Status
		{
  			get{ return _status; }
			set{ _status = value; }
		}
		#endregion
		

		#endregion

	}
}
