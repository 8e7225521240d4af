/*
 * Holds one assessment as a flat data-contract object. It carries a person's body measurements,
 * the answers to 33 questions, nine score-and-judgement pairs, report details and audit fields.
 * Every field is private and starts at a value from DefaultValue or string.Empty. Each field is
 * reached only through a public [DataMember] property whose getter returns it and whose setter
 * stores the value unchanged. The serializer reads and writes those properties, not the fields, so
 * the property names form the wire format. No member checks ranges, derives one value from another
 * or depends on the order in which properties are set.
 */
using System;
using System.Runtime.Serialization; 
using eroStandComm;


namespace Database
{ 
/// <summary>
/// The contract name is fixed as AssessmentRecord, so serialized data carries that name and not the
/// class name AssessmentRecord4. Renaming the class leaves the wire format as it is, but changing
/// Name here changes it. No contract namespace is given, so the default one, built from the CLR
/// namespace Database, is used; moving the class to another namespace changes it.
/// </summary>
[DataContract(Name = "AssessmentRecord")]
public class AssessmentRecord4
{
        /// <summary>
        /// Identifiers are strings that start empty rather than null, so a newly constructed record
        /// can be read without null checks. Nothing in this class generates, formats or validates
        /// them.
        /// </summary>
        string _recordId = string.Empty;
        string _personId = string.Empty;
        /// <summary>
        /// Weight and Height are decimals, so a value such as 172.5 keeps its exact decimal digits
        /// instead of taking a binary rounding.
        /// </summary>
        decimal _weight = DefaultValue.DefaultValueForDecimal;
        decimal _height = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Age is a byte and holds only 0 to 255. A caller narrowing an int with an unchecked cast
        /// wraps around: (byte)300 gives 44.
        /// </summary>
        byte _age = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// BodyMassIndex is stored on its own. Setting Weight or Height does not recompute it, so
        /// the three agree only if whoever fills the record sets all of them.
        /// </summary>
        decimal _bodyMassIndex = DefaultValue.DefaultValueForDecimal;


        /// <summary>
        /// Thirty-three answer slots of one byte each, kept as separate fields so that each maps to
        /// its own named data member. No allowed set of answers is enforced; any byte from 0 to 255
        /// is accepted.
        /// </summary>
        byte _question1 = DefaultValue.DefaultValueForByte;
        byte _question2 = DefaultValue.DefaultValueForByte;
        byte _question3 = DefaultValue.DefaultValueForByte;
        byte _question4 = DefaultValue.DefaultValueForByte;
        byte _question5 = DefaultValue.DefaultValueForByte;
        byte _question6 = DefaultValue.DefaultValueForByte;
        byte _question7 = DefaultValue.DefaultValueForByte;
        byte _question8 = DefaultValue.DefaultValueForByte;
        byte _question9 = DefaultValue.DefaultValueForByte;
        byte _question10 = DefaultValue.DefaultValueForByte;
        byte _question11 = DefaultValue.DefaultValueForByte;
        byte _question12 = DefaultValue.DefaultValueForByte;
        byte _question13 = DefaultValue.DefaultValueForByte;
        byte _question14 = DefaultValue.DefaultValueForByte;
        byte _question15 = DefaultValue.DefaultValueForByte;
        byte _question16 = DefaultValue.DefaultValueForByte;
        byte _question17 = DefaultValue.DefaultValueForByte;
        byte _question18 = DefaultValue.DefaultValueForByte;
        byte _question19 = DefaultValue.DefaultValueForByte;
        byte _question20 = DefaultValue.DefaultValueForByte;
        byte _question21 = DefaultValue.DefaultValueForByte;
        byte _question22 = DefaultValue.DefaultValueForByte;
        byte _question23 = DefaultValue.DefaultValueForByte;
        byte _question24 = DefaultValue.DefaultValueForByte;
        byte _question25 = DefaultValue.DefaultValueForByte;
        byte _question26 = DefaultValue.DefaultValueForByte;
        byte _question27 = DefaultValue.DefaultValueForByte;
        byte _question28 = DefaultValue.DefaultValueForByte;
        byte _question29 = DefaultValue.DefaultValueForByte;
        byte _question30 = DefaultValue.DefaultValueForByte;
        byte _question31 = DefaultValue.DefaultValueForByte;
        byte _question32 = DefaultValue.DefaultValueForByte;
        byte _question33 = DefaultValue.DefaultValueForByte;


