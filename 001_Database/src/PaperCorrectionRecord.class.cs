/*
 * Carries one paper correction record as a serializable data contract. It holds identifiers for
 * the user, batch and exam, the batch time, age, level, grade and standard version, start/end byte
 * pairs for process, final and average scores, a text-answer flag, an overall score, evaluation
 * text, and appointment and inspection details. It also holds edit state, status, unit, version
 * date and create/update/delete audit fields. The class has no behaviour: every property is a data
 * member that passes values straight to and from its private field. Initial values come from
 * string.Empty, false or the DefaultValue constants in eroStandComm.
 */
namespace Database
{
    using System;
    using System.CodeDom.Compiler;
    using System.Data.SqlTypes;
    using System.Runtime.Serialization;
    using eroStandComm;

    /// <summary>
    /// DataContractAttribute makes serialization opt-in, so only the properties marked
    /// DataMemberAttribute below are written. The contract name follows the class name, and
    /// renaming the class changes it.
    /// </summary>
    [DataContractAttribute]
    public class PaperCorrectionRecord
    {
        /// <summary>
        /// Strings default to string.Empty rather than null, which keeps getters non-null on a new
        /// instance. The setters still pass null through unchanged.
        /// </summary>
        private string _userId = string.Empty;
        private string _batchId = string.Empty;
        private string _examId = string.Empty;
        /// <summary>
        /// BatchTime and the other DateTime fields cannot be null, so "not set" is represented by
        /// DefaultValue.DefaultValueForNullDate. Tests for a missing date should compare with that
        /// constant rather than with DateTime.MinValue or default(DateTime).
        /// </summary>
        private DateTime _batchTime = DefaultValue.DefaultValueForNullDate;
        private byte _age = DefaultValue.DefaultValueForByte;
        private int _level = DefaultValue.DefaultValueForInt;
        private string _gradeLevel = string.Empty;
        private string _standardVersion = string.Empty;
        /// <summary>
        /// The six score bounds are stored in three start/end byte pairs: process, final and
        /// average. Each value is limited to 0 to 255, and nothing checks that a start is at or
        /// below its end, so a pair such as 80 and 60 is stored as given.
        /// </summary>
        private byte _processScoreStart = DefaultValue.DefaultValueForByte;
        private byte _processScoreEnd = DefaultValue.DefaultValueForByte;
        private byte _finalScoreStart = DefaultValue.DefaultValueForByte;
        private byte _finalScoreEnd = DefaultValue.DefaultValueForByte;
        private byte _averageScoreStart = DefaultValue.DefaultValueForByte;
        private byte _averageScoreEnd = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// HasTextAnswer starts at false, which is also the bool default. An untouched record and
        /// one explicitly marked false therefore cannot be told apart.
        /// </summary>
        private bool _hasTextAnswer = false;
        /// <summary>
        /// Score is an int, unlike the byte range bounds above, so it can exceed 255. Comparing it
        /// against a pair such as FinalScoreStart/FinalScoreEnd works, but the class itself
        /// performs no such comparison.
        /// </summary>
        private int _score = DefaultValue.DefaultValueForInt;
        private string _evaluation = string.Empty;
        private string _other = string.Empty;
        private DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Weekday is a free string stored apart from AppointmentDate and is not derived from it.
        /// The two can disagree unless the code that fills the record keeps them in step.
        /// </summary>
        private string _weekday = string.Empty;
        private string _inspectionUnitId = string.Empty;
        private string _inspectionUnitName = string.Empty;
        private string _inspectorId = string.Empty;
        private string _inspector = string.Empty;
        private string _acceptanceField = string.Empty;
        /// <summary>
        /// EditState is a string while Status is a byte. The two are independent fields, and this
        /// class attaches no meaning to either value.
        /// </summary>
        private string _editState = string.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        /// <summary>
        /// VersionDate is kept separately from StandardVersion, and neither is derived from the
        /// other.
        /// </summary>
        private DateTime _versionDate = DefaultValue.DefaultValueForNullDate;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private string _creatorName = string.Empty;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private string _updaterName = string.Empty;
        private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        private string _deleterId = string.Empty;
        private string _deleterName = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The constructor only lets the field initializers run. DataContractSerializer does not
        /// call it, so a deserialized record missing a member holds a null string, false, zero or
        /// DateTime.MinValue rather than the defaults declared above.
        /// </summary>
        public PaperCorrectionRecord()
        {
        }

