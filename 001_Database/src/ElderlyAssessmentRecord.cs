/*
 * Holds one elderly assessment entry as a serializable data contract: body measurements, five
 * numbered assessment texts with five byte scores, a total, a result, reporting details, status,
 * and create, update and delete audit values. Each private field starts from a DefaultValue
 * constant or string.Empty. Each [DataMember] property reads and writes exactly one field, with no
 * checks or side effects. No field is derived from another, so totals, the body mass index and
 * audit values hold whatever a caller last stored.
 */
namespace Database
{
    using eroStandComm;
    using System;
    using System.Runtime.Serialization;

    /// <summary>
    /// With [DataContract] and no Name, DataContractSerializer uses the class name as the contract
    /// name and each property name as its element name, and it writes only the [DataMember]
    /// properties. Renaming a property therefore changes the serialized form. Moving it within the
    /// source does not, since members without an Order are written alphabetically.
    /// </summary>
    [DataContract]
    public class ElderlyAssessmentRecord
    {
        /// <summary>
        /// These initializers run only when the object is built with new. DataContractSerializer
        /// creates instances without running them, so a member absent from incoming data stays
        /// null, 0 or DateTime.MinValue rather than taking these defaults.
        /// </summary>
        private decimal _fw = DefaultValue.DefaultValueForDecimal;
        private string _grid = string.Empty;
        /// <summary>
        /// Dates are not nullable: an unset date holds DefaultValue.DefaultValueForNullDate. Code
        /// that checks for a missing date has to compare against that constant, and against
        /// DateTime.MinValue for deserialized data that lacks the member.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// byte fields accept 0 to 255 only. Assigning from an int needs a cast, and in an
        /// unchecked context (byte)300 stores 44, that is 300 minus 256.
        /// </summary>
        private byte _nl = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The five text slots and the five byte slots after them are separate fields behind
        /// Assessment1 to Assessment5 and Score1 to Score5. Adding a sixth entry means a new field,
        /// a new property and a new serialized member.
        /// </summary>
        private string _pg_1 = string.Empty;
        private string _pg_2 = string.Empty;
        private string _pg_3 = string.Empty;
        private string _pg_4 = string.Empty;
        private string _pg_5 = string.Empty;
        private byte _pf_1 = DefaultValue.DefaultValueForByte;
        private byte _pf_2 = DefaultValue.DefaultValueForByte;
        private byte _pf_3 = DefaultValue.DefaultValueForByte;
        private byte _pf_4 = DefaultValue.DefaultValueForByte;
        private byte _pf_5 = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// _zf backs TotalScore and is written only through its own setter; nothing in this class
        /// sums the five scores into it.
        /// </summary>
        private byte _zf = DefaultValue.DefaultValueForByte;
        private string _jg = string.Empty;
        private string _bjzd = string.Empty;
        private DateTime _tbrq = DefaultValue.DefaultValueForNullDate;
        private string _tbys = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        /// <summary>
        /// Create, update and delete each keep a date, an operator id and an operator name. No
        /// setter touches another field, so recording a delete means setting all three, and Status
        /// as well if it should change.
        /// </summary>
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        private string _gxczyid = string.Empty;
        private string _gxczyxm = string.Empty;
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        private string _sjid = string.Empty;
        private decimal _sg = DefaultValue.DefaultValueForDecimal;
        private decimal _tz = DefaultValue.DefaultValueForDecimal;
        private decimal _tzzs = DefaultValue.DefaultValueForDecimal;

        /// <summary>
        /// Every property from here on is a bare pass-through to one field: no validation, trimming
        /// or change notification. A string property will store null even though its field starts
        /// as string.Empty.
        /// </summary>
        [DataMember]
        public decimal WaistCircumference
        {
            get
            {
                return this._fw;
            }
            set
            {
                this._fw = value;
            }
        }

        [DataMember]
        public string PersonId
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

        /// <summary>
        /// The lower-case name is also the serialized member name, so respelling it changes the
        /// wire format for any reader of this contract.
        /// </summary>
        [DataMember]
        public DateTime last_modified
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

        [DataMember]
        public byte Age
        {
            get
            {
                return this._nl;
            }
            set
            {
                this._nl = value;
            }
        }

        /// <summary>
        /// Each score is a byte, so the type alone bounds it to 0 to 255; no narrower range is
        /// checked here.
        /// </summary>
        [DataMember]
        public byte Score1
        {
            get
            {
                return this._pf_1;
            }
            set
            {
                this._pf_1 = value;
            }
        }

        [DataMember]
        public byte Score2
        {
            get
            {
                return this._pf_2;
            }
            set
            {
                this._pf_2 = value;
            }
        }

        [DataMember]
        public byte Score3
        {
            get
            {
                return this._pf_3;
            }
            set
            {
                this._pf_3 = value;
            }
        }

