/*
 * Holds one record keyed by a user id string. The record carries a head count and five measures.
 * Four are int counts and one is a decimal person-days figure, and each measure is kept for the
 * same twenty slot suffixes; a ssdcid string completes it. Each value sits in a private field
 * behind a plain get/set property marked DataMember, so DataContractSerializer reads and writes
 * the properties, not the fields, under their exact names. The class does no arithmetic,
 * validation or cross-checking, and nothing ties TotalPersons to the slot values.
 */
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// Opting in with DataContract means only members carrying DataMember are serialized. No Name
    /// or Namespace is given, so the contract name is the class name and its namespace derives from
    /// the CLR namespace Database. Renaming the class or moving it therefore changes what peers
    /// must send and expect.
    /// </summary>
    [DataContract]
    public class OperationIndicatorTemp
    {
        #region 字段定义
        /// <summary>
        /// The reference fields start as string.Empty only when the object is built with new.
        /// DataContractSerializer skips constructors and field initializers when reading, so a
        /// deserialized instance whose input lacks UserId holds null here rather than an empty
        /// string.
        /// </summary>
        private string _userId = string.Empty;
        /// <summary>
        /// No code here sums the slot counts into this field or compares it with them, so it can
        /// disagree with the per-slot values. Its starting value is whatever
        /// DefaultValue.DefaultValueForInt holds, and a deserialized object that lacks this member
        /// keeps 0 instead.
        /// </summary>
        private int _totalPersons = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// First of the NormalCount family. The same nineteen suffixes, in this order, repeat for
        /// CompositeCount, WaitCount, MessageCount and PersonDays. Suffix 1213 is declared for all
        /// five families further down, giving twenty slots per family and one hundred slot fields
        /// in all.
        /// </summary>
        private int _normalCountSlot0 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot5 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot12 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot23 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot34 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot45 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot56 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot67 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot78 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot89 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot910 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot1011 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot1112 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot13 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot16 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot18 = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Suffixes are literal parts of the member names, not indexes. _normalCountSlot450 and
        /// _normalCountSlot45 are separate fields, and nothing maps one suffix to another or orders
        /// them numerically.
        /// </summary>
        private int _normalCountSlot450 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot60 = DefaultValue.DefaultValueForInt;
        private int _normalCountSlot20 = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// CompositeCount mirrors NormalCount suffix for suffix. No array or lookup ties the
        /// families together, so a suffix added to one family must be added by hand to the other
        /// four to keep the grid complete.
        /// </summary>
        private int _compositeCountSlot0 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot5 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot12 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot23 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot34 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot45 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot56 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot67 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot78 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot89 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot910 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot1011 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot1112 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot13 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot16 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot18 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot450 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot60 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot20 = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Wait counts are plain int like the other counts. Values are stored exactly as set, so a
        /// negative number, or a count larger than TotalPersons, is kept without complaint.
        /// </summary>
        private int _waitCountSlot0 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot5 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot12 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot23 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot34 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot45 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot56 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot67 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot78 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot89 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot910 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot1011 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot1112 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot13 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot16 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot18 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot450 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot60 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot20 = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Message counts use the same twenty suffixes as the other int families. Each one is an
        /// independent int, so a caller summing a family must guard against overflow past
        /// int.MaxValue itself, because the class never totals anything.
        /// </summary>
        private int _messageCountSlot0 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot5 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot12 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot23 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot34 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot45 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot56 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot67 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot78 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot89 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot910 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot1011 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot1112 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot13 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot16 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot18 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot450 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot60 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot20 = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// PersonDays is the only decimal family, so fractional values such as 2.5 keep their exact
        /// base-10 value, unlike float or double. Its starting value comes from
        /// DefaultValue.DefaultValueForDecimal rather than the int default used by the counts.
        /// </summary>
        private decimal _personDaysSlot0 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot5 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot12 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot23 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot34 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot45 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot56 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot67 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot78 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot89 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot910 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot1011 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot1112 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot13 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot16 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot18 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot450 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot60 = DefaultValue.DefaultValueForDecimal;
        private decimal _personDaysSlot20 = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Suffix 1213 is declared here for all five families, after the others, instead of inside
        /// each family's run. Declaration order has no effect on the wire, because
        /// DataContractSerializer sorts members that have no Order setting by name. For example,
        /// that places NormalCountSlot1213 between NormalCountSlot12 and NormalCountSlot13.
        /// </summary>
        private decimal _personDaysSlot1213 = DefaultValue.DefaultValueForDecimal;
        private int _normalCountSlot1213 = DefaultValue.DefaultValueForInt;
        private int _compositeCountSlot1213 = DefaultValue.DefaultValueForInt;
        private int _waitCountSlot1213 = DefaultValue.DefaultValueForInt;
        private int _messageCountSlot1213 = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The serialized member name matches the property ssdcid exactly, and XML element names
        /// are case-sensitive. Changing its casing therefore changes the contract.
        /// </summary>
        private string _ssdcid = string.Empty;
        #endregion
        #region 构造函数
        /// <summary>
        /// The constructor is empty, so a new object's state comes only from the field initializers
        /// above. DataContractSerializer does not call it when reading, which is why deserialized
        /// fields can differ from these starting values.
        /// </summary>
        public OperationIndicatorTemp()
        {
        }
        #endregion
        #region 属性定义
        /// <summary>
        /// The setter takes any string, including null or empty, with no trimming or length check.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        /// <summary>
        /// DataMember defaults leave IsRequired false and EmitDefaultValue true. This member is
        /// written even when it is zero, and it may be absent on input without raising an error.
        /// </summary>
        [DataMember]
        public int TotalPersons
        {
            get { return _totalPersons; }
            set { _totalPersons = value; }
        }
        /// <summary>
        /// Each property simply exposes its field, with no change notification. Code holding this
        /// object sees updates only by reading the property again.
        /// </summary>
        [DataMember]
        public int NormalCountSlot0
        {
            get { return _normalCountSlot0; }
            set { _normalCountSlot0 = value; }
        }
        [DataMember]
        public int NormalCountSlot5
        {
            get { return _normalCountSlot5; }
            set { _normalCountSlot5 = value; }
        }
        [DataMember]
        public int NormalCountSlot12
        {
            get { return _normalCountSlot12; }
            set { _normalCountSlot12 = value; }
        }
        [DataMember]
        public int NormalCountSlot23
        {
            get { return _normalCountSlot23; }
            set { _normalCountSlot23 = value; }
        }
        [DataMember]
        public int NormalCountSlot34
        {
            get { return _normalCountSlot34; }
            set { _normalCountSlot34 = value; }
        }
        [DataMember]
        public int NormalCountSlot45
        {
            get { return _normalCountSlot45; }
            set { _normalCountSlot45 = value; }
        }
        [DataMember]
        public int NormalCountSlot56
        {
            get { return _normalCountSlot56; }
            set { _normalCountSlot56 = value; }
        }
        [DataMember]
        public int NormalCountSlot67
        {
            get { return _normalCountSlot67; }
            set { _normalCountSlot67 = value; }
        }
        [DataMember]
        public int NormalCountSlot78
        {
            get { return _normalCountSlot78; }
            set { _normalCountSlot78 = value; }
        }
        [DataMember]
        public int NormalCountSlot89
        {
            get { return _normalCountSlot89; }
            set { _normalCountSlot89 = value; }
        }
        [DataMember]
        public int NormalCountSlot910
        {
            get { return _normalCountSlot910; }
            set { _normalCountSlot910 = value; }
        }
        [DataMember]
        public int NormalCountSlot1011
        {
            get { return _normalCountSlot1011; }
            set { _normalCountSlot1011 = value; }
        }
        [DataMember]
        public int NormalCountSlot1112
        {
            get { return _normalCountSlot1112; }
            set { _normalCountSlot1112 = value; }
        }
        [DataMember]
        public int NormalCountSlot13
        {
            get { return _normalCountSlot13; }
            set { _normalCountSlot13 = value; }
        }
        [DataMember]
        public int NormalCountSlot16
        {
            get { return _normalCountSlot16; }
            set { _normalCountSlot16 = value; }
        }
        [DataMember]
        public int NormalCountSlot18
        {
            get { return _normalCountSlot18; }
            set { _normalCountSlot18 = value; }
        }
        [DataMember]
        public int NormalCountSlot450
        {
            get { return _normalCountSlot450; }
            set { _normalCountSlot450 = value; }
        }
        [DataMember]
        public int NormalCountSlot60
        {
            get { return _normalCountSlot60; }
            set { _normalCountSlot60 = value; }
        }
        [DataMember]
        public int NormalCountSlot20
        {
            get { return _normalCountSlot20; }
            set { _normalCountSlot20 = value; }
        }
        /// <summary>
        /// CompositeCount properties follow the same shape as the NormalCount ones. No DataMember
        /// Name pins the wire name, so renaming any of them breaks exchange with peers that still
        /// use the old name.
        /// </summary>
        [DataMember]
        public int CompositeCountSlot0
        {
            get { return _compositeCountSlot0; }
            set { _compositeCountSlot0 = value; }
        }
        [DataMember]
        public int CompositeCountSlot5
        {
            get { return _compositeCountSlot5; }
            set { _compositeCountSlot5 = value; }
        }
        [DataMember]
        public int CompositeCountSlot12
        {
            get { return _compositeCountSlot12; }
            set { _compositeCountSlot12 = value; }
        }
        [DataMember]
        public int CompositeCountSlot23
        {
            get { return _compositeCountSlot23; }
            set { _compositeCountSlot23 = value; }
        }
        [DataMember]
        public int CompositeCountSlot34
        {
            get { return _compositeCountSlot34; }
            set { _compositeCountSlot34 = value; }
        }
        [DataMember]
        public int CompositeCountSlot45
        {
            get { return _compositeCountSlot45; }
            set { _compositeCountSlot45 = value; }
        }
        [DataMember]
        public int CompositeCountSlot56
        {
            get { return _compositeCountSlot56; }
            set { _compositeCountSlot56 = value; }
        }
        [DataMember]
        public int CompositeCountSlot67
        {
            get { return _compositeCountSlot67; }
            set { _compositeCountSlot67 = value; }
        }
        [DataMember]
        public int CompositeCountSlot78
        {
            get { return _compositeCountSlot78; }
            set { _compositeCountSlot78 = value; }
        }
        [DataMember]
        public int CompositeCountSlot89
        {
            get { return _compositeCountSlot89; }
            set { _compositeCountSlot89 = value; }
        }
        [DataMember]
        public int CompositeCountSlot910
        {
            get { return _compositeCountSlot910; }
            set { _compositeCountSlot910 = value; }
        }
        [DataMember]
        public int CompositeCountSlot1011
        {
            get { return _compositeCountSlot1011; }
            set { _compositeCountSlot1011 = value; }
        }
        [DataMember]
        public int CompositeCountSlot1112
        {
            get { return _compositeCountSlot1112; }
            set { _compositeCountSlot1112 = value; }
        }
        [DataMember]
        public int CompositeCountSlot13
        {
            get { return _compositeCountSlot13; }
            set { _compositeCountSlot13 = value; }
        }
        [DataMember]
        public int CompositeCountSlot16
        {
            get { return _compositeCountSlot16; }
            set { _compositeCountSlot16 = value; }
        }
        [DataMember]
        public int CompositeCountSlot18
        {
            get { return _compositeCountSlot18; }
            set { _compositeCountSlot18 = value; }
        }
        [DataMember]
        public int CompositeCountSlot450
        {
            get { return _compositeCountSlot450; }
            set { _compositeCountSlot450 = value; }
        }
        [DataMember]
        public int CompositeCountSlot60
        {
            get { return _compositeCountSlot60; }
            set { _compositeCountSlot60 = value; }
        }
        [DataMember]
        public int CompositeCountSlot20
        {
            get { return _compositeCountSlot20; }
            set { _compositeCountSlot20 = value; }
        }
        /// <summary>
        /// On the wire, members appear in ordinal name order, for example WaitCountSlot0,
        /// WaitCountSlot1011, WaitCountSlot1112, WaitCountSlot12. DataContractSerializer expects
        /// XML elements in that sorted order, and a member arriving out of place is not matched, so
        /// its field keeps 0.
        /// </summary>
        [DataMember]
        public int WaitCountSlot0
        {
            get { return _waitCountSlot0; }
            set { _waitCountSlot0 = value; }
        }
        [DataMember]
        public int WaitCountSlot5
        {
            get { return _waitCountSlot5; }
            set { _waitCountSlot5 = value; }
        }
        [DataMember]
        public int WaitCountSlot12
        {
            get { return _waitCountSlot12; }
            set { _waitCountSlot12 = value; }
        }
        [DataMember]
        public int WaitCountSlot23
        {
            get { return _waitCountSlot23; }
            set { _waitCountSlot23 = value; }
        }
        [DataMember]
        public int WaitCountSlot34
        {
            get { return _waitCountSlot34; }
            set { _waitCountSlot34 = value; }
        }
        [DataMember]
        public int WaitCountSlot45
        {
            get { return _waitCountSlot45; }
            set { _waitCountSlot45 = value; }
        }
        [DataMember]
        public int WaitCountSlot56
        {
            get { return _waitCountSlot56; }
            set { _waitCountSlot56 = value; }
        }
        [DataMember]
        public int WaitCountSlot67
        {
            get { return _waitCountSlot67; }
            set { _waitCountSlot67 = value; }
        }
        [DataMember]
        public int WaitCountSlot78
        {
            get { return _waitCountSlot78; }
            set { _waitCountSlot78 = value; }
        }
        [DataMember]
        public int WaitCountSlot89
        {
            get { return _waitCountSlot89; }
            set { _waitCountSlot89 = value; }
        }
        [DataMember]
        public int WaitCountSlot910
        {
            get { return _waitCountSlot910; }
            set { _waitCountSlot910 = value; }
        }
        [DataMember]
        public int WaitCountSlot1011
        {
            get { return _waitCountSlot1011; }
            set { _waitCountSlot1011 = value; }
        }
        [DataMember]
        public int WaitCountSlot1112
        {
            get { return _waitCountSlot1112; }
            set { _waitCountSlot1112 = value; }
        }
        [DataMember]
        public int WaitCountSlot13
        {
            get { return _waitCountSlot13; }
            set { _waitCountSlot13 = value; }
        }
        [DataMember]
        public int WaitCountSlot16
        {
            get { return _waitCountSlot16; }
            set { _waitCountSlot16 = value; }
        }
        [DataMember]
        public int WaitCountSlot18
        {
            get { return _waitCountSlot18; }
            set { _waitCountSlot18 = value; }
        }
        [DataMember]
        public int WaitCountSlot450
        {
            get { return _waitCountSlot450; }
            set { _waitCountSlot450 = value; }
        }
        [DataMember]
        public int WaitCountSlot60
        {
            get { return _waitCountSlot60; }
            set { _waitCountSlot60 = value; }
        }
        [DataMember]
        public int WaitCountSlot20
        {
            get { return _waitCountSlot20; }
            set { _waitCountSlot20 = value; }
        }
        /// <summary>
        /// Like every setter here, this one has no range check. A caller that stores -1 gets -1
        /// back, and the serializer writes it unchanged.
        /// </summary>
        [DataMember]
        public int MessageCountSlot0
        {
            get { return _messageCountSlot0; }
            set { _messageCountSlot0 = value; }
        }
        [DataMember]
        public int MessageCountSlot5
        {
            get { return _messageCountSlot5; }
            set { _messageCountSlot5 = value; }
        }
        [DataMember]
        public int MessageCountSlot12
        {
            get { return _messageCountSlot12; }
            set { _messageCountSlot12 = value; }
        }
        [DataMember]
        public int MessageCountSlot23
        {
            get { return _messageCountSlot23; }
            set { _messageCountSlot23 = value; }
        }
        [DataMember]
        public int MessageCountSlot34
        {
            get { return _messageCountSlot34; }
            set { _messageCountSlot34 = value; }
        }
        [DataMember]
        public int MessageCountSlot45
        {
            get { return _messageCountSlot45; }
            set { _messageCountSlot45 = value; }
        }
        [DataMember]
        public int MessageCountSlot56
        {
            get { return _messageCountSlot56; }
            set { _messageCountSlot56 = value; }
        }
        [DataMember]
        public int MessageCountSlot67
        {
            get { return _messageCountSlot67; }
            set { _messageCountSlot67 = value; }
        }
        [DataMember]
        public int MessageCountSlot78
        {
            get { return _messageCountSlot78; }
            set { _messageCountSlot78 = value; }
        }
        [DataMember]
        public int MessageCountSlot89
        {
            get { return _messageCountSlot89; }
            set { _messageCountSlot89 = value; }
        }
        [DataMember]
        public int MessageCountSlot910
        {
            get { return _messageCountSlot910; }
            set { _messageCountSlot910 = value; }
        }
        [DataMember]
        public int MessageCountSlot1011
        {
            get { return _messageCountSlot1011; }
            set { _messageCountSlot1011 = value; }
        }
        [DataMember]
        public int MessageCountSlot1112
        {
            get { return _messageCountSlot1112; }
            set { _messageCountSlot1112 = value; }
        }
        [DataMember]
        public int MessageCountSlot13
        {
            get { return _messageCountSlot13; }
            set { _messageCountSlot13 = value; }
        }
        [DataMember]
        public int MessageCountSlot16
        {
            get { return _messageCountSlot16; }
            set { _messageCountSlot16 = value; }
        }
        [DataMember]
        public int MessageCountSlot18
        {
            get { return _messageCountSlot18; }
            set { _messageCountSlot18 = value; }
        }
        [DataMember]
        public int MessageCountSlot450
        {
            get { return _messageCountSlot450; }
            set { _messageCountSlot450 = value; }
        }
        [DataMember]
        public int MessageCountSlot60
        {
            get { return _messageCountSlot60; }
            set { _messageCountSlot60 = value; }
        }
        [DataMember]
        public int MessageCountSlot20
        {
            get { return _messageCountSlot20; }
            set { _messageCountSlot20 = value; }
        }
        /// <summary>
        /// Decimal values are serialized as xs:decimal text, so precision survives a round trip;
        /// setting 1.25 reads back as 1.25.
        /// </summary>
        [DataMember]
        public decimal PersonDaysSlot0
        {
            get { return _personDaysSlot0; }
            set { _personDaysSlot0 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot5
        {
            get { return _personDaysSlot5; }
            set { _personDaysSlot5 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot12
        {
            get { return _personDaysSlot12; }
            set { _personDaysSlot12 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot23
        {
            get { return _personDaysSlot23; }
            set { _personDaysSlot23 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot34
        {
            get { return _personDaysSlot34; }
            set { _personDaysSlot34 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot45
        {
            get { return _personDaysSlot45; }
            set { _personDaysSlot45 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot56
        {
            get { return _personDaysSlot56; }
            set { _personDaysSlot56 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot67
        {
            get { return _personDaysSlot67; }
            set { _personDaysSlot67 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot78
        {
            get { return _personDaysSlot78; }
            set { _personDaysSlot78 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot89
        {
            get { return _personDaysSlot89; }
            set { _personDaysSlot89 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot910
        {
            get { return _personDaysSlot910; }
            set { _personDaysSlot910 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot1011
        {
            get { return _personDaysSlot1011; }
            set { _personDaysSlot1011 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot1112
        {
            get { return _personDaysSlot1112; }
            set { _personDaysSlot1112 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot13
        {
            get { return _personDaysSlot13; }
            set { _personDaysSlot13 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot16
        {
            get { return _personDaysSlot16; }
            set { _personDaysSlot16 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot18
        {
            get { return _personDaysSlot18; }
            set { _personDaysSlot18 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot450
        {
            get { return _personDaysSlot450; }
            set { _personDaysSlot450 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot60
        {
            get { return _personDaysSlot60; }
            set { _personDaysSlot60 = value; }
        }
        [DataMember]
        public decimal PersonDaysSlot20
        {
            get { return _personDaysSlot20; }
            set { _personDaysSlot20 = value; }
        }
        /// <summary>
        /// The 1213 properties sit at the end, grouped by suffix rather than by family. They behave
        /// exactly like the other slots of their families.
        /// </summary>
        [DataMember]
        public decimal PersonDaysSlot1213
        {
            get { return _personDaysSlot1213; }
            set { _personDaysSlot1213 = value; }
        }
        [DataMember]
        public int NormalCountSlot1213
        {
            get { return _normalCountSlot1213; }
            set { _normalCountSlot1213 = value; }
        }
        [DataMember]
        public int CompositeCountSlot1213
        {
            get { return _compositeCountSlot1213; }
            set { _compositeCountSlot1213 = value; }
        }
        [DataMember]
        public int WaitCountSlot1213
        {
            get { return _waitCountSlot1213; }
            set { _waitCountSlot1213 = value; }
        }
        [DataMember]
        public int MessageCountSlot1213
        {
            get { return _messageCountSlot1213; }
            set { _messageCountSlot1213 = value; }
        }
        /// <summary>
        /// This is the only property not in Pascal case, and it is still a DataMember. Its
        /// lower-case name sorts after every upper-case name under ordinal comparison, so it is
        /// written last.
        /// </summary>
        [DataMember]
        public string ssdcid
        {
            get { return _ssdcid; }
            set { _ssdcid = value; }
        }
        #endregion
    }
}