        /// <summary>
        /// Nine pairs follow one pattern: a byte ...Default and a string ...Judgement sharing a
        /// prefix. Nothing links the two halves of a pair, so updating one leaves its partner as it
        /// was.
        /// </summary>
        byte _qxzDefault = DefaultValue.DefaultValueForByte;
        string _qxzJudgement = string.Empty;
        byte _yxzDefault = DefaultValue.DefaultValueForByte;
        string _yxzJudgement = string.Empty;
        byte _yinxzDefault = DefaultValue.DefaultValueForByte;
        string _yinxzJudgement = string.Empty;
        byte _tszDefault = DefaultValue.DefaultValueForByte;
        string _tszJudgement = string.Empty;
        byte _srzDefault = DefaultValue.DefaultValueForByte;
        string _srzJudgement = string.Empty;
        byte _xyzDefault = DefaultValue.DefaultValueForByte;
        string _xyzJudgement = string.Empty;
        byte _qyzDefault = DefaultValue.DefaultValueForByte;
        string _qyzJudgement = string.Empty;
        byte _tbzDefault = DefaultValue.DefaultValueForByte;
        string _tbzJudgement = string.Empty;
        byte _qhzDefault = DefaultValue.DefaultValueForByte;
        string _qhzJudgement = string.Empty;


        /// <summary>
        /// ChestType and AlarmField each have an ...Other companion string (ChestTypeOther is
        /// declared near the end). The two strings of a pair are set independently.
        /// </summary>
        string _chestType = string.Empty;
        string _alarmField = string.Empty;
        string _alarmFieldOther = string.Empty;
        /// <summary>
        /// DateTime is a value type and cannot be null, so unset dates start at
        /// DefaultValue.DefaultValueForNullDate. Comparing against that same constant is the only
        /// way this class offers to tell an unset date apart.
        /// </summary>
        DateTime _reportDate = DefaultValue.DefaultValueForNullDate;
        string _reportDoctor = string.Empty;
        /// <summary>
        /// Status is a bare byte; this class defines no meanings for its values.
        /// </summary>
        byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The created, updated and deleted groups each pair a date with a user id and a user name.
        /// None of the setters stamps them, so the caller fills every part of a group.
        /// </summary>
        string _unitId = string.Empty;
        DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        string _createdByUserId = string.Empty;
        string _createdByUserName = string.Empty;
        DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        string _updatedByUserId = string.Empty;
        string _updatedByUserName = string.Empty;
        DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        string _deletedByUserId = string.Empty;
        string _deletedByUserName = string.Empty;
        /// <summary>
        /// _last_modified is separate from _updatedDate, and setting one leaves the other
        /// unchanged.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        string _chestTypeOther = string.Empty;
        /// <summary>
        /// Scope is a decimal and, like the measurements, is stored exactly as set.
        /// </summary>
        decimal _scope = DefaultValue.DefaultValueForDecimal;


        /// <summary>
        /// The setters accept null even though the fields start as string.Empty, so the getter
        /// returns null after a null is assigned. DataContractSerializer creates the object without
        /// running field initializers. A member missing from incoming data therefore keeps its type
        /// default (null, 0 or DateTime.MinValue) instead of the DefaultValue constants above.
        /// </summary>
        [DataMember]
		public string RecordId 
		{
			get 
			{
				return this._recordId;
			}
			set 
			{
				this._recordId = value;
			}
        }

        [DataMember]
		public string PersonId 
		{
			get 
			{
				return this._personId;
			}
			set 
			{
				this._personId = value;
			}
        }

        [DataMember]
		public decimal Weight 
		{
			get 
			{
				return this._weight;
			}
			set 
			{
				this._weight = value;
			}
        }

        [DataMember]
		public decimal Height 
		{
			get 
			{
				return this._height;
			}
			set 
			{
				this._height = value;
			}
        }

