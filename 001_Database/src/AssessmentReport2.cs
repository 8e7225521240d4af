/*
 * Holds one assessment report as a flat set of values that can be passed through
 * DataContractSerializer, for example in a WCF message. Each value lives in a private field with a
 * matching public property that reads and writes it directly. The class does no checking, parsing
 * or derivation of its own. Identifier strings tie the report to a user, data item, archive, grid
 * and unit. These are followed by check and review results, three signature blocks, audit stamps
 * for create, update and delete, a status byte and a last_modified stamp.
 */
using System;
using System.Data.SqlClient;
using System.Data.OleDb;

using eroStandComm;
using System.Data.Common;
using System.Runtime.Serialization;

namespace Database
{
    #region AssessmentReport2
    /// <summary>
    /// Only members marked DataMember are serialized, and with no Order set they are written in
    /// alphabetical order of their names rather than in declaration order. The contract name comes
    /// from the class name and its namespace, so renaming either, or any property, changes what
    /// peers expect on the wire.
    /// </summary>
    [DataContract]
    public class AssessmentReport2
    {
        #region -Model-

        /// <summary>
        /// Strings start as string.Empty, so an object made with new returns empty text rather than
        /// null. DataContractSerializer does not run these initializers when it builds an object,
        /// so a member missing from incoming data is left null instead.
        /// </summary>
        string _userId = string.Empty;
        string _dataId = string.Empty;
        string _archiveId = string.Empty;
        string _n_grid = string.Empty;
        string _gridId = string.Empty;
        string _checkResult = string.Empty;
        string _conclusionJudgement = string.Empty;
        string _opinion = string.Empty;
        string _reviewOpinion = string.Empty;
        string _reportDate = string.Empty;
        string _finalConclusion = string.Empty;
        string _signatureName = string.Empty;
        /// <summary>
        /// DateTime cannot be null, so an unset date is marked with
        /// DefaultValue.DefaultValueForNullDate from eroStandComm; to test whether a date was
        /// filled in, compare against that same member. Data deserialized without the member
        /// instead holds DateTime.MinValue, the default for the type.
        /// </summary>
        DateTime _signatureDate = DefaultValue.DefaultValueForNullDate;
        string _deputySignature = string.Empty;
        DateTime _deputySignatureDate = DefaultValue.DefaultValueForNullDate;
        string _assessmentStatus = string.Empty;
        string _reviewerSignature = string.Empty;
        DateTime _reviewDate = DefaultValue.DefaultValueForNullDate;
        DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        string _createdByName = string.Empty;
        string _createdById = string.Empty;
        DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        string _updatedByName = string.Empty;
        string _updatedById = string.Empty;
        DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        string _deletedById = string.Empty;
        string _deletedByName = string.Empty;
        /// <summary>
        /// Status is a byte, so it holds 0 to 255, and starts at DefaultValue.DefaultValueForByte;
        /// no values are named or checked here.
        /// </summary>
        byte _status = DefaultValue.DefaultValueForByte;
        string _unitId = string.Empty;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        #endregion

        #region -Constructor-

        /// <summary>
        /// Does nothing; all defaults come from the field initializers above, which run before this
        /// body.
        /// </summary>
        public AssessmentReport2()
        {
        }
        #endregion

        #region -Propertys-

        /// <summary>
        /// Each property below reads or writes its field directly with no validation, so null or
        /// any text is accepted, and the property name is the element name used on the wire.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get
            {
                return _userId;
            }

            set
            {
                _userId = value;
            }
        }

        [DataMember]
        public string DataId
        {
            get
            {
                return _dataId;
            }

            set
            {
                _dataId = value;
            }
        }

        [DataMember]
        public string ArchiveId
        {
            get
            {
                return _archiveId;
            }

            set
            {
                _archiveId = value;
            }
        }

        /// <summary>
        /// n_grid and GridId are separate strings; nothing here keeps them consistent.
        /// </summary>
        [DataMember]
        public string n_grid
        {
            get
            {
                return _n_grid;
            }

            set
            {
                _n_grid = value;
            }
        }

        [DataMember]
        public string GridId
        {
            get
            {
                return _gridId;
            }

            set
            {
                _gridId = value;
            }
        }

        [DataMember]
        public string CheckResult
        {
            get
            {
                return _checkResult;
            }

            set
            {
                _checkResult = value;
            }
        }

        [DataMember]
        public string ConclusionJudgement
        {
            get
            {
                return _conclusionJudgement;
            }

            set
            {
                _conclusionJudgement = value;
            }
        }

