/*
 * Carries one analysis batch record as a serializable data contract. It holds identifiers that tie
 * a user, analysis, batch, exam, item and units together, staff names, start and end times, totals
 * and pass/fail counts, age, level and grade, a status byte, and creation, deletion and
 * last-modified audit fields. The class has no logic: each public property reads or writes one
 * private backing field without checks. Every property is marked as a data member, so the whole
 * record travels when the object is serialized.
 */
namespace Database
{
    using System;
    using System.CodeDom.Compiler;
    using System.Data.SqlTypes;
    using System.Runtime.Serialization;
    using eroStandComm;

    /// <summary>
    /// With DataContractAttribute only members marked DataMemberAttribute are serialized, so a
    /// property added without that attribute stays off the wire. The contract name comes from the
    /// class name and its namespace from the CLR namespace, so renaming the class or moving it
    /// changes what serialized data and clients see.
    /// </summary>
    [DataContractAttribute]
    public class AnalysisBatch
    {
        /// <summary>
        /// Strings start as string.Empty, so a freshly constructed instance never returns null from
        /// a getter. The setters below accept null without complaint, and a null passed in is
        /// returned as null.
        /// </summary>
        private string _userId = string.Empty;
        private string _analysisId = string.Empty;
        private string _batchId = string.Empty;
        private string _examId = string.Empty;
        private string _itemId = string.Empty;
        private string _batchUnitId = string.Empty;
        private string _batchUnitName = string.Empty;
        private string _supportStaff = string.Empty;
        private string _enteredBy = string.Empty;
        /// <summary>
        /// DateTime is a value type and cannot be null, so an unset time is represented by
        /// DefaultValue.DefaultValueForNullDate. Code that asks whether a date was set should
        /// compare with that same constant, not with null or default(DateTime).
        /// </summary>
        private DateTime _startTime = DefaultValue.DefaultValueForNullDate;
        private DateTime _endTime = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Integer fields start at DefaultValue.DefaultValueForInt rather than at the type's
        /// default of zero. A reader testing for an unset count should therefore compare with that
        /// constant instead of assuming zero.
        /// </summary>
        private int _total = DefaultValue.DefaultValueForInt;
        private int _totalMax = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Age is a byte and holds only 0 to 255. Casting a larger int such as 300 in an unchecked
        /// context wraps it to 44 (300 - 256), while Convert.ToByte(300) throws OverflowException,
        /// so range-check values before assigning them.
        /// </summary>
        private byte _age = DefaultValue.DefaultValueForByte;
        private int _level = DefaultValue.DefaultValueForInt;
        private string _gradeLevel = string.Empty;
        private byte _points = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// PassCount and FailCount are stored independently of each other and of Total. Nothing
        /// here keeps them consistent, so any rule linking them has to be enforced by whoever fills
        /// the object.
        /// </summary>
        private int _passCount = DefaultValue.DefaultValueForInt;
        private int _failCount = DefaultValue.DefaultValueForInt;
        private string _unitId = string.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private string _creatorName = string.Empty;
        private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        private string _deleterName = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The constructor adds nothing beyond the field initializers. DataContractSerializer does
        /// not call it and does not run those initializers when it deserializes, so members missing
        /// from incoming data arrive as null strings, DateTime.MinValue or zero rather than the
        /// defaults set above.
        /// </summary>
        public AnalysisBatch()
        {
        }

        /// <summary>
        /// No Name or Order is given on any DataMemberAttribute here. The serialized element name
        /// therefore equals the property name, members are emitted in alphabetical order rather
        /// than declaration order, and renaming a property changes the wire format.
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
        public string AnalysisId
        {
            get
            {
                return this._analysisId;
            }
            set
            {
                this._analysisId = value;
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
        public string ItemId
        {
            get
            {
                return this._itemId;
            }
            set
            {
                this._itemId = value;
            }
        }

        [DataMemberAttribute]
        public string BatchUnitId
        {
            get
            {
                return this._batchUnitId;
            }
            set
            {
                this._batchUnitId = value;
            }
        }

        [DataMemberAttribute]
        public string BatchUnitName
        {
            get
            {
                return this._batchUnitName;
            }
            set
            {
                this._batchUnitName = value;
            }
        }

        [DataMemberAttribute]
        public string SupportStaff
        {
            get
            {
                return this._supportStaff;
            }
            set
            {
                this._supportStaff = value;
            }
        }

        [DataMemberAttribute]
        public string EnteredBy
        {
            get
            {
                return this._enteredBy;
            }
            set
            {
                this._enteredBy = value;
            }
        }

        /// <summary>
        /// StartTime and EndTime are set separately and no ordering between them is checked, so an
        /// EndTime earlier than StartTime is stored as given.
        /// </summary>
        [DataMemberAttribute]
        public DateTime StartTime
        {
            get
            {
                return this._startTime;
            }
            set
            {
                this._startTime = value;
            }
        }

        [DataMemberAttribute]
        public DateTime EndTime
        {
            get
            {
                return this._endTime;
            }
            set
            {
                this._endTime = value;
            }
        }

        [DataMemberAttribute]
        public int Total
        {
            get
            {
                return this._total;
            }
            set
            {
                this._total = value;
            }
        }

        /// <summary>
        /// TotalMax is kept apart from Total, and the setter does not check that Total stays at or
        /// below it.
        /// </summary>
        [DataMemberAttribute]
        public int TotalMax
        {
            get
            {
                return this._totalMax;
            }
            set
            {
                this._totalMax = value;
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

        /// <summary>
        /// Points is a byte while Total is an int, so a points value above 255 cannot be held here
        /// and wraps if cast unchecked.
        /// </summary>
        [DataMemberAttribute]
        public byte Points
        {
            get
            {
                return this._points;
            }
            set
            {
                this._points = value;
            }
        }

        [DataMemberAttribute]
        public int PassCount
        {
            get
            {
                return this._passCount;
            }
            set
            {
                this._passCount = value;
            }
        }

        [DataMemberAttribute]
        public int FailCount
        {
            get
            {
                return this._failCount;
            }
            set
            {
                this._failCount = value;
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

        /// <summary>
        /// Status is stored as a raw byte, and this class gives no meaning to any particular value.
        /// </summary>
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
        /// The lowercase, underscored property name is also the serialized element name, so
        /// renaming it to match the other properties would change the data contract.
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