        /// <summary>
        /// The setter takes any byte. Age is stored as given and is not worked out from a date
        /// anywhere in this class.
        /// </summary>
        [DataMember]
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

        [DataMember]
		public decimal BodyMassIndex 
		{
			get 
			{
				return this._bodyMassIndex;
			}
			set 
			{
				this._bodyMassIndex = value;
			}
        }

        /// <summary>
        /// No [DataMember] sets an Order, so the serializer writes members alphabetically by name.
        /// Question10 through Question19 therefore come before Question2 in the stream, and the
        /// declaration order here does not set the wire order.
        /// </summary>
        [DataMember]
		public byte Question1 
		{
			get 
			{
				return this._question1;
			}
			set 
			{
				this._question1 = value;
			}
        }

        [DataMember]
		public byte Question2 
		{
			get 
			{
				return this._question2;
			}
			set 
			{
				this._question2 = value;
			}
        }

        [DataMember]
		public byte Question3 
		{
			get 
			{
				return this._question3;
			}
			set 
			{
				this._question3 = value;
			}
        }

        [DataMember]
		public byte Question4 
		{
			get 
			{
				return this._question4;
			}
			set 
			{
				this._question4 = value;
			}
        }

        [DataMember]
		public byte Question5 
		{
			get 
			{
				return this._question5;
			}
			set 
			{
				this._question5 = value;
			}
        }

        [DataMember]
		public byte Question6 
		{
			get 
			{
				return this._question6;
			}
			set 
			{
				this._question6 = value;
			}
        }

        [DataMember]
		public byte Question7 
		{
			get 
			{
				return this._question7;
			}
			set 
			{
				this._question7 = value;
			}
        }

        [DataMember]
		public byte Question8 
		{
			get 
			{
				return this._question8;
			}
			set 
			{
				this._question8 = value;
			}
        }

        [DataMember]
		public byte Question9 
		{
			get 
			{
				return this._question9;
			}
			set 
			{
				this._question9 = value;
			}
        }

        [DataMember]
		public byte Question10 
		{
			get 
			{
				return this._question10;
			}
			set 
			{
				this._question10 = value;
			}
        }

        [DataMember]
		public byte Question11 
		{
			get 
			{
				return this._question11;
			}
			set 
			{
				this._question11 = value;
			}
        }

        [DataMember]
		public byte Question12 
		{
			get 
			{
				return this._question12;
			}
			set 
			{
				this._question12 = value;
			}
        }

        [DataMember]
		public byte Question13 
		{
			get 
			{
				return this._question13;
			}
			set 
			{
				this._question13 = value;
			}
        }

        [DataMember]
		public byte Question14 
		{
			get 
			{
				return this._question14;
			}
			set 
			{
				this._question14 = value;
			}
        }

        [DataMember]
		public byte Question15 
		{
			get 
			{
				return this._question15;
			}
			set 
			{
				this._question15 = value;
			}
        }

        [DataMember]
		public byte Question16 
		{
			get 
			{
				return this._question16;
			}
			set 
			{
				this._question16 = value;
			}
        }

        [DataMember]
		public byte Question17 
		{
			get 
			{
				return this._question17;
			}
			set 
			{
				this._question17 = value;
			}
        }

        [DataMember]
		public byte Question18 
		{
			get 
			{
				return this._question18;
			}
			set 
			{
				this._question18 = value;
			}
        }

        [DataMember]
		public byte Question19 
		{
			get 
			{
				return this._question19;
			}
			set 
			{
				this._question19 = value;
			}
        }

        [DataMember]
		public byte Question20 
		{
			get 
			{
				return this._question20;
			}
			set 
			{
				this._question20 = value;
			}
        }

        [DataMember]
		public byte Question21 
		{
			get 
			{
				return this._question21;
			}
			set 
			{
				this._question21 = value;
			}
        }

        [DataMember]
		public byte Question22 
		{
			get 
			{
				return this._question22;
			}
			set 
			{
				this._question22 = value;
			}
        }

        [DataMember]
		public byte Question23 
		{
			get 
			{
				return this._question23;
			}
			set 
			{
				this._question23 = value;
			}
        }