        /// <summary>
        /// Each DataMemberAttribute here has no Name or Order. Element names equal property names
        /// and are emitted in alphabetical order, so renaming any property alters the serialized
        /// form.
        /// </summary>
        [DataMemberAttribute]
        public string UserId
        {
            get
            {
                return this._userId;
            }
            set
            {
                this._userId = value;
            }
        }

        [DataMemberAttribute]
        public string BatchId
        {
            get
            {
                return this._batchId;
            }
            set
            {
                this._batchId = value;
            }
        }

        [DataMemberAttribute]
        public string ExamId
        {
            get
            {
                return this._examId;
            }
            set
            {
                this._examId = value;
            }
        }

        [DataMemberAttribute]
        public DateTime BatchTime
        {
            get
            {
                return this._batchTime;
            }
            set
            {
                this._batchTime = value;
            }
        }

        [DataMemberAttribute]
        public byte Age
        {
            get
            {
                return this._age;
            }
            set
            {
                this._age = value;
            }
        }

        [DataMemberAttribute]
        public int Level
        {
            get
            {
                return this._level;
            }
            set
            {
                this._level = value;
            }
        }

        [DataMemberAttribute]
        public string GradeLevel
        {
            get
            {
                return this._gradeLevel;
            }
            set
            {
                this._gradeLevel = value;
            }
        }

        [DataMemberAttribute]
        public string StandardVersion
        {
            get
            {
                return this._standardVersion;
            }
            set
            {
                this._standardVersion = value;
            }
        }

        /// <summary>
        /// ProcessScoreStart is a byte. Assigning an int such as 256 requires a cast that wraps to
        /// 0 when unchecked, or throws OverflowException in a checked context or through
        /// Convert.ToByte.
        /// </summary>
        [DataMemberAttribute]
        public byte ProcessScoreStart
        {
            get
            {
                return this._processScoreStart;
            }
            set
            {
                this._processScoreStart = value;
            }
        }

        [DataMemberAttribute]
        public byte ProcessScoreEnd
        {
            get
            {
                return this._processScoreEnd;
            }
            set
            {
                this._processScoreEnd = value;
            }
        }

        [DataMemberAttribute]
        public byte FinalScoreStart
        {
            get
            {
                return this._finalScoreStart;
            }
            set
            {
                this._finalScoreStart = value;
            }
        }

        [DataMemberAttribute]
        public byte FinalScoreEnd
        {
            get
            {
                return this._finalScoreEnd;
            }
            set
            {
                this._finalScoreEnd = value;
            }
        }

        [DataMemberAttribute]
        public byte AverageScoreStart
        {
            get
            {
                return this._averageScoreStart;
            }
            set
            {
                this._averageScoreStart = value;
            }
        }

        [DataMemberAttribute]
        public byte AverageScoreEnd
        {
            get
            {
                return this._averageScoreEnd;
            }
            set
            {
                this._averageScoreEnd = value;
            }
        }

        /// <summary>
        /// When DataContractSerializer deserializes data without this member, the flag stays false
        /// because the field initializer is skipped. Because false is also the bool default, this
        /// looks the same as an explicit false.
        /// </summary>
        [DataMemberAttribute]
        public bool HasTextAnswer
        {
            get
            {
                return this._hasTextAnswer;
            }
            set
            {
                this._hasTextAnswer = value;
            }
        }

