/*
 * Holds one record of a table-style sheet as private fields behind [DataMember] properties whose
 * getters and setters only read and store, with no validation or computed values. It repeats the
 * string properties of ValuationSheetDg (UserId, CheckId, GroupId, AssessmentId, Remarks, UnitId)
 * with the same types, plus the Status byte and last_modified date. Instead of grouped counters it
 * carries eleven integer score items, ScoreItem0 through ScoreItem10, beside a separate
 * TableAssessmentScore. Defaults come from string.Empty and eroStandComm's DefaultValue constants.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;
    using System.ComponentModel;
    using eroStandComm;

    /// <summary>
    /// This is a separate contract from ValuationSheetDg, so a serialized ValuationSheetDg does not
    /// deserialize as this type even though several member names match.
    /// </summary>
    [DataContract()]
    public class ValuationSheetTt
    {
        private string _yhid = string.Empty;

        private string _ttid = string.Empty;

        private string _ckid = string.Empty;

        private string _grid = string.Empty;

        private string _pgid = string.Empty;

        /// <summary>
        /// Dates begin at the null-date constant, so an unset date is detected by comparing against
        /// DefaultValue.DefaultValueForNullDate.
        /// </summary>
        private DateTime _tt_pgrq = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Not computed from the score items: setting ScoreItem0 to 4 and ScoreItem1 to 6 leaves
        /// TableAssessmentScore at its prior value rather than 10.
        /// </summary>
        private int _tt_pgzf = DefaultValue.DefaultValueForInt;

        /// <summary>
        /// Kept as text; the class never parses it as a number.
        /// </summary>
        private string _tt_pgdj = string.Empty;

        private string _tt_pgys = string.Empty;

        private string _tt_pgysid = string.Empty;

        /// <summary>
        /// The eleven items are separate fields rather than an array, so each has its own property
        /// and serialized element; adding an item means a new field and a new [DataMember]
        /// property.
        /// </summary>
        private int _tt_T0 = DefaultValue.DefaultValueForInt;

        private int _tt_T1 = DefaultValue.DefaultValueForInt;

        private int _tt_T2 = DefaultValue.DefaultValueForInt;

        private int _tt_T3 = DefaultValue.DefaultValueForInt;

        private int _tt_T4 = DefaultValue.DefaultValueForInt;

        private int _tt_T5 = DefaultValue.DefaultValueForInt;

        private int _tt_T6 = DefaultValue.DefaultValueForInt;

        private int _tt_T7 = DefaultValue.DefaultValueForInt;

        private int _tt_T8 = DefaultValue.DefaultValueForInt;

        private int _tt_T9 = DefaultValue.DefaultValueForInt;

        private int _tt_T10 = DefaultValue.DefaultValueForInt;

        private DateTime _tt_pgrq_xc = DefaultValue.DefaultValueForNullDate;

        private string _bzsm = string.Empty;

        private string _dwid = string.Empty;

        /// <summary>
        /// A single byte, holding 0 to 255 only.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;

        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Runs the field initializers; DataContractSerializer skips it, so members missing from
        /// incoming data stay null, 0 or DateTime.MinValue.
        /// </summary>
        public ValuationSheetTt()
        {
        }

        /// <summary>
        /// Setters accept null, which overrides the string.Empty default.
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
        public string TableId
        {
            get
            {
                return this._ttid;
            }
            set
            {
                this._ttid = value;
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

        [DataMember()]
        public System.DateTime TableAssessmentDate
        {
            get
            {
                return this._tt_pgrq;
            }
            set
            {
                this._tt_pgrq = value;
            }
        }

        [DataMember()]
        public int TableAssessmentScore
        {
            get
            {
                return this._tt_pgzf;
            }
            set
            {
                this._tt_pgzf = value;
            }
        }

        [DataMember()]
        public string TableAssessmentUnitPrice
        {
            get
            {
                return this._tt_pgdj;
            }
            set
            {
                this._tt_pgdj = value;
            }
        }

        /// <summary>
        /// tt_pgys and tt_pgysid keep field-style names, and these become the serialized element
        /// names.
        /// </summary>
        [DataMember()]
        public string tt_pgys
        {
            get
            {
                return this._tt_pgys;
            }
            set
            {
                this._tt_pgys = value;
            }
        }

        [DataMember()]
        public string tt_pgysid
        {
            get
            {
                return this._tt_pgysid;
            }
            set
            {
                this._tt_pgysid = value;
            }
        }

        /// <summary>
        /// Each ScoreItemN property reads and writes the field _tt_TN with the same number,
        /// counting from 0.
        /// </summary>
        [DataMember()]
        public int ScoreItem0
        {
            get
            {
                return this._tt_T0;
            }
            set
            {
                this._tt_T0 = value;
            }
        }

        [DataMember()]
        public int ScoreItem1
        {
            get
            {
                return this._tt_T1;
            }
            set
            {
                this._tt_T1 = value;
            }
        }

        [DataMember()]
        public int ScoreItem2
        {
            get
            {
                return this._tt_T2;
            }
            set
            {
                this._tt_T2 = value;
            }
        }

        [DataMember()]
        public int ScoreItem3
        {
            get
            {
                return this._tt_T3;
            }
            set
            {
                this._tt_T3 = value;
            }
        }

        [DataMember()]
        public int ScoreItem4
        {
            get
            {
                return this._tt_T4;
            }
            set
            {
                this._tt_T4 = value;
            }
        }

        [DataMember()]
        public int ScoreItem5
        {
            get
            {
                return this._tt_T5;
            }
            set
            {
                this._tt_T5 = value;
            }
        }

        [DataMember()]
        public int ScoreItem6
        {
            get
            {
                return this._tt_T6;
            }
            set
            {
                this._tt_T6 = value;
            }
        }

        [DataMember()]
        public int ScoreItem7
        {
            get
            {
                return this._tt_T7;
            }
            set
            {
                this._tt_T7 = value;
            }
        }

        [DataMember()]
        public int ScoreItem8
        {
            get
            {
                return this._tt_T8;
            }
            set
            {
                this._tt_T8 = value;
            }
        }

        [DataMember()]
        public int ScoreItem9
        {
            get
            {
                return this._tt_T9;
            }
            set
            {
                this._tt_T9 = value;
            }
        }

        [DataMember()]
        public int ScoreItem10
        {
            get
            {
                return this._tt_T10;
            }
            set
            {
                this._tt_T10 = value;
            }
        }

        /// <summary>
        /// Not checked against TableAssessmentDate; any date is stored, including one earlier than
        /// the assessment date.
        /// </summary>
        [DataMember()]
        public System.DateTime TableReassessmentDate
        {
            get
            {
                return this._tt_pgrq_xc;
            }
            set
            {
                this._tt_pgrq_xc = value;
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
        /// Nothing here updates this timestamp when other properties change; whoever edits the
        /// record has to set it.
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