        [DataMember]
		public byte Question24 
		{
			get 
			{
				return this._question24;
			}
			set 
			{
				this._question24 = value;
			}
        }

        [DataMember]
		public byte Question25 
		{
			get 
			{
				return this._question25;
			}
			set 
			{
				this._question25 = value;
			}
        }

        [DataMember]
		public byte Question26 
		{
			get 
			{
				return this._question26;
			}
			set 
			{
				this._question26 = value;
			}
        }

        [DataMember]
		public byte Question27 
		{
			get 
			{
				return this._question27;
			}
			set 
			{
				this._question27 = value;
			}
        }

        [DataMember]
		public byte Question28 
		{
			get 
			{
				return this._question28;
			}
			set 
			{
				this._question28 = value;
			}
        }

        [DataMember]
		public byte Question29 
		{
			get 
			{
				return this._question29;
			}
			set 
			{
				this._question29 = value;
			}
        }

        [DataMember]
		public byte Question30 
		{
			get 
			{
				return this._question30;
			}
			set 
			{
				this._question30 = value;
			}
        }

        [DataMember]
		public byte Question31 
		{
			get 
			{
				return this._question31;
			}
			set 
			{
				this._question31 = value;
			}
        }

        [DataMember]
		public byte Question32 
		{
			get 
			{
				return this._question32;
			}
			set 
			{
				this._question32 = value;
			}
        }

        [DataMember]
		public byte Question33 
		{
			get 
			{
				return this._question33;
			}
			set 
			{
				this._question33 = value;
			}
        }

        /// <summary>
        /// QxzDefault and the other ...Default properties carry only a byte. The matching
        /// ...Judgement string is a separate member and is never derived from it.
        /// </summary>
        [DataMember]
		public byte QxzDefault 
		{
			get 
			{
				return this._qxzDefault;
			}
			set 
			{
				this._qxzDefault = value;
			}
        }

        /// <summary>
        /// Judgements start as an empty string, so a judgement that was never set cannot be told
        /// apart from one explicitly set to empty.
        /// </summary>
        [DataMember]
		public string QxzJudgement 
		{
			get 
			{
				return this._qxzJudgement;
			}
			set 
			{
				this._qxzJudgement = value;
			}
        }

        [DataMember]
		public byte YxzDefault 
		{
			get 
			{
				return this._yxzDefault;
			}
			set 
			{
				this._yxzDefault = value;
			}
        }

        [DataMember]
		public string YxzJudgement 
		{
			get 
			{
				return this._yxzJudgement;
			}
			set 
			{
				this._yxzJudgement = value;
			}
        }

        [DataMember]
		public byte YinxzDefault 
		{
			get 
			{
				return this._yinxzDefault;
			}
			set 
			{
				this._yinxzDefault = value;
			}
        }

        [DataMember]
		public string YinxzJudgement 
		{
			get 
			{
				return this._yinxzJudgement;
			}
			set 
			{
				this._yinxzJudgement = value;
			}
        }

        [DataMember]
		public byte TszDefault 
		{
			get 
			{
				return this._tszDefault;
			}
			set 
			{
				this._tszDefault = value;
			}
        }

        [DataMember]
		public string TszJudgement 
		{
			get 
			{
				return this._tszJudgement;
			}
			set 
			{
				this._tszJudgement = value;
			}
        }

        [DataMember]
		public byte SrzDefault 
		{
			get 
			{
				return this._srzDefault;
			}
			set 
			{
				this._srzDefault = value;
			}
        }

        [DataMember]
		public string SrzJudgement 
		{
			get 
			{
				return this._srzJudgement;
			}
			set 
			{
				this._srzJudgement = value;
			}
        }

        [DataMember]
		public byte XyzDefault 
		{
			get 
			{
				return this._xyzDefault;
			}
			set 
			{
				this._xyzDefault = value;
			}
        }

        [DataMember]
		public string XyzJudgement 
		{
			get 
			{
				return this._xyzJudgement;
			}
			set 
			{
				this._xyzJudgement = value;
			}
        }