        [DataMember]
        public byte Score4
        {
            get
            {
                return this._pf_4;
            }
            set
            {
                this._pf_4 = value;
            }
        }

        [DataMember]
        public byte Score5
        {
            get
            {
                return this._pf_5;
            }
            set
            {
                this._pf_5 = value;
            }
        }

        [DataMember]
        public string Assessment1
        {
            get
            {
                return this._pg_1;
            }
            set
            {
                this._pg_1 = value;
            }
        }

        [DataMember]
        public string Assessment2
        {
            get
            {
                return this._pg_2;
            }
            set
            {
                this._pg_2 = value;
            }
        }

        [DataMember]
        public string Assessment3
        {
            get
            {
                return this._pg_3;
            }
            set
            {
                this._pg_3 = value;
            }
        }

        [DataMember]
        public string Assessment4
        {
            get
            {
                return this._pg_4;
            }
            set
            {
                this._pg_4 = value;
            }
        }

        [DataMember]
        public string Assessment5
        {
            get
            {
                return this._pg_5;
            }
            set
            {
                this._pg_5 = value;
            }
        }

        [DataMember]
        public string ReportId
        {
            get
            {
                return this._sjid;
            }
            set
            {
                this._sjid = value;
            }
        }

        /// <summary>
        /// Height, Weight and BodyMassIndex are stored independently. Setting Height or Weight does
        /// not recompute BodyMassIndex, so a caller changing either must set the index too.
        /// </summary>
        [DataMember]
        public decimal Height
        {
            get
            {
                return this._sg;
            }
            set
            {
                this._sg = value;
            }
        }

        [DataMember]
        public decimal Weight
        {
            get
            {
                return this._tz;
            }
            set
            {
                this._tz = value;
            }
        }

        [DataMember]
        public decimal BodyMassIndex
        {
            get
            {
                return this._tzzs;
            }
            set
            {
                this._tzzs = value;
            }
        }

        /// <summary>
        /// TotalScore is also a byte, so it cannot hold a total above 255. Five scores of 60 sum to
        /// 300, so a total computed as an int has to be checked against that limit before the cast.
        /// </summary>
        [DataMember]
        public byte TotalScore
        {
            get
            {
                return this._zf;
            }
            set
            {
                this._zf = value;
            }
        }

        [DataMember]
        public string Result
        {
            get
            {
                return this._jg;
            }
            set
            {
                this._jg = value;
            }
        }

        [DataMember]
        public string ChangedField
        {
            get
            {
                return this._bjzd;
            }
            set
            {
                this._bjzd = value;
            }
        }

        [DataMember]
        public DateTime ReportDate
        {
            get
            {
                return this._tbrq;
            }
            set
            {
                this._tbrq = value;
            }
        }

        [DataMember]
        public string ReportDoctor
        {
            get
            {
                return this._tbys;
            }
            set
            {
                this._tbys = value;
            }
        }

        /// <summary>
        /// Status is a raw byte: this class gives its values no meaning and accepts any value from
        /// 0 to 255.
        /// </summary>
        [DataMember]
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

        [DataMember]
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

        [DataMember]
        public DateTime CreatedDate
        {
            get
            {
                return this._cjrq;
            }
            set
            {
                this._cjrq = value;
            }
        }

        [DataMember]
        public string CreatedById
        {
            get
            {
                return this._cjczyid;
            }
            set
            {
                this._cjczyid = value;
            }
        }

        [DataMember]
        public string CreatedByName
        {
            get
            {
                return this._cjczyxm;
            }
            set
            {
                this._cjczyxm = value;
            }
        }

        [DataMember]
        public DateTime UpdatedDate
        {
            get
            {
                return this._gxrq;
            }
            set
            {
                this._gxrq = value;
            }
        }

        [DataMember]
        public string UpdatedById
        {
            get
            {
                return this._gxczyid;
            }
            set
            {
                this._gxczyid = value;
            }
        }

        [DataMember]
        public string UpdatedByName
        {
            get
            {
                return this._gxczyxm;
            }
            set
            {
                this._gxczyxm = value;
            }
        }

        /// <summary>
        /// Setting the delete fields only records the delete. The object stays readable and
        /// serializable, and no other property changes with them.
        /// </summary>
        [DataMember]
        public DateTime DeletedDate
        {
            get
            {
                return this._scrq;
            }
            set
            {
                this._scrq = value;
            }
        }

        [DataMember]
        public string DeletedById
        {
            get
            {
                return this._scczyid;
            }
            set
            {
                this._scczyid = value;
            }
        }

        [DataMember]
        public string DeletedByName
        {
            get
            {
                return this._scczyxm;
            }
            set
            {
                this._scczyxm = value;
            }
        }
    }
}
