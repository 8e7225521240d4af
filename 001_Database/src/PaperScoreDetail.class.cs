/*
 * Carries one detailed paper score row as a serializable data contract. It links the row to a
 * user, batch and exam, and holds batch time, text-marked and effective flags, age, level, grade
 * and standard version, and scoring dimension text. It also holds start/end byte pairs for
 * written, oral, effective, re-show and re-submit scores, plus counts, notes, a reference key, a
 * total time, result and evaluation text, appointment and inspection details, edit state, status,
 * unit, version date and audit fields. No member computes anything: each property forwards to one
 * private field and is a data member included in serialization. Defaults come from string.Empty,
 * false or the DefaultValue constants in eroStandComm.
 */
namespace Database
{
    using System;
    using System.CodeDom.Compiler;
    using System.Data.SqlTypes;
    using System.Runtime.Serialization;
    using eroStandComm;

    /// <summary>
    /// Under DataContractAttribute only properties marked DataMemberAttribute are serialized. A new
    /// property must carry that attribute to appear in the output, and renaming the class or its
    /// namespace changes the contract's name.
    /// </summary>
    [DataContractAttribute]
    public class PaperScoreDetail
    {
        /// <summary>
        /// String fields begin as string.Empty so getters on a new instance return empty text
        /// rather than null. The setters impose no such rule, and a null assigned through a setter
        /// is stored as null.
        /// </summary>
        private string _userId = string.Empty;
        private string _batchId = string.Empty;
        private string _examId = string.Empty;
        /// <summary>
        /// BatchTime and the other DateTime fields are value types and cannot hold null. An unset
        /// date is therefore DefaultValue.DefaultValueForNullDate, and code checking for a missing
        /// date should compare with that constant.
        /// </summary>
        private DateTime _batchTime = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// IsTextMarked and IsEffectiveFlagged start at false, which is also what deserialization
        /// leaves when the member is absent. An unset flag and an explicit false look identical.
        /// </summary>
        private bool _isTextMarked = false;
        private byte _age = DefaultValue.DefaultValueForByte;
        private int _level = DefaultValue.DefaultValueForInt;
        private string _gradeLevel = string.Empty;
        private string _standardVersion = string.Empty;
        private string _scoringDimension = string.Empty;
        private string _scoringDimensionOther = string.Empty;
        /// <summary>
        /// TotalCount is a string, not a number, so arithmetic or comparison needs parsing first.
        /// The empty default will fail int.Parse and makes int.TryParse return false.
        /// </summary>
        private string _totalCount = string.Empty;
        /// <summary>
        /// Written and oral scores are held as separate start/end byte pairs, each limited to 0 to
        /// 255. The class does not check that a start is at or below its end, nor that the written
        /// and oral ranges relate in any way.
        /// </summary>
        private byte _scoreStartWritten = DefaultValue.DefaultValueForByte;
        private byte _scoreEndWritten = DefaultValue.DefaultValueForByte;
        private byte _scoreStartOral = DefaultValue.DefaultValueForByte;
        private byte _scoreEndOral = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// EffectiveCount is stored on its own and is not derived from EffectiveStart and
        /// EffectiveEnd. If a count is meant to follow from the range, the code filling the row has
        /// to compute it.
        /// </summary>
        private byte _effectiveCount = DefaultValue.DefaultValueForByte;
        private byte _effectiveStart = DefaultValue.DefaultValueForByte;
        private byte _effectiveEnd = DefaultValue.DefaultValueForByte;
        private bool _isEffectiveFlagged = false;
        /// <summary>
        /// The re-show range is two bytes, while ReShowMethod is free text. No value of the method
        /// string is interpreted here.
        /// </summary>
        private byte _reShowStart = DefaultValue.DefaultValueForByte;
        private byte _reShowEnd = DefaultValue.DefaultValueForByte;
        private string _reShowMethod = string.Empty;
        /// <summary>
        /// ReSubmitStart and ReSubmitEnd repeat the start/end byte pattern with no ordering check,
        /// so a reversed pair is stored unchanged.
        /// </summary>
        private byte _reSubmitStart = DefaultValue.DefaultValueForByte;
        private byte _reSubmitEnd = DefaultValue.DefaultValueForByte;
        private string _relatedNote = string.Empty;
        /// <summary>
        /// ReferenceKey is an opaque string that this class neither validates nor resolves.
        /// </summary>
        private string _referenceKey = string.Empty;
        /// <summary>
        /// ScoreTotalTime is a byte, so it can hold at most 255. A larger total cast unchecked
        /// wraps, so 300 becomes 44, while Convert.ToByte(300) throws OverflowException.
        /// </summary>
        private byte _scoreTotalTime = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// BatchResult, Evaluation and Other are free text with no format enforced here.
        /// </summary>
        private string _batchResult = string.Empty;
        private string _evaluation = string.Empty;
        private string _other = string.Empty;
        private DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Weekday is held as text separate from AppointmentDate, and nothing derives one from the
        /// other or keeps them consistent.
        /// </summary>
        private string _weekday = string.Empty;
        private string _inspectionUnitId = string.Empty;
        private string _inspectionUnitName = string.Empty;
        private string _inspectorId = string.Empty;
        private string _inspector = string.Empty;
        private string _acceptanceField = string.Empty;
        /// <summary>
        /// EditState is a string and Status a byte. The two are independent, and neither constrains
        /// the other in this class.
        /// </summary>
        private string _editState = string.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        /// <summary>
        /// VersionDate is separate from StandardVersion. Updating one does not update the other.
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
        /// The constructor performs no work beyond the field initializers. DataContractSerializer
        /// bypasses both when deserializing, so absent members arrive as null strings, false, zero
        /// or DateTime.MinValue instead of the defaults declared above.
        /// </summary>
        public PaperScoreDetail()
        {
        }