        [DataMember]
        public string Opinion
        {
            get
            {
                return _opinion;
            }

            set
            {
                _opinion = value;
            }
        }

        [DataMember]
        public string ReviewOpinion
        {
            get
            {
                return _reviewOpinion;
            }

            set
            {
                _reviewOpinion = value;
            }
        }

        /// <summary>
        /// ReportDate is kept as text while the signature, review and audit dates are DateTime; no
        /// conversion is done in either direction.
        /// </summary>
        [DataMember]
        public string ReportDate
        {
            get
            {
                return _reportDate;
            }

            set
            {
                _reportDate = value;
            }
        }

        [DataMember]
        public string FinalConclusion
        {
            get
            {
                return _finalConclusion;
            }

            set
            {
                _finalConclusion = value;
            }
        }

        [DataMember]
        public string SignatureName
        {
            get
            {
                return _signatureName;
            }

            set
            {
                _signatureName = value;
            }
        }

        /// <summary>
        /// Each signature has a name and a date stored apart, so setting SignatureName leaves
        /// SignatureDate at its unset default until that is written too.
        /// </summary>
        [DataMember]
        public DateTime SignatureDate
        {
            get
            {
                return _signatureDate;
            }

            set
            {
                _signatureDate = value;
            }
        }

        [DataMember]
        public string DeputySignature
        {
            get
            {
                return _deputySignature;
            }

            set
            {
                _deputySignature = value;
            }
        }

        [DataMember]
        public DateTime DeputySignatureDate
        {
            get
            {
                return _deputySignatureDate;
            }

            set
            {
                _deputySignatureDate = value;
            }
        }

        /// <summary>
        /// Accepts any string; no set of allowed statuses is enforced here, and it is unrelated to
        /// the byte Status.
        /// </summary>
        [DataMember]
        public string AssessmentStatus
        {
            get
            {
                return _assessmentStatus;
            }

            set
            {
                _assessmentStatus = value;
            }
        }

        [DataMember]
        public string ReviewerSignature
        {
            get
            {
                return _reviewerSignature;
            }

            set
            {
                _reviewerSignature = value;
            }
        }

        [DataMember]
        public DateTime ReviewDate
        {
            get
            {
                return _reviewDate;
            }

            set
            {
                _reviewDate = value;
            }
        }

        /// <summary>
        /// Audit fields are not stamped automatically: CreatedDate keeps its unset default unless a
        /// caller assigns it.
        /// </summary>
        [DataMember]
        public DateTime CreatedDate
        {
            get
            {
                return _createdDate;
            }

            set
            {
                _createdDate = value;
            }
        }

        [DataMember]
        public string CreatedByName
        {
            get
            {
                return _createdByName;
            }

            set
            {
                _createdByName = value;
            }
        }

        [DataMember]
        public string CreatedById
        {
            get
            {
                return _createdById;
            }

            set
            {
                _createdById = value;
            }
        }

        [DataMember]
        public DateTime UpdatedDate
        {
            get
            {
                return _updatedDate;
            }

            set
            {
                _updatedDate = value;
            }
        }

        [DataMember]
        public string UpdatedByName
        {
            get
            {
                return _updatedByName;
            }

            set
            {
                _updatedByName = value;
            }
        }

        [DataMember]
        public string UpdatedById
        {
            get
            {
                return _updatedById;
            }

            set
            {
                _updatedById = value;
            }
        }

        /// <summary>
        /// Deletion data is plain values; setting DeletedDate does not change Status or any other
        /// field.
        /// </summary>
        [DataMember]
        public DateTime DeletedDate
        {
            get
            {
                return _deletedDate;
            }

            set
            {
                _deletedDate = value;
            }
        }

        [DataMember]
        public string DeletedById
        {
            get
            {
                return _deletedById;
            }

            set
            {
                _deletedById = value;
            }
        }

        [DataMember]
        public string DeletedByName
        {
            get
            {
                return _deletedByName;
            }

            set
            {
                _deletedByName = value;
            }
        }

        [DataMember]
        public byte Status
        {
            get
            {
                return _status;
            }

            set
            {
                _status = value;
            }
        }

        [DataMember]
        public string UnitId
        {
            get
            {
                return _unitId;
            }

            set
            {
                _unitId = value;
            }
        }

        /// <summary>
        /// last_modified changes only when assigned; writing any other property leaves it as it
        /// was.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }

            set
            {
                _last_modified = value;
            }
        }

        #endregion
    }
    #endregion
}
