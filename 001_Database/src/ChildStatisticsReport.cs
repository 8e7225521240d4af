/*
 * Carries one row of a statistics table as a serializable data object with no behavior of its own.
 * A row is keyed by user, event and region strings plus an ItemCategory string. These are followed
 * by numbered integer cells ItemNNTotal, ItemNNCount, ItemNNValue and ItemNNCode for NN from 00 to
 * 12, then four Subtotal cells. Every integer starts at
 * eroStandComm.DefaultValue.DefaultValueForInt and every string at string.Empty. Whatever fills
 * the row computes every figure, since no property here reads or updates another.
 */
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 胎停分月统计表（含外地迁入）
    /// </summary>
    [DataContract]
    public class ChildStatisticsReport
    {
        /// <summary>
        /// The empty constructor leaves the field initializers to set defaults. An instance created
        /// by DataContractSerializer skips both, so members missing from the payload come back as
        /// null strings or zero ints rather than the defaults declared here.
        /// </summary>
        public ChildStatisticsReport()
        { }

        #region Model
        /// <summary>
        /// UserId and EventId identify the row's owner and event. The class stores them as given
        /// and does not check them against any other value.
        /// </summary>
        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            // The setter stores the value as-is, so null can replace the string.Empty default here
            // and in the other string properties.
            set { _userId = value; }
            get { return _userId; }
        }
        private string _eventId = string.Empty;
        [DataMember]
        public string EventId
        {
            set { _eventId = value; }
            get { return _eventId; }
        }
        /// <summary>
        /// RegionId, RegionName and RegionReturnName are three independent strings. Neither name is
        /// derived from the id, so callers keep them consistent.
        /// </summary>
        private string _regionId = string.Empty;
        [DataMember]
        public string RegionId
        {
            set { _regionId = value; }
            get { return _regionId; }
        }
        private string _regionName = string.Empty;
        [DataMember]
        public string RegionName
        {
            set { _regionName = value; }
            get { return _regionName; }
        }
        private string _regionReturnName = string.Empty;
        [DataMember]
        public string RegionReturnName
        {
            set { _regionReturnName = value; }
            get { return _regionReturnName; }
        }
        /// <summary>
        /// ItemCategory is stored as given. Nothing in this class limits its values or changes how
        /// the numbered cells are read because of it.
        /// </summary>
        private string _itemCategory = string.Empty;
        [DataMember]
        public string ItemCategory
        {
            set { _itemCategory = value; }
            get { return _itemCategory; }
        }
        /// <summary>
        /// DefaultValue is named with its full namespace because this file imports only
        /// System.Runtime.Serialization. Its value is defined elsewhere, so a cell still holding it
        /// cannot be told apart from a cell explicitly set to the same number.
        /// </summary>
        private int _item00Total = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item00Total
        {
            set { _item00Total = value; }
            get { return _item00Total; }
        }
        private int _item01Total = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item01Total
        {
            set { _item01Total = value; }
            get { return _item01Total; }
        }
        private int _item02Total = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item02Total
        {
            set { _item02Total = value; }
            get { return _item02Total; }
        }
        private int _item03Total = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item03Total
        {
            set { _item03Total = value; }
            get { return _item03Total; }
        }
        private int _item04Total = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item04Total
        {
            set { _item04Total = value; }
            get { return _item04Total; }
        }
        private int _item05Total = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item05Total
        {
            set { _item05Total = value; }
            get { return _item05Total; }
        }
        private int _item06Total = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item06Total
        {
            set { _item06Total = value; }
            get { return _item06Total; }
        }
        private int _item07Total = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item07Total
        {
            set { _item07Total = value; }
            get { return _item07Total; }
        }
        private int _item08Total = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item08Total
        {
            set { _item08Total = value; }
            get { return _item08Total; }
        }
        private int _item09Total = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item09Total
        {
            set { _item09Total = value; }
            get { return _item09Total; }
        }
        private int _item10Total = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item10Total
        {
            set { _item10Total = value; }
            get { return _item10Total; }
        }
        private int _item11Total = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item11Total
        {
            set { _item11Total = value; }
            get { return _item11Total; }
        }
        /// <summary>
        /// Count, Value and Code are declared as a triple for each index. Each is an independent
        /// int with no link to the same index's Total. For example, setting Item00Count to 5
        /// changes neither Item00Total nor SubtotalCount.
        /// </summary>
        private int _item00Count = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item00Count
        {
            set { _item00Count = value; }
            get { return _item00Count; }
        }
        /// <summary>
        /// These cells are int, so any fractional figure must be rounded or scaled by the caller
        /// before assignment. The class does no arithmetic, so overflow or rounding can only arise
        /// where callers compute the numbers.
        /// </summary>
        private int _item00Value = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item00Value
        {
            set { _item00Value = value; }
            get { return _item00Value; }
        }
        /// <summary>
        /// Code cells are held as int rather than string. Any code with leading zeros or non-digit
        /// characters cannot be stored in them unchanged.
        /// </summary>
        private int _item00Code = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item00Code
        {
            set { _item00Code = value; }
            get { return _item00Code; }
        }
        private int _item01Count = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item01Count
        {
            set { _item01Count = value; }
            get { return _item01Count; }
        }
        private int _item01Value = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item01Value
        {
            set { _item01Value = value; }
            get { return _item01Value; }
        }
        private int _item01Code = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item01Code
        {
            set { _item01Code = value; }
            get { return _item01Code; }
        }
        private int _item02Count = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item02Count
        {
            set { _item02Count = value; }
            get { return _item02Count; }
        }
        private int _item02Value = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item02Value
        {
            set { _item02Value = value; }
            get { return _item02Value; }
        }
        private int _item02Code = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item02Code
        {
            set { _item02Code = value; }
            get { return _item02Code; }
        }
        private int _item03Count = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item03Count
        {
            set { _item03Count = value; }
            get { return _item03Count; }
        }
        private int _item03Value = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item03Value
        {
            set { _item03Value = value; }
            get { return _item03Value; }
        }
        private int _item03Code = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item03Code
        {
            set { _item03Code = value; }
            get { return _item03Code; }
        }
        private int _item04Count = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item04Count
        {
            set { _item04Count = value; }
            get { return _item04Count; }
        }
        private int _item04Value = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item04Value
        {
            set { _item04Value = value; }
            get { return _item04Value; }
        }
        private int _item04Code = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item04Code
        {
            set { _item04Code = value; }
            get { return _item04Code; }
        }
        private int _item05Count = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item05Count
        {
            set { _item05Count = value; }
            get { return _item05Count; }
        }
        private int _item05Value = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item05Value
        {
            set { _item05Value = value; }
            get { return _item05Value; }
        }
        private int _item05Code = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item05Code
        {
            set { _item05Code = value; }
            get { return _item05Code; }
        }
        private int _item06Count = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item06Count
        {
            set { _item06Count = value; }
            get { return _item06Count; }
        }
        private int _item06Value = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item06Value
        {
            set { _item06Value = value; }
            get { return _item06Value; }
        }
        private int _item06Code = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item06Code
        {
            set { _item06Code = value; }
            get { return _item06Code; }
        }
        private int _item07Count = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item07Count
        {
            set { _item07Count = value; }
            get { return _item07Count; }
        }
        private int _item07Value = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item07Value
        {
            set { _item07Value = value; }
            get { return _item07Value; }
        }
        private int _item07Code = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item07Code
        {
            set { _item07Code = value; }
            get { return _item07Code; }
        }
        private int _item08Count = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item08Count
        {
            set { _item08Count = value; }
            get { return _item08Count; }
        }
        private int _item08Value = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item08Value
        {
            set { _item08Value = value; }
            get { return _item08Value; }
        }
        private int _item08Code = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item08Code
        {
            set { _item08Code = value; }
            get { return _item08Code; }
        }
        private int _item09Count = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item09Count
        {
            set { _item09Count = value; }
            get { return _item09Count; }
        }
        private int _item09Value = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item09Value
        {
            set { _item09Value = value; }
            get { return _item09Value; }
        }
        private int _item09Code = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item09Code
        {
            set { _item09Code = value; }
            get { return _item09Code; }
        }
        private int _item10Count = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item10Count
        {
            set { _item10Count = value; }
            get { return _item10Count; }
        }
        private int _item10Value = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item10Value
        {
            set { _item10Value = value; }
            get { return _item10Value; }
        }
        private int _item10Code = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item10Code
        {
            set { _item10Code = value; }
            get { return _item10Code; }
        }
        private int _item11Count = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item11Count
        {
            set { _item11Count = value; }
            get { return _item11Count; }
        }
        private int _item11Value = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item11Value
        {
            set { _item11Value = value; }
            get { return _item11Value; }
        }
        private int _item11Code = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item11Code
        {
            set { _item11Code = value; }
            get { return _item11Code; }
        }
        /// <summary>
        /// Index 12 has the same Count, Value and Code triple as indices 00 to 11. It is the only
        /// index whose Total property is declared directly after its triple.
        /// </summary>
        private int _item12Count = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item12Count
        {
            set { _item12Count = value; }
            get { return _item12Count; }
        }
        private int _item12Value = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item12Value
        {
            set { _item12Value = value; }
            get { return _item12Value; }
        }
        private int _item12Code = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item12Code
        {
            set { _item12Code = value; }
            get { return _item12Code; }
        }
        private int _item12Total = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Item12Total
        {
            set { _item12Total = value; }
            get { return _item12Total; }
        }
        /// <summary>
        /// SubtotalAll, SubtotalCount, SubtotalValue and SubtotalCode are plain settable cells. The
        /// class neither sums the item cells into them nor checks them. For example, with
        /// Item00Count 3 and Item01Count 4, SubtotalCount stays at its default until a caller
        /// assigns 7.
        /// </summary>
        private int _subtotalAll = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SubtotalAll
        {
            set { _subtotalAll = value; }
            get { return _subtotalAll; }
        }
        private int _subtotalCount = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SubtotalCount
        {
            set { _subtotalCount = value; }
            get { return _subtotalCount; }
        }
        private int _subtotalValue = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SubtotalValue
        {
            set { _subtotalValue = value; }
            get { return _subtotalValue; }
        }
        private int _subtotalCode = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SubtotalCode
        {
            // Only members marked [DataMember] are serialized in a [DataContract] class. A new
            // cell added in this pattern without the attribute would be silently left out of the
            // serialized row.
            set { _subtotalCode = value; }
            get { return _subtotalCode; }
        }
        #endregion
    }
}
