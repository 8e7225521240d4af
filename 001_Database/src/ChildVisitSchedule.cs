/*
 * Stores a child's follow-up schedule as a serializable data object. It holds user, data and
 * archive IDs, a byte start type, and 18 date slots that run from a three-day visit through
 * monthly visits to eleven months, then one year, 15, 18, 24, 30 and 36 months. It also holds a
 * status byte and a last-modified time. Each slot is its own field behind its own property, and
 * the class never calculates one date from another or from the start type, so whoever sets the
 * schedule is responsible for filling it consistently.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only the [DataMember] properties are serialized, each under its property name, so all 18
    /// visit dates travel as separate members rather than as a list.
    /// </summary>
    [DataContractAttribute]
    public class ChildVisitSchedule
    {
        #region 属性集合
        /// <summary>
        /// IDs start empty instead of null, and setters store whatever is passed, null included.
        /// </summary>
        private string _yhid = "";//用户ID
        private string _sjid = "";//数据ID
        private string _daid = "";//档案ID
        /// <summary>
        /// The start type is a bare byte; no code here reads it to shift or fill in the visit
        /// dates.
        /// </summary>
        private byte _kszysj = DefaultValue.DefaultValueForByte;//开始类型
        /// <summary>
        /// Every visit date starts at DefaultValue.DefaultValueForNullDate, so an untouched slot
        /// can be recognised only by comparing it with that constant.
        /// </summary>
        private DateTime _szjzysj = DefaultValue.DefaultValueForNullDate;//三天随访日期
        /// <summary>
        /// Dates are not ordered or checked against each other; a one-month date set before the
        /// three-day date is kept as given.
        /// </summary>
        private DateTime _zyzysj = DefaultValue.DefaultValueForNullDate;//一月随访日期
        private DateTime _zezysj = DefaultValue.DefaultValueForNullDate;//二月随访日期
        private DateTime _zszysj = DefaultValue.DefaultValueForNullDate;//三月随访日期
        private DateTime _zsizysj = DefaultValue.DefaultValueForNullDate;//四月随访日期
        private DateTime _zwzysj = DefaultValue.DefaultValueForNullDate;//五月随访日期
        private DateTime _zlzysj = DefaultValue.DefaultValueForNullDate;//六月随访日期
        private DateTime _zqzysj = DefaultValue.DefaultValueForNullDate;//七月随访日期
        private DateTime _zbzysj = DefaultValue.DefaultValueForNullDate;//八月随访日期
        private DateTime _xzjzysj = DefaultValue.DefaultValueForNullDate;//九月随访日期
        private DateTime _yyzysj = DefaultValue.DefaultValueForNullDate;//十月随访日期
        private DateTime _yezysj = DefaultValue.DefaultValueForNullDate;//十一月随访日期
        /// <summary>
        /// After the eleven-month slot the steps widen to one year, then 15, 18, 24, 30 and 36
        /// months: six slots with gaps of three or six months.
        /// </summary>
        private DateTime _yszysj = DefaultValue.DefaultValueForNullDate;//一岁随访日期
        private DateTime _ysizysj = DefaultValue.DefaultValueForNullDate;//十五月随访日期
        private DateTime _ywzysj = DefaultValue.DefaultValueForNullDate;//十八月随访日期
        private DateTime _ylzysj = DefaultValue.DefaultValueForNullDate;//二十四月随访日期
        private DateTime _yqzysj = DefaultValue.DefaultValueForNullDate;//三十月随访日期
        private DateTime _ybzysj = DefaultValue.DefaultValueForNullDate;//三十六月随访日期
        /// <summary>
        /// The status byte is independent of the dates; setting it does not clear or lock any slot.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;//状态
        /// <summary>
        /// Not refreshed when a visit date changes; only an explicit assignment to last_modified
        /// moves it.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; //最后修改日期
        #endregion

        #region 构造函数
        /// <summary>
        /// 构造函数
        /// </summary>
        public ChildVisitSchedule()
        {
        }
        #endregion

        #region 公共方法
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember]
        public string UserId
        {
            get
            {
                return _yhid;
            }
            // UserId, RecordId and ArchiveId are independent strings, and no check ties them to a
            // stored archive.
            set
            {
                _yhid = value;
            }
        }
        /// <summary>
        /// 数据ID
        /// </summary>
        [DataMember]
        public string RecordId
        {
            get
            {
                return _sjid;
            }
            set
            {
                _sjid = value;
            }
        }
        /// <summary>
        /// 档案ID
        /// </summary>
        [DataMember]
        public string ArchiveId
        {
            get
            {
                return _daid;
            }
            set
            {
                _daid = value;
            }
        }
        /// <summary>
        /// 开始类型
        /// </summary>
        [DataMember]
        public byte ScheduleStartType
        {
            get
            {
                return _kszysj;
            }
            // Any byte value from 0 to 255 is accepted; there is no list of valid start types
            // here.
            set
            {
                _kszysj = value;
            }
        }
        /// <summary>
        /// 三天随访日期
        /// </summary>
        [DataMember]
        public DateTime ThreeDayVisitDate
        {
            get
            {
                return _szjzysj;
            }
            // Direct assignment: setting this slot leaves the other 17 visit dates unchanged.
            set
            {
                _szjzysj = value;
            }
        }
        /// <summary>
        /// 一月随访日期
        /// </summary>
        [DataMember]
        public DateTime OneMonthVisitDate
        {
            get
            {
                return _zyzysj;
            }
            // The one-month date is not derived from the three-day date or from any birth time; it
            // is whatever was last assigned.
            set
            {
                _zyzysj = value;
            }
        }
        /// <summary>
        /// 二月随访日期
        /// </summary>
        [DataMember]
        public DateTime TwoMonthVisitDate
        {
            get
            {
                return _zezysj;
            }
            set
            {
                _zezysj = value;
            }
        }
        /// <summary>
        /// 三月随访日期
        /// </summary>
        [DataMember]
        public DateTime ThreeMonthVisitDate
        {
            get
            {
                return _zszysj;
            }
            set
            {
                _zszysj = value;
            }
        }
        /// <summary>
        /// 四月随访日期
        /// </summary>
        [DataMember]
        public DateTime FourMonthVisitDate
        {
            get
            {
                return _zsizysj;
            }
            set
            {
                _zsizysj = value;
            }
        }
        /// <summary>
        /// 五月随访日期
        /// </summary>
        [DataMember]
        public DateTime FiveMonthVisitDate
        {
            get
            {
                return _zwzysj;
            }
            set
            {
                _zwzysj = value;
            }
        }
        /// <summary>
        /// 六月随访日期
        /// </summary>
        [DataMember]
        public DateTime SixMonthVisitDate
        {
            get
            {
                return _zlzysj;
            }
            set
            {
                _zlzysj = value;
            }
        }
        /// <summary>
        /// 七月随访日期
        /// </summary>
        [DataMember]
        public DateTime SevenMonthVisitDate
        {
            get
            {
                return _zqzysj;
            }
            set
            {
                _zqzysj = value;
            }
        }
        /// <summary>
        /// 八月随访日期
        /// </summary>
        [DataMember]
        public DateTime EightMonthVisitDate
        {
            get
            {
                return _zbzysj;
            }
            set
            {
                _zbzysj = value;
            }
        }
        /// <summary>
        /// 九月随访日期
        /// </summary>
        [DataMember]
        public DateTime NineMonthVisitDate
        {
            get
            {
                return _xzjzysj;
            }
            // Any DateTime is accepted, including one earlier than the eight-month date.
            set
            {
                _xzjzysj = value;
            }
        }
        /// <summary>
        /// 十月随访日期
        /// </summary>
        [DataMember]
        public DateTime TenMonthVisitDate
        {
            get
            {
                return _yyzysj;
            }
            // Assigning DefaultValue.DefaultValueForNullDate back returns a slot to its initial
            // unset state.
            set
            {
                _yyzysj = value;
            }
        }
        /// <summary>
        /// 十一月随访日期
        /// </summary>
        [DataMember]
        public DateTime ElevenMonthVisitDate
        {
            get
            {
                return _yezysj;
            }
            set
            {
                _yezysj = value;
            }
        }
        /// <summary>
        /// 一岁随访日期
        /// </summary>
        [DataMember]
        public DateTime OneYearVisitDate
        {
            // There is no separate twelve-month slot; the one-year date fills that position in the
            // sequence.
            get
            {
                return _yszysj;
            }
            set
            {
                _yszysj = value;
            }
        }
        /// <summary>
        /// 十五月随访日期
        /// </summary>
        [DataMember]
        public DateTime FifteenMonthVisitDate
        {
            get
            {
                return _ysizysj;
            }
            // The 15-month slot follows one year by three months in name only; no date arithmetic
            // enforces the gap.
            set
            {
                _ysizysj = value;
            }
        }
        /// <summary>
        /// 十八月随访日期
        /// </summary>
        [DataMember]
        public DateTime EighteenMonthVisitDate
        {
            get
            {
                return _ywzysj;
            }
            set
            {
                _ywzysj = value;
            }
        }
        /// <summary>
        /// 二十四月随访日期
        /// </summary>
        [DataMember]
        public DateTime TwentyFourMonthVisitDate
        {
            get
            {
                return _ylzysj;
            }
            // Setting the 24-month date does not move the 18- or 30-month dates; each is kept as
            // given.
            set
            {
                _ylzysj = value;
            }
        }
        /// <summary>
        /// 三十月随访日期
        /// </summary>
        [DataMember]
        public DateTime ThirtyMonthVisitDate
        {
            get
            {
                return _yqzysj;
            }
            set
            {
                _yqzysj = value;
            }
        }
        /// <summary>
        /// 三十六月随访日期
        /// </summary>
        [DataMember]
        public DateTime ThirtySixMonthVisitDate
        {
            get
            {
                return _ybzysj;
            }
            // This is the last slot; the class holds no dates beyond 36 months.
            set
            {
                _ybzysj = value;
            }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public byte Status
        {
            get
            {
                return _zt;
            }
            // Plain assignment; no status value triggers any change to the schedule.
            set
            {
                _zt = value;
            }
        }
        /// <summary>
        /// 最后修改日期
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            // A caller-supplied timestamp, stored without any comparison to the visit dates.
            set
            {
                _last_modified = value;
            }
        }
        #endregion
    }
}