        /// <summary>
        /// No DataMemberAttribute in this class sets a Name or Order. Each serialized element is
        /// named exactly as its property, members are written alphabetically, and renaming a
        /// property changes the wire format for existing data.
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
        public bool IsTextMarked
        {
            get
            {
                return this._isTextMarked;
            }
            set
            {
                this._isTextMarked = value;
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

        [DataMemberAttribute]
        public string ScoringDimension
        {
            get
            {
                return this._scoringDimension;
            }
            set
            {
                this._scoringDimension = value;
            }
        }

        [DataMemberAttribute]
        public string ScoringDimensionOther
        {
            get
            {
                return this._scoringDimensionOther;
            }
            set
            {
                this._scoringDimensionOther = value;
            }
        }

        /// <summary>
        /// Because TotalCount is a string, sorting records by this member sorts as text. For
        /// example, "10" sorts before "9".
        /// </summary>
        [DataMemberAttribute]
        public string TotalCount
        {
            get
            {
                return this._totalCount;
            }
            set
            {
                this._totalCount = value;
            }
        }

        /// <summary>
        /// Assigning an int to this byte needs an explicit cast, and an unchecked cast keeps only
        /// the low eight bits, so 256 becomes 0. Validating the source value avoids silently
        /// storing a different score.
        /// </summary>
        [DataMemberAttribute]
        public byte ScoreStartWritten
        {
            get
            {
                return this._scoreStartWritten;
            }
            set
            {
                this._scoreStartWritten = value;
            }
        }

        [DataMemberAttribute]
        public byte ScoreEndWritten
        {
            get
            {
                return this._scoreEndWritten;
            }
            set
            {
                this._scoreEndWritten = value;
            }
        }

        [DataMemberAttribute]
        public byte ScoreStartOral
        {
            get
            {
                return this._scoreStartOral;
            }
            set
            {
                this._scoreStartOral = value;
            }
        }

        [DataMemberAttribute]
        public byte ScoreEndOral
        {
            get
            {
                return this._scoreEndOral;
            }
            set
            {
                this._scoreEndOral = value;
            }
        }

        /// <summary>
        /// EffectiveCount is a byte while TotalCount is a string, so comparing the two requires
        /// parsing TotalCount first.
        /// </summary>
        [DataMemberAttribute]
        public byte EffectiveCount
        {
            get
            {
                return this._effectiveCount;
            }
            set
            {
                this._effectiveCount = value;
            }
        }

        [DataMemberAttribute]
        public byte EffectiveStart
        {
            get
            {
                return this._effectiveStart;
            }
            set
            {
                this._effectiveStart = value;
            }
        }

        [DataMemberAttribute]
        public byte EffectiveEnd
        {
            get
            {
                return this._effectiveEnd;
            }
            set
            {
                this._effectiveEnd = value;
            }
        }

        [DataMemberAttribute]
        public bool IsEffectiveFlagged
        {
            get
            {
                return this._isEffectiveFlagged;
            }
            set
            {
                this._isEffectiveFlagged = value;
            }
        }

        [DataMemberAttribute]
        public byte ReShowStart
        {
            get
            {
                return this._reShowStart;
            }
            set
            {
                this._reShowStart = value;
            }
        }

        [DataMemberAttribute]
        public byte ReShowEnd
        {
            get
            {
                return this._reShowEnd;
            }
            set
            {
                this._reShowEnd = value;
            }
        }

        [DataMemberAttribute]
        public string ReShowMethod
        {
            get
            {
                return this._reShowMethod;
            }
            set
            {
                this._reShowMethod = value;
            }
        }

        [DataMemberAttribute]
        public byte ReSubmitStart
        {
            get
            {
                return this._reSubmitStart;
            }
            set
            {
                this._reSubmitStart = value;
            }
        }

        [DataMemberAttribute]
        public byte ReSubmitEnd
        {
            get
            {
                return this._reSubmitEnd;
            }
            set
            {
                this._reSubmitEnd = value;
            }
        }

        [DataMemberAttribute]
        public string RelatedNote
        {
            get
            {
                return this._relatedNote;
            }
            set
            {
                this._relatedNote = value;
            }
        }

        [DataMemberAttribute]
        public string ReferenceKey
        {
            get
            {
                return this._referenceKey;
            }
            set
            {
                this._referenceKey = value;
            }
        }

        /// <summary>
        /// ScoreTotalTime does not record its unit, and its byte type caps whatever unit is used at
        /// 255.
        /// </summary>
        [DataMemberAttribute]
        public byte ScoreTotalTime
        {
            get
            {
                return this._scoreTotalTime;
            }
            set
            {
                this._scoreTotalTime = value;
            }
        }

        [DataMemberAttribute]
        public string BatchResult
        {
            get
            {
                return this._batchResult;
            }
            set
            {
                this._batchResult = value;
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
        /// The lowercase, underscored name is the serialized element name, so keeping it unchanged
        /// keeps existing serialized data readable.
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
