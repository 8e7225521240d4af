/*
 * Holds one record of a sheet as private fields, each exposed through a public property marked
 * [DataMember] so that DataContractSerializer can carry it. Every getter returns its field and
 * every setter stores the value unchanged, so the class has no validation, no derived values and
 * no link between members. Fields start from string.Empty or from constants in eroStandComm's
 * DefaultValue, so a freshly constructed object reports those placeholders rather than null, zero
 * or DateTime.MinValue. The integer counters fall into groups, each with a total property and
 * several item properties, but the class never adds or compares them.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;
    using System.ComponentModel;
    using eroStandComm;

    /// <summary>
    /// With no Name or Namespace given, the contract takes the class name and a namespace derived
    /// from the CLR namespace Database, so renaming or moving the class changes what peers expect
    /// in serialized data.
    /// </summary>
    [DataContract()]
    public class ValuationSheetDg
    {
        /// <summary>
        /// Only the properties carry [DataMember], and the serializer reads and writes through
        /// them, so these private field names never appear in the serialized form.
        /// </summary>
        private string _yhid = string.Empty;

        private string _dgid = string.Empty;

        private string _ckid = string.Empty;

        private string _grid = string.Empty;

        private string _pgid = string.Empty;

        /// <summary>
        /// Dates start at DefaultValue.DefaultValueForNullDate rather than DateTime.MinValue, so
        /// code that tests whether a date was ever set has to compare against that same constant.
        /// </summary>
        private DateTime _dg_pgrq = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Integer fields are seeded with DefaultValue.DefaultValueForInt, so an unset count reads
        /// back as that constant, not necessarily as zero.
        /// </summary>
        private int _dg_pgzf = DefaultValue.DefaultValueForInt;

        /// <summary>
        /// The AssessmentUnitPrice value is kept as a string; the class accepts any text and never
        /// parses it as a number.
        /// </summary>
        private string _dg_pgdj = string.Empty;

        private string _dg_pgys = string.Empty;

        private string _dg_pgysid = string.Empty;

        /// <summary>
        /// First counter group: one total and seven item fields, all independent ints, so setting
        /// an item leaves the total unchanged.
        /// </summary>
        private int _dg_I = DefaultValue.DefaultValueForInt;

        private int _dg_I_qgcg = DefaultValue.DefaultValueForInt;

        private int _dg_I_qgqktg = DefaultValue.DefaultValueForInt;

        private int _dg_I_tg = DefaultValue.DefaultValueForInt;

        private int _dg_I_nsylg = DefaultValue.DefaultValueForInt;

        private int _dg_I_xqylg = DefaultValue.DefaultValueForInt;

        private int _dg_I_bdg = DefaultValue.DefaultValueForInt;

        private int _dg_I_txg = DefaultValue.DefaultValueForInt;

        /// <summary>
        /// Second group: one total and four items, with no arithmetic between them.
        /// </summary>
        private int _dg_II = DefaultValue.DefaultValueForInt;

        private int _dg_II_sqelg = DefaultValue.DefaultValueForInt;

        private int _dg_II_zlg = DefaultValue.DefaultValueForInt;

        private int _dg_II_fqylg = DefaultValue.DefaultValueForInt;

        private int _dg_II_sjmg = DefaultValue.DefaultValueForInt;

        /// <summary>
        /// Third group: again one total plus four items, each stored separately.
        /// </summary>
        private int _dg_III = DefaultValue.DefaultValueForInt;

        private int _dg_III_dng = DefaultValue.DefaultValueForInt;

        private int _dg_III_tgz = DefaultValue.DefaultValueForInt;

        private int _dg_III_wg = DefaultValue.DefaultValueForInt;

        private int _dg_III_yqg = DefaultValue.DefaultValueForInt;

        /// <summary>
        /// Budget group: one total and two items.
        /// </summary>
        private int _dg_ys = DefaultValue.DefaultValueForInt;

        private int _dg_ys_fz = DefaultValue.DefaultValueForInt;

        private int _dg_ys_bq = DefaultValue.DefaultValueForInt;

        /// <summary>
        /// Other group: one total and three items.
        /// </summary>
        private int _dg_qt = DefaultValue.DefaultValueForInt;

        private int _dg_qt_ye = DefaultValue.DefaultValueForInt;

        private int _dg_qt_bph = DefaultValue.DefaultValueForInt;

        private int _dg_qt_zxbg = DefaultValue.DefaultValueForInt;

        private string _dg_yfxg = string.Empty;

        private DateTime _dg_pgrq_xc = DefaultValue.DefaultValueForNullDate;

        private string _bzsm = string.Empty;

        private string _dwid = string.Empty;

        /// <summary>
        /// Status is a single byte, so it holds 0 to 255; assigning an int needs an explicit cast,
        /// which in the default unchecked context wraps out-of-range values (300 becomes 44).
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;

        /// <summary>
        /// Nothing in this class refreshes this timestamp when another property changes, so whoever
        /// edits a record has to set it.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The empty constructor is what runs the field initializers above. DataContractSerializer
        /// does not call it when deserializing, so a member absent from incoming data keeps its CLR
        /// default (null string, 0, DateTime.MinValue) instead of the DefaultValue constants.
        /// </summary>
        public ValuationSheetDg()
        {
        }

        /// <summary>
        /// Setters accept null, which replaces the string.Empty default, so readers of any string
        /// property cannot assume a non-null value.
        /// </summary>
        [DataMember()]
        public string UserId
        {
            get
            {
                return this._yhid;
            }
            set
            {
                this._yhid = value;
            }
        }

        [DataMember()]
        public string ValuationId
        {
            get
            {
                return this._dgid;
            }
            set
            {
                this._dgid = value;
            }
        }

        [DataMember()]
        public string CheckId
        {
            get
            {
                return this._ckid;
            }
            set
            {
                this._ckid = value;
            }
        }

        [DataMember()]
        public string GroupId
        {
            get
            {
                return this._grid;
            }
            set
            {
                this._grid = value;
            }
        }

        [DataMember()]
        public string AssessmentId
        {
            get
            {
                return this._pgid;
            }
            set
            {
                this._pgid = value;
            }
        }

        /// <summary>
        /// The date is stored exactly as given, including its DateTimeKind; the class does no
        /// time-zone conversion.
        /// </summary>
        [DataMember()]
        public System.DateTime AssessmentDate
        {
            get
            {
                return this._dg_pgrq;
            }
            set
            {
                this._dg_pgrq = value;
            }
        }

        /// <summary>
        /// A plain int stored as assigned; the class neither computes it from the counters nor
        /// limits its range.
        /// </summary>
        [DataMember()]
        public int AssessmentScore
        {
            get
            {
                return this._dg_pgzf;
            }
            set
            {
                this._dg_pgzf = value;
            }
        }

        [DataMember()]
        public string AssessmentUnitPrice
        {
            get
            {
                return this._dg_pgdj;
            }
            set
            {
                this._dg_pgdj = value;
            }
        }

        /// <summary>
        /// dg_pgys and dg_pgysid keep field-style names as property names, and these become the
        /// serialized element names, so renaming them changes the contract and breaks existing
        /// data.
        /// </summary>
        [DataMember()]
        public string dg_pgys
        {
            get
            {
                return this._dg_pgys;
            }
            set
            {
                this._dg_pgys = value;
            }
        }

        [DataMember()]
        public string dg_pgysid
        {
            get
            {
                return this._dg_pgysid;
            }
            set
            {
                this._dg_pgysid = value;
            }
        }

        /// <summary>
        /// CategoryITotal is independent storage: setting CategoryIQgcg to 2 and CategoryITg to 3
        /// leaves it at its prior value rather than making it 5.
        /// </summary>
        [DataMember()]
        public int CategoryITotal
        {
            get
            {
                return this._dg_I;
            }
            set
            {
                this._dg_I = value;
            }
        }

        [DataMember()]
        public int CategoryIQgcg
        {
            get
            {
                return this._dg_I_qgcg;
            }
            set
            {
                this._dg_I_qgcg = value;
            }
        }

        [DataMember()]
        public int CategoryIQgqktg
        {
            get
            {
                return this._dg_I_qgqktg;
            }
            set
            {
                this._dg_I_qgqktg = value;
            }
        }

        [DataMember()]
        public int CategoryITg
        {
            get
            {
                return this._dg_I_tg;
            }
            set
            {
                this._dg_I_tg = value;
            }
        }

        [DataMember()]
        public int CategoryINsylg
        {
            get
            {
                return this._dg_I_nsylg;
            }
            set
            {
                this._dg_I_nsylg = value;
            }
        }

        [DataMember()]
        public int CategoryIXqylg
        {
            get
            {
                return this._dg_I_xqylg;
            }
            set
            {
                this._dg_I_xqylg = value;
            }
        }

        [DataMember()]
        public int CategoryIBdg
        {
            get
            {
                return this._dg_I_bdg;
            }
            set
            {
                this._dg_I_bdg = value;
            }
        }

        [DataMember()]
        public int CategoryITxg
        {
            get
            {
                return this._dg_I_txg;
            }
            set
            {
                this._dg_I_txg = value;
            }
        }

        [DataMember()]
        public int CategoryIITotal
        {
            get
            {
                return this._dg_II;
            }
            set
            {
                this._dg_II = value;
            }
        }

        [DataMember()]
        public int CategoryIISqelg
        {
            get
            {
                return this._dg_II_sqelg;
            }
            set
            {
                this._dg_II_sqelg = value;
            }
        }

        [DataMember()]
        public int CategoryIIZlg
        {
            get
            {
                return this._dg_II_zlg;
            }
            set
            {
                this._dg_II_zlg = value;
            }
        }

        [DataMember()]
        public int CategoryIIFqylg
        {
            get
            {
                return this._dg_II_fqylg;
            }
            set
            {
                this._dg_II_fqylg = value;
            }
        }

        [DataMember()]
        public int CategoryIISjmg
        {
            get
            {
                return this._dg_II_sjmg;
            }
            set
            {
                this._dg_II_sjmg = value;
            }
        }

        [DataMember()]
        public int CategoryIIITotal
        {
            get
            {
                return this._dg_III;
            }
            set
            {
                this._dg_III = value;
            }
        }

        [DataMember()]
        public int CategoryIIIDng
        {
            get
            {
                return this._dg_III_dng;
            }
            set
            {
                this._dg_III_dng = value;
            }
        }

        [DataMember()]
        public int CategoryIIITgz
        {
            get
            {
                return this._dg_III_tgz;
            }
            set
            {
                this._dg_III_tgz = value;
            }
        }

        [DataMember()]
        public int CategoryIIIWg
        {
            get
            {
                return this._dg_III_wg;
            }
            set
            {
                this._dg_III_wg = value;
            }
        }

        [DataMember()]
        public int CategoryIIIYqg
        {
            get
            {
                return this._dg_III_yqg;
            }
            set
            {
                this._dg_III_yqg = value;
            }
        }

        /// <summary>
        /// BudgetTotal and its two items follow the same pattern; the class does not enforce that
        /// the total matches the items.
        /// </summary>
        [DataMember()]
        public int BudgetTotal
        {
            get
            {
                return this._dg_ys;
            }
            set
            {
                this._dg_ys = value;
            }
        }

        [DataMember()]
        public int BudgetFz
        {
            get
            {
                return this._dg_ys_fz;
            }
            set
            {
                this._dg_ys_fz = value;
            }
        }

        [DataMember()]
        public int BudgetBq
        {
            get
            {
                return this._dg_ys_bq;
            }
            set
            {
                this._dg_ys_bq = value;
            }
        }

        [DataMember()]
        public int OtherTotal
        {
            get
            {
                return this._dg_qt;
            }
            set
            {
                this._dg_qt = value;
            }
        }

        [DataMember()]
        public int OtherYe
        {
            get
            {
                return this._dg_qt_ye;
            }
            set
            {
                this._dg_qt_ye = value;
            }
        }

        [DataMember()]
        public int OtherBph
        {
            get
            {
                return this._dg_qt_bph;
            }
            set
            {
                this._dg_qt_bph = value;
            }
        }

        [DataMember()]
        public int OtherZxbg
        {
            get
            {
                return this._dg_qt_zxbg;
            }
            set
            {
                this._dg_qt_zxbg = value;
            }
        }

        [DataMember()]
        public string ReviewNote
        {
            get
            {
                return this._dg_yfxg;
            }
            set
            {
                this._dg_yfxg = value;
            }
        }

        /// <summary>
        /// Starts from the same null-date constant as AssessmentDate and is not ordered against it,
        /// so a value earlier than AssessmentDate is accepted.
        /// </summary>
        [DataMember()]
        public System.DateTime ReassessmentDate
        {
            get
            {
                return this._dg_pgrq_xc;
            }
            set
            {
                this._dg_pgrq_xc = value;
            }
        }

        [DataMember()]
        public string Remarks
        {
            get
            {
                return this._bzsm;
            }
            set
            {
                this._bzsm = value;
            }
        }

        [DataMember()]
        public string UnitId
        {
            get
            {
                return this._dwid;
            }
            set
            {
                this._dwid = value;
            }
        }

        /// <summary>
        /// The byte is exposed unchanged; this class defines no meaning for its values and does not
        /// restrict them.
        /// </summary>
        [DataMember()]
        public byte Status
        {
            get
            {
                return this._zt;
            }
            set
            {
                this._zt = value;
            }
        }

        /// <summary>
        /// Serialized under this lowercase name; renaming the property changes the element name
        /// peers expect.
        /// </summary>
        [DataMember()]
        public System.DateTime last_modified
        {
            get
            {
                return this._last_modified;
            }
            set
            {
                this._last_modified = value;
            }
        }
    }
}
