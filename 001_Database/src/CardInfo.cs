/*
 * Holds one card record as a plain data-contract object whose public properties each read and
 * write a private field directly, with no validation, conversion or rule linking one field to
 * another. A new instance starts from the field initializers: String.Empty for text, false for
 * flags, and constants from DefaultValue for dates and the status byte. It keeps those values
 * until a caller assigns others. The class and every property carry the data-contract attributes,
 * so the serialized shape is exactly the set of property names below, and renaming a property
 * changes the name on the wire.
 */
using System;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With no Name or Namespace given, the contract takes the class name and a namespace derived
    /// from the CLR namespace Database, so renaming or moving the class changes what serialized
    /// peers must expect.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute]
    public class CardInfo
    {

			/// <summary>
			/// Text fields begin as String.Empty, so a freshly constructed card returns no null
			/// strings until a caller assigns null; a DataContractSerializer read does not run
			/// these initializers, so members missing from the input come back null instead.
			/// </summary>
			private String _cardId = String.Empty;
			private String _personCategory = String.Empty;
			private String _personId = String.Empty;
			private String _cardType = String.Empty;
			private String _cardNo = String.Empty;
			private String _issuingUnitId = String.Empty;
			private String _issuingUnitName = String.Empty;
			/// <summary>
			/// Date fields start at DefaultValue.DefaultValueForNullDate, so code testing whether a
			/// date was ever assigned should compare against that same constant.
			/// </summary>
			private DateTime _issueDate = DefaultValue.DefaultValueForNullDate;
			private String _issuer = String.Empty;
			private bool _isTemporaryCard = false;

			/// <summary>
			/// IsCancelled, CancelDate and CancelReason are independent fields; setting one leaves
			/// the others untouched, so callers keep them consistent themselves.
			/// </summary>
			private bool _isCancelled = false;
			private DateTime _cancelDate = DefaultValue.DefaultValueForNullDate;
			private String _cancelReason = String.Empty;
			private String _recordName = String.Empty;
			/// <summary>
			/// Status is a byte here, unlike the bool Status in the other record classes of this
			/// namespace, and starts at DefaultValue.DefaultValueForByte.
			/// </summary>
			private byte _status = DefaultValue.DefaultValueForByte;
			private String _unitId = String.Empty;
			private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
			private String _createdByName = String.Empty;
			private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
			private String _deletedByName = String.Empty;

			private String _createdDeviceId = String.Empty;
			private String _deviceId = String.Empty;
			/// <summary>
			/// The field and its property keep the lower-case last_modified spelling; because the
			/// data member name comes from the property name, that exact spelling is what
			/// serialized data carries.
			/// </summary>
			private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
			private bool _isSyncDeleted = false;
		
		/// <summary>
		/// The body is empty; every starting value comes from the field initializers above, which
		/// run before it.
		/// </summary>
		public CardInfo()
		{}

        /// <summary>
        /// No property sets an Order, so DataContractSerializer writes these members in
        /// alphabetical order of name rather than in the order declared here.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
			public String CardId
		{
			get
			{
				return _cardId;
			}
			set
			{
				_cardId = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String PersonCategory
		{
			get
			{
				return _personCategory;
			}
			set
			{
				_personCategory = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String PersonId
		{
			get
			{
				return _personId;
			}
			set
			{
				_personId = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String CardType
		{
			get
			{
				return _cardType;
			}
			set
			{
				_cardType = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String CardNo
		{
			get
			{
				return _cardNo;
			}
			set
			{
				_cardNo = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String IssuingUnitId
		{
			get
			{
				return _issuingUnitId;
			}
			set
			{
				_issuingUnitId = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String IssuingUnitName
		{
			get
			{
				return _issuingUnitName;
			}
			set
			{
				_issuingUnitName = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public DateTime IssueDate
		{
			get
			{
				return _issueDate;
			}
			set
			{
				_issueDate = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String Issuer
		{
			get
			{
				return _issuer;
			}
			set
			{
				_issuer = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public bool IsTemporaryCard
		{
			get
			{
				return _isTemporaryCard;
			}
			set
			{
				_isTemporaryCard = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public bool IsCancelled
		{
			get
			{
				return _isCancelled;
			}
			set
			{
				_isCancelled = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public DateTime CancelDate
		{
			get
			{
				return _cancelDate;
			}
			set
			{
				_cancelDate = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String CancelReason
		{
			get
			{
				return _cancelReason;
			}
			set
			{
				_cancelReason = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String RecordName
		{
			get
			{
				return _recordName;
			}
			set
			{
				_recordName = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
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

		[System.Runtime.Serialization.DataMemberAttribute]
		public String UnitId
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

		[System.Runtime.Serialization.DataMemberAttribute]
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

		[System.Runtime.Serialization.DataMemberAttribute]
		public String CreatedByName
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

		/// <summary>
		/// DeletedDate and DeletedByName are stored like any other value; nothing here ties them to
		/// Status or IsSyncDeleted.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute]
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

		[System.Runtime.Serialization.DataMemberAttribute]
		public String DeletedByName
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

		[System.Runtime.Serialization.DataMemberAttribute]
		public String CreatedDeviceId
		{
			get
			{
				return _createdDeviceId;
			}
			set
			{
				_createdDeviceId = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String DeviceId
		{
			get
			{
				return _deviceId;
			}
			set
			{
				_deviceId = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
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

		/// <summary>
		/// Starts false and, like every setter in the class, stores the assigned value exactly as
		/// given.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute]
		public bool IsSyncDeleted
		{
			get
			{
				return _isSyncDeleted;
			}
			set
			{
				_isSyncDeleted = value;
			}
		}

    }
}