        [DataMember]
		public byte QyzDefault 
		{
			get 
			{
				return this._qyzDefault;
			}
			set 
			{
				this._qyzDefault = value;
			}
        }

        [DataMember]
		public string QyzJudgement 
		{
			get 
			{
				return this._qyzJudgement;
			}
			set 
			{
				this._qyzJudgement = value;
			}
        }

        [DataMember]
		public byte TbzDefault 
		{
			get 
			{
				return this._tbzDefault;
			}
			set 
			{
				this._tbzDefault = value;
			}
        }

        [DataMember]
		public string TbzJudgement 
		{
			get 
			{
				return this._tbzJudgement;
			}
			set 
			{
				this._tbzJudgement = value;
			}
        }

        [DataMember]
		public byte QhzDefault 
		{
			get 
			{
				return this._qhzDefault;
			}
			set 
			{
				this._qhzDefault = value;
			}
        }

        [DataMember]
		public string QhzJudgement 
		{
			get 
			{
				return this._qhzJudgement;
			}
			set 
			{
				this._qhzJudgement = value;
			}
        }

        [DataMember]
		public string ChestType 
		{
			get 
			{
				return this._chestType;
			}
			set 
			{
				this._chestType = value;
			}
        }

        [DataMember]
		public string AlarmField 
		{
			get 
			{
				return this._alarmField;
			}
			set 
			{
				this._alarmField = value;
			}
        }

        [DataMember]
		public string AlarmFieldOther 
		{
			get 
			{
				return this._alarmFieldOther;
			}
			set 
			{
				this._alarmFieldOther = value;
			}
        }

        /// <summary>
        /// ReportDate and ReportDoctor are stored as given, so a record can hold a doctor with an
        /// unset date, or the reverse.
        /// </summary>
        [DataMember]
		public DateTime ReportDate 
		{
			get 
			{
				return this._reportDate;
			}
			set 
			{
				this._reportDate = value;
			}
        }

        [DataMember]
		public string ReportDoctor 
		{
			get 
			{
				return this._reportDoctor;
			}
			set 
			{
				this._reportDoctor = value;
			}
        }

        [DataMember]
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

        [DataMember]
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

        [DataMember]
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

        [DataMember]
		public string CreatedByUserId 
		{
			get 
			{
				return this._createdByUserId;
			}
			set 
			{
				this._createdByUserId = value;
			}
        }

        [DataMember]
		public string CreatedByUserName 
		{
			get 
			{
				return this._createdByUserName;
			}
			set 
			{
				this._createdByUserName = value;
			}
        }

        [DataMember]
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

        [DataMember]
		public string UpdatedByUserId 
		{
			get 
			{
				return this._updatedByUserId;
			}
			set 
			{
				this._updatedByUserId = value;
			}
        }

        [DataMember]
		public string UpdatedByUserName 
		{
			get 
			{
				return this._updatedByUserName;
			}
			set 
			{
				this._updatedByUserName = value;
			}
        }

        /// <summary>
        /// DeletedDate and the deleted-by pair are plain data. Assigning them neither removes the
        /// record nor changes Status.
        /// </summary>
        [DataMember]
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

        [DataMember]
		public string DeletedByUserId 
		{
			get 
			{
				return this._deletedByUserId;
			}
			set 
			{
				this._deletedByUserId = value;
			}
        }

        [DataMember]
		public string DeletedByUserName 
		{
			get 
			{
				return this._deletedByUserName;
			}
			set 
			{
				this._deletedByUserName = value;
			}
        }

        /// <summary>
        /// The property keeps the underscore spelling, and since [DataMember] sets no Name,
        /// last_modified is also the exact serialized member name. Renaming it changes the wire
        /// format.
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

        /// <summary>
        /// ChestTypeOther sits near the end of the property list, but its position has no effect on
        /// the serialized order, which is alphabetical.
        /// </summary>
        [DataMember]
		public string ChestTypeOther 
		{
			get 
			{
				return this._chestTypeOther;
			}
			set 
			{
				this._chestTypeOther = value;
			}
        }

        [DataMember]
		public decimal Scope 
		{
			get 
			{
				return this._scope;
			}
			set 
			{
				this._scope = value;
			}
        }


}
}
