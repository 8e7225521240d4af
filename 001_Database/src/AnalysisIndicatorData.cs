/*
 * Holds one set of analysis indicator results as a serializable data contract: ID strings, an
 * analysis date and date range, an age group, day and people counts, and a series of decimal
 * ResidentCount values. Each property simply reads or writes its private field, with no checks and
 * no derived values, so any rules about the values belong to the code that fills and reads the
 * object. Fields start at the DefaultValue constants rather than at CLR defaults.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;
namespace Database
{
    /// <summary>
    /// 对象AnalysisIndicatorData
    /// </summary>
    [DataContract]
    public class AnalysisIndicatorData
	{
		/// <summary>
		/// The constructor does nothing itself; starting values come from the field initializers
		/// below. DataContractSerializer runs neither constructors nor field initializers, so a
		/// member missing from incoming data stays at null, 0 or DateTime.MinValue instead of the
		/// DefaultValue constants.
		/// </summary>
		public AnalysisIndicatorData(){}
        #region Model
		
		#region 字段

        /// <summary>
        /// String fields start as string.Empty, but the setters accept null, so a reader cannot
        /// rely on a non-null value after assignment or deserialization.
        /// </summary>
        string _yhid = string.Empty;
		string _yyfxid = string.Empty;
		string _ssdcid = string.Empty;
		/// <summary>
		/// DateTime is a value type and cannot be null, so the three dates start at
		/// DefaultValue.DefaultValueForNullDate; to test whether a date was set, compare against
		/// that constant, not DateTime.MinValue.
		/// </summary>
		DateTime _fxrq = DefaultValue.DefaultValueForNullDate;
		DateTime _qsrq = DefaultValue.DefaultValueForNullDate;
		DateTime _zzrq = DefaultValue.DefaultValueForNullDate;
		string _nl = string.Empty;
		/// <summary>
		/// Both int counts start at DefaultValue.DefaultValueForInt; code that sums or divides by
		/// them should check for that starting value first.
		/// </summary>
		int _ts = DefaultValue.DefaultValueForInt;
		int _zrrs = DefaultValue.DefaultValueForInt;
		string _zp = string.Empty;
		/// <summary>
		/// Every decimal count shares the same default and is stored on its own; nothing here keeps
		/// them consistent with TotalPeople or with each other.
		/// </summary>
		decimal _rrs0 = DefaultValue.DefaultValueForDecimal;
		decimal _rrs5 = DefaultValue.DefaultValueForDecimal;
		decimal _rrs12 = DefaultValue.DefaultValueForDecimal;
		decimal _rrs23 = DefaultValue.DefaultValueForDecimal;
		decimal _rrs34 = DefaultValue.DefaultValueForDecimal;
		decimal _rrs45 = DefaultValue.DefaultValueForDecimal;
		decimal _rrs56 = DefaultValue.DefaultValueForDecimal;
		decimal _rrs67 = DefaultValue.DefaultValueForDecimal;
		decimal _rrs78 = DefaultValue.DefaultValueForDecimal;
		decimal _rrs89 = DefaultValue.DefaultValueForDecimal;
		decimal _rrs910 = DefaultValue.DefaultValueForDecimal;
		decimal _rrs1011 = DefaultValue.DefaultValueForDecimal;
		decimal _rrs1112 = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// This field is spelled with a capital R, unlike the others; only ResidentCount1213 uses
		/// it, so a rename must change both of its accessors.
		/// </summary>
		decimal _Rrs1213 = DefaultValue.DefaultValueForDecimal;
		decimal _rrs13 = DefaultValue.DefaultValueForDecimal;
		decimal _rrs16 = DefaultValue.DefaultValueForDecimal;
		decimal _rrs18 = DefaultValue.DefaultValueForDecimal;
        decimal _rrs450 = DefaultValue.DefaultValueForDecimal;
        decimal _rrs60 = DefaultValue.DefaultValueForDecimal;
        decimal _rrs20 = DefaultValue.DefaultValueForDecimal;
        #endregion

        #region 属性

		/// <summary>
		/// 用户id
		/// </summary>
        [DataMember]
        public string UserId
		{
            // DataMember is given no Name, so each property's own name is its element name in
            // serialized data; renaming a property breaks any peer that still expects the old
            // name.
            get { return _yhid; }
			set{ _yhid = value;}
		}
		/// <summary>
		/// 主键
		/// </summary>
        [DataMember]
        public string AnalysisId
		{
            get { return _yyfxid; }
			set{ _yyfxid = value;}
		}
		/// <summary>
		/// 数据批次
		/// </summary>
        [DataMember]
        public string ssdcid
		{
            // The lowercase name ssdcid is also the serialized element name.
            get { return _ssdcid; }
			set{ _ssdcid = value;}
		}
		/// <summary>
		/// 分析日期
		/// </summary>
        [DataMember]
        public DateTime AnalysisDate
		{
            get { return _fxrq; }
			set{ _fxrq = value;}
		}
		/// <summary>
		/// 起始日期
		/// </summary>
        [DataMember]
        public DateTime StartDate
		{
            // StartDate and EndDate are stored exactly as given; nothing checks that StartDate is
            // not after EndDate.
            get { return _qsrq; }
			set{ _qsrq = value;}
		}
		/// <summary>
		/// 终止日期
		/// </summary>
        [DataMember]
        public DateTime EndDate
		{
            get { return _zzrq; }
			set{ _zzrq = value;}
		}
		/// <summary>
		/// 年龄
		/// </summary>
        [DataMember]
        public string AgeGroup
		{
            get { return _nl; }
			set{ _nl = value;}
		}
		/// <summary>
		/// 天数
		/// </summary>
        [DataMember]
        public int DayCount
		{
            // DayCount is set on its own and is never computed from StartDate and EndDate, so the
            // two can disagree.
            get { return _ts; }
			set{ _ts = value;}
		}
		/// <summary>
		/// 饲养总人数
		/// </summary>
        [DataMember]
        public int TotalPeople
		{
            get { return _zrrs; }
			set{ _zrrs = value;}
		}
		/// <summary>
		/// 专品
		/// </summary>
        [DataMember]
        public string Picture
		{
            get { return _zp; }
			set{ _zp = value;}
		}
		/// <summary>
		/// ResidentCount0
		/// </summary>
        [DataMember]
        public decimal ResidentCount0
		{
            // The ResidentCount values are decimal rather than int, so they can hold fractional
            // amounts, and no setter rounds or limits them.
            get { return _rrs0; }
			set{ _rrs0 = value;}
		}
		/// <summary>
		/// ResidentCount5
		/// </summary>
        [DataMember]
        public decimal ResidentCount5
		{
            get { return _rrs5; }
			set{ _rrs5 = value;}
		}
		/// <summary>
		/// ResidentCount12
		/// </summary>
        [DataMember]
        public decimal ResidentCount12
		{
            get { return _rrs12; }
			set{ _rrs12 = value;}
		}
		/// <summary>
		/// ResidentCount23
		/// </summary>
        [DataMember]
        public decimal ResidentCount23
		{
            get { return _rrs23; }
			set{ _rrs23 = value;}
		}
		/// <summary>
		/// ResidentCount34
		/// </summary>
        [DataMember]
        public decimal ResidentCount34
		{
            get { return _rrs34; }
			set{ _rrs34 = value;}
		}
		/// <summary>
		/// ResidentCount45
		/// </summary>
        [DataMember]
        public decimal ResidentCount45
		{
            get { return _rrs45; }
			set{ _rrs45 = value;}
		}
		/// <summary>
		/// ResidentCount56
		/// </summary>
        [DataMember]
        public decimal ResidentCount56
		{
            get { return _rrs56; }
			set{ _rrs56 = value;}
		}
		/// <summary>
		/// ResidentCount67
		/// </summary>
        [DataMember]
        public decimal ResidentCount67
		{
            get { return _rrs67; }
			set{ _rrs67 = value;}
		}
		/// <summary>
		/// ResidentCount78
		/// </summary>
        [DataMember]
        public decimal ResidentCount78
		{
            get { return _rrs78; }
			set{ _rrs78 = value;}
		}
		/// <summary>
		/// ResidentCount89
		/// </summary>
        [DataMember]
        public decimal ResidentCount89
		{
            get { return _rrs89; }
			set{ _rrs89 = value;}
		}
		/// <summary>
		/// ResidentCount910
		/// </summary>
        [DataMember]
        public decimal ResidentCount910
		{
            get { return _rrs910; }
			set{ _rrs910 = value;}
		}
		/// <summary>
		/// ResidentCount1011
		/// </summary>
        [DataMember]
        public decimal ResidentCount1011
		{
            get { return _rrs1011; }
			set{ _rrs1011 = value;}
		}
		/// <summary>
		/// ResidentCount1112
		/// </summary>
        [DataMember]
        public decimal ResidentCount1112
		{
            get { return _rrs1112; }
			set{ _rrs1112 = value;}
		}
		/// <summary>
		/// ResidentCount1213
		/// </summary>
        [DataMember]
        public decimal ResidentCount1213
		{
            get { return _Rrs1213; }
			set{ _Rrs1213 = value;}
		}
		/// <summary>
		/// ResidentCount13
		/// </summary>
        [DataMember]
        public decimal ResidentCount13
		{
            get { return _rrs13; }
			set{ _rrs13 = value;}
		}
		/// <summary>
		/// ResidentCount16
		/// </summary>
        [DataMember]
        public decimal ResidentCount16
		{
            get { return _rrs16; }
			set{ _rrs16 = value;}
		}
		/// <summary>
		/// ResidentCount18
		/// </summary>
        [DataMember]
        public decimal ResidentCount18
		{
            get { return _rrs18; }
			set{ _rrs18 = value;}
		}
		/// <summary>
		/// ResidentCount450
		/// </summary>
        [DataMember]
        public decimal ResidentCount450
		{
            get { return _rrs450; }
			set{ _rrs450 = value;}
		}
		/// <summary>
		/// ResidentCount60
		/// </summary>
        [DataMember]
        public decimal ResidentCount60
		{
            get { return _rrs60; }
			set{ _rrs60 = value;}
		}
		/// <summary>
		/// ResidentCount20
		/// </summary>
        [DataMember]
        public decimal ResidentCount20
		{
            // None of the members sets an Order, so DataContractSerializer writes them in
            // alphabetical order, not declaration order. For example, ResidentCount20 follows
            // ResidentCount18 and comes before ResidentCount23.
            get { return _rrs20; }
			set{ _rrs20 = value;}
		}
		#endregion
        #endregion

	}
}