        /// <summary>
        /// Score uses an int while Age and the range bounds use bytes, so code copying values
        /// between them must convert explicitly.
        /// </summary>
        [DataMemberAttribute]
        public int Score
        {
            get
            {
                return this._score;
            }
            set
            {
                this._score = value;
            }
        }

        [DataMemberAttribute]
        public string Evaluation
        {
            get
            {
                return this._evaluation;
            }
            set
            {
                this._evaluation = value;
            }
        }

        [DataMemberAttribute]
        public string Other
        {
            get
            {
                return this._other;
            }
            set
            {
                this._other = value;
            }
        }

        [DataMemberAttribute]
        public DateTime AppointmentDate
        {
            get
            {
                return this._appointmentDate;
            }
            set
            {
                this._appointmentDate = value;
            }
        }

        [DataMemberAttribute]
        public string Weekday
        {
            get
            {
                return this._weekday;
            }
            set
            {
                this._weekday = value;
            }
        }

        [DataMemberAttribute]
        public string InspectionUnitId
        {
            get
            {
                return this._inspectionUnitId;
            }
            set
            {
                this._inspectionUnitId = value;
            }
        }

        [DataMemberAttribute]
        public string InspectionUnitName
        {
            get
            {
                return this._inspectionUnitName;
            }
            set
            {
                this._inspectionUnitName = value;
            }
        }

        [DataMemberAttribute]
        public string InspectorId
        {
            get
            {
                return this._inspectorId;
            }
            set
            {
                this._inspectorId = value;
            }
        }

        [DataMemberAttribute]
        public string Inspector
        {
            get
            {
                return this._inspector;
            }
            set
            {
                this._inspector = value;
            }
        }

        [DataMemberAttribute]
        public string AcceptanceField
        {
            get
            {
                return this._acceptanceField;
            }
            set
            {
                this._acceptanceField = value;
            }
        }

        [DataMemberAttribute]
        public string EditState
        {
            get
            {
                return this._editState;
            }
            set
            {
                this._editState = value;
            }
        }

        [DataMemberAttribute]
        public byte Status
        {
            get
            {
                return this._status;
            }
            set
            {
                this._status = value;
            }
        }

        [DataMemberAttribute]
        public string UnitId
        {
            get
            {
                return this._unitId;
            }
            set
            {
                this._unitId = value;
            }
        }

        [DataMemberAttribute]
        public DateTime VersionDate
        {
            get
            {
                return this._versionDate;
            }
            set
            {
                this._versionDate = value;
            }
        }

        [DataMemberAttribute]
        public DateTime CreatedDate
        {
            get
            {
                return this._createdDate;
            }
            set
            {
                this._createdDate = value;
            }
        }

        [DataMemberAttribute]
        public string CreatorName
        {
            get
            {
                return this._creatorName;
            }
            set
            {
                this._creatorName = value;
            }
        }

        [DataMemberAttribute]
        public DateTime UpdatedDate
        {
            get
            {
                return this._updatedDate;
            }
            set
            {
                this._updatedDate = value;
            }
        }

        [DataMemberAttribute]
        public string UpdaterName
        {
            get
            {
                return this._updaterName;
            }
            set
            {
                this._updaterName = value;
            }
        }

        [DataMemberAttribute]
        public DateTime DeletedDate
        {
            get
            {
                return this._deletedDate;
            }
            set
            {
                this._deletedDate = value;
            }
        }

        [DataMemberAttribute]
        public string DeleterId
        {
            get
            {
                return this._deleterId;
            }
            set
            {
                this._deleterId = value;
            }
        }

        [DataMemberAttribute]
        public string DeleterName
        {
            get
            {
                return this._deleterName;
            }
            set
            {
                this._deleterName = value;
            }
        }

        /// <summary>
        /// The underscored name is also the serialized element name. Changing it to match the other
        /// properties would break data produced under the current contract.
        /// </summary>
        [DataMemberAttribute]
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
    }
}
