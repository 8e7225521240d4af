/*
 * Carries one scored question within a paper correction as a serializable data contract. It links
 * the row to a user, item, batch and correction question, and records the question text, its
 * sequence number, weight and score, who scored it and when, a status byte, a category code and
 * audit fields. Each property is a plain pass-through to a private field with no validation, and
 * every one is a data member included in serialization. Initial values are empty strings or the
 * DefaultValue constants from eroStandComm.
 */
namespace Database
{
    using System;
    using System.CodeDom.Compiler;
    using System.Data.SqlTypes;
    using System.Runtime.Serialization;
    using eroStandComm;

    /// <summary>
    /// Only members marked DataMemberAttribute take part in serialization. The private fields
    /// themselves are never written out directly; they travel only through their properties.
    /// </summary>
    [DataContractAttribute]
    public class PaperCorrectionItem
    {

        /// <summary>
        /// String fields start at string.Empty, so an untouched instance serializes empty strings
        /// rather than omitting the value. An explicit null assigned through a setter replaces that
        /// default.
        /// </summary>
        private string _userId = string.Empty;
        private string _itemId = string.Empty;
        private string _batchId = string.Empty;
        private string _correctionQuestionId = string.Empty;
        private string _question = string.Empty;
        /// <summary>
        /// SequenceNumber starts at DefaultValue.DefaultValueForInt, and nothing here keeps it
        /// unique among the items of one batch.
        /// </summary>
        private int _sequenceNumber = DefaultValue.DefaultValueForInt;
        private string _weightName = string.Empty;
        /// <summary>
        /// WeightValue and Score are bytes (0 to 255), and no check ties Score to WeightValue. An
        /// int cast to byte wraps, so 260 becomes 4, which makes range checks before assignment
        /// worthwhile.
        /// </summary>
        private byte _weightValue = DefaultValue.DefaultValueForByte;
        private byte _score = DefaultValue.DefaultValueForByte;
        private string _operatorId = string.Empty;
        /// <summary>
        /// OperationTime cannot be null, so an unscored item keeps
        /// DefaultValue.DefaultValueForNullDate until it is assigned.
        /// </summary>
        private DateTime _operationTime = DefaultValue.DefaultValueForNullDate;
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private string _creatorName = string.Empty;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private string _updaterName = string.Empty;
        private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        private string _deleterId = string.Empty;
        private string _deleterName = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private string _categoryCode = string.Empty;

        /// <summary>
        /// The empty constructor leaves the field initializers as the only defaults.
        /// Deserialization through DataContractSerializer skips both, so absent members come back
        /// as null or zero instead.
        /// </summary>
        public PaperCorrectionItem()
        {
        }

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
        public string CorrectionQuestionId
        {
            get
            {
                return this._correctionQuestionId;
            }
            set
            {
                this._correctionQuestionId = value;
            }
        }

        [DataMemberAttribute]
        public string Question
        {
            get
            {
                return this._question;
            }
            set
            {
                this._question = value;
            }
        }

        [DataMemberAttribute]
        public int SequenceNumber
        {
            get
            {
                return this._sequenceNumber;
            }
            set
            {
                this._sequenceNumber = value;
            }
        }

        [DataMemberAttribute]
        public string WeightName
        {
            get
            {
                return this._weightName;
            }
            set
            {
                this._weightName = value;
            }
        }

        [DataMemberAttribute]
        public byte WeightValue
        {
            get
            {
                return this._weightValue;
            }
            set
            {
                this._weightValue = value;
            }
        }

        [DataMemberAttribute]
        public byte Score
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
        public string OperatorId
        {
            get
            {
                return this._operatorId;
            }
            set
            {
                this._operatorId = value;
            }
        }

        [DataMemberAttribute]
        public DateTime OperationTime
        {
            get
            {
                return this._operationTime;
            }
            set
            {
                this._operationTime = value;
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
        /// This snake-case name is the serialized element name, since no Name is set on the
        /// attribute.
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

        /// <summary>
        /// Although CategoryCode is declared last, members without an Order are serialized
        /// alphabetically. It is therefore written between BatchId and CorrectionQuestionId, not at
        /// the end.
        /// </summary>
        [DataMemberAttribute]
        public string CategoryCode
        {
            get
            {
                return this._categoryCode;
            }
            set
            {
                this._categoryCode = value;
            }
        }
    }
}
