/*
 * Holds one diabetes physical-examination record as a plain data object for data-contract
 * serialization from System.Runtime.Serialization. Each private field backs one public property
 * whose getter returns it and whose setter overwrites it without checks. Fields start at empty
 * strings or at sentinel values from DefaultValue, so a newly constructed form marks unentered
 * data rather than holding zero or null. No member depends on another, so properties can be set
 * and read in any order, and the class computes nothing and enforces no cross-field rules.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// 身故靶向哨兵项目--糖尿病体检表
    /// </summary>
	#region Model
	[DataContract]
	public  class DiabetesExamForm{
	    #region variables

        /// <summary>
        /// The record, person and disease identifiers are strings that start empty. Nothing here
        /// checks them, so an unlinked form shows up as an empty value, and a setter can still
        /// replace that empty default with null.
        /// </summary>
        private string _recordId=string.Empty;
        private string _personId=string.Empty;
        private string _diseaseId=string.Empty;
        /// <summary>
        /// Numeric measurements start at DefaultValue sentinels instead of 0, so a reading that was
        /// never taken can be told apart from a real zero. Code reading these fields should compare
        /// against the same DefaultValue constant rather than against 0 or a hard-coded number.
        /// </summary>
        private decimal _temperature=DefaultValue.DefaultValueForDecimal;
        private int _pulseRate=DefaultValue.DefaultValueForInt;
        private int _breathingRate=DefaultValue.DefaultValueForInt;
        private decimal _systolicPressure=DefaultValue.DefaultValueForDecimal;
        private decimal _diastolicPressure=DefaultValue.DefaultValueForDecimal;
        private decimal _height=DefaultValue.DefaultValueForDecimal;
        private decimal _weight=DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// From here on, findings are free text. The empty string is the unfilled state, and this
        /// class applies no length or format limit.
        /// </summary>
        private string _leftVision=string.Empty;
        private string _rightVision=string.Empty;
        private string _tongueCondition=string.Empty;
        private string _motorFunction=string.Empty;
        private string _skinCondition=string.Empty;
        private string _skinOther=string.Empty;
        private string _lymphNode=string.Empty;
        private string _lungVoice=string.Empty;
        private string _lungBreathSound=string.Empty;
        private string _lungResonance=string.Empty;
        private string _lungResonanceOther=string.Empty;
        /// <summary>
        /// Unlike the other heart fields, the rhythm is stored as an int with the int sentinel
        /// default rather than as text. Any meaning of its values is defined outside this class.
        /// </summary>
        private int _heartRhythm=DefaultValue.DefaultValueForInt;
        private string _heartSound=string.Empty;
        private string _cardiacFinding=string.Empty;
        private string _abdomenTenderness=string.Empty;
        private string _abdomenMass=string.Empty;
        private string _abdomenLiver=string.Empty;
        private string _abdomenSpleen=string.Empty;
        private string _exerciseAdvice=string.Empty;
        private string _oralCavity=string.Empty;
        /// <summary>
        /// Fasting glucose is an int, unlike the decimal vital signs above. A fractional reading
        /// therefore has to be converted by the caller before it can be assigned, and an explicit
        /// cast from decimal truncates, so 6.8 becomes 6.
        /// </summary>
        private int _fastingGlucose=DefaultValue.DefaultValueForInt;
        private string _medication=string.Empty;
        private string _healthAdvice=string.Empty;
        private string _allergy=string.Empty;
        private string _examUnit=string.Empty;
        private string _examUnitId=string.Empty;
        /// <summary>
        /// DateTime is a value type and cannot be null, so a missing date is represented by
        /// DefaultValue.DefaultValueForNullDate. Checks for a missing exam or next-exam date must
        /// compare with that constant.
        /// </summary>
        private DateTime _examDate=DefaultValue.DefaultValueForNullDate;
        private string _examiner=string.Empty;
        private string _examinerId=string.Empty;
        private string _unitId=string.Empty;
        private DateTime _nextExamDate=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The created, updated and deleted stamps each pair a date with an id and a display name.
        /// Nothing in this class fills them or keeps the three of a group in step, so that is left
        /// to the code that saves the record.
        /// </summary>
        private DateTime _createdDate=DefaultValue.DefaultValueForNullDate;
        private string _createdById=string.Empty;
        private string _createdByName=string.Empty;
        private DateTime _updatedDate=DefaultValue.DefaultValueForNullDate;
        private string _updatedById=string.Empty;
        private string _updatedByName=string.Empty;
        private DateTime _deletedDate=DefaultValue.DefaultValueForNullDate;
        private string _deletedById=string.Empty;
        private string _deletedByName=string.Empty;
        /// <summary>
        /// Status is a single byte that starts at the byte sentinel. Its values are not defined in
        /// this class.
        /// </summary>
        private byte _status=DefaultValue.DefaultValueForByte;
        private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		    #endregion
		    
        #region constructor
        /// <summary>
        /// The empty constructor leaves every field at its initializer. Data-contract
        /// deserialization does not call constructors or run field initializers, so a member absent
        /// from incoming data ends up as null, 0 or DateTime.MinValue. A new instance would instead
        /// hold the empty string or DefaultValue sentinel.
        /// </summary>
        public  DiabetesExamForm(){}
        #endregion
		    #region properties
		    /// <summary>
		    /// A [DataMember] without a Name uses the property name as the serialized element name.
		    /// With no Order set, the serializer writes members alphabetically, so renaming a
		    /// property changes the data contract while moving it within the file does not.
		    /// </summary>
		    [DataMember]
		    public string RecordId{
                // Getters return the stored value directly, without copying or formatting.
                get{
                    return _recordId;
                }
                // Setters store whatever they receive, including null, negative numbers or
                // arbitrary dates. Any validation has to happen before assignment.
                set{
                     _recordId = value;

                }
            }
		    [DataMember]
		    public string PersonId{
                get{
                    return _personId;
                }
                set{
                     _personId = value;

                }
            }
		    [DataMember]
		    public string DiseaseId{
                get{
                    return _diseaseId;
                }
                set{
                     _diseaseId = value;

                }
            }
		    /// <summary>
		    /// Temperature, blood pressure, height and weight are decimal, so a value such as 36.5
		    /// keeps its exact decimal digits without binary floating-point rounding.
		    /// </summary>
		    [DataMember]
		    public decimal Temperature{
                get{
                    return _temperature;
                }
                set{
                     _temperature = value;

                }
            }
		    /// <summary>
		    /// Pulse and breathing rates are whole numbers. The int sentinel, not 0, marks a rate
		    /// that was not recorded.
		    /// </summary>
		    [DataMember]
		    public int PulseRate{
                get{
                    return _pulseRate;
                }
                set{
                     _pulseRate = value;

                }
            }
		    [DataMember]
		    public int BreathingRate{
                get{
                    return _breathingRate;
                }
                set{
                     _breathingRate = value;

                }
            }
		    [DataMember]
		    public decimal SystolicPressure{
                get{
                    return _systolicPressure;
                }
                set{
                     _systolicPressure = value;

                }
            }
		    [DataMember]
		    public decimal DiastolicPressure{
                get{
                    return _diastolicPressure;
                }
                set{
                     _diastolicPressure = value;

                }
            }
		    [DataMember]
		    public decimal Height{
                get{
                    return _height;
                }
                set{
                     _height = value;

                }
            }
		    [DataMember]
		    public decimal Weight{
                get{
                    return _weight;
                }
                set{
                     _weight = value;

                }
            }
		    [DataMember]
		    public string LeftVision{
                get{
                    return _leftVision;
                }
                set{
                     _leftVision = value;

                }
            }
		    [DataMember]
		    public string RightVision{
                get{
                    return _rightVision;
                }
                set{
                     _rightVision = value;

                }
            }
		    [DataMember]
		    public string TongueCondition{
                get{
                    return _tongueCondition;
                }
                set{
                     _tongueCondition = value;

                }
            }
		    [DataMember]
		    public string MotorFunction{
                get{
                    return _motorFunction;
                }
                set{
                     _motorFunction = value;

                }
            }
		    [DataMember]
		    public string SkinCondition{
                get{
                    return _skinCondition;
                }
                set{
                     _skinCondition = value;

                }
            }
		    [DataMember]
		    public string SkinOther{
                get{
                    return _skinOther;
                }
                set{
                     _skinOther = value;

                }
            }
		    [DataMember]
		    public string LymphNode{
                get{
                    return _lymphNode;
                }
                set{
                     _lymphNode = value;

                }
            }
		    [DataMember]
		    public string LungVoice{
                get{
                    return _lungVoice;
                }
                set{
                     _lungVoice = value;

                }
            }
		    [DataMember]
		    public string LungBreathSound{
                get{
                    return _lungBreathSound;
                }
                set{
                     _lungBreathSound = value;

                }
            }
		    [DataMember]
		    public string LungResonance{
                get{
                    return _lungResonance;
                }
                set{
                     _lungResonance = value;

                }
            }
		    [DataMember]
		    public string LungResonanceOther{
                get{
                    return _lungResonanceOther;
                }
                set{
                     _lungResonanceOther = value;

                }
            }
		    /// <summary>
		    /// HeartRhythm serializes as an integer element, while its neighbouring heart fields
		    /// serialize as strings. Changing its type would change the contract for both ends of
		    /// any exchange.
		    /// </summary>
		    [DataMember]
		    public int HeartRhythm{
                get{
                    return _heartRhythm;
                }
                set{
                     _heartRhythm = value;

                }
            }
		    [DataMember]
		    public string HeartSound{
                get{
                    return _heartSound;
                }
                set{
                     _heartSound = value;

                }
            }
		    [DataMember]
		    public string CardiacFinding{
                get{
                    return _cardiacFinding;
                }
                set{
                     _cardiacFinding = value;

                }
            }
		    [DataMember]
		    public string AbdomenTenderness{
                get{
                    return _abdomenTenderness;
                }
                set{
                     _abdomenTenderness = value;

                }
            }
		    [DataMember]
		    public string AbdomenMass{
                get{
                    return _abdomenMass;
                }
                set{
                     _abdomenMass = value;

                }
            }
		    [DataMember]
		    public string AbdomenLiver{
                get{
                    return _abdomenLiver;
                }
                set{
                     _abdomenLiver = value;

                }
            }
		    [DataMember]
		    public string AbdomenSpleen{
                get{
                    return _abdomenSpleen;
                }
                set{
                     _abdomenSpleen = value;

                }
            }
		    [DataMember]
		    public string ExerciseAdvice{
                get{
                    return _exerciseAdvice;
                }
                set{
                     _exerciseAdvice = value;

                }
            }
		    [DataMember]
		    public string OralCavity{
                get{
                    return _oralCavity;
                }
                set{
                     _oralCavity = value;

                }
            }
		    /// <summary>
		    /// Because this property is int, a serialized glucose value with a fractional part
		    /// cannot be read back into it.
		    /// </summary>
		    [DataMember]
		    public int FastingGlucose{
                get{
                    return _fastingGlucose;
                }
                set{
                     _fastingGlucose = value;

                }
            }
		    [DataMember]
		    public string Medication{
                get{
                    return _medication;
                }
                set{
                     _medication = value;

                }
            }
		    [DataMember]
		    public string HealthAdvice{
                get{
                    return _healthAdvice;
                }
                set{
                     _healthAdvice = value;

                }
            }
		    [DataMember]
		    public string Allergy{
                get{
                    return _allergy;
                }
                set{
                     _allergy = value;

                }
            }
		    [DataMember]
		    public string ExamUnit{
                get{
                    return _examUnit;
                }
                set{
                     _examUnit = value;

                }
            }
		    [DataMember]
		    public string ExamUnitId{
                get{
                    return _examUnitId;
                }
                set{
                     _examUnitId = value;

                }
            }
		    /// <summary>
		    /// ExamDate and NextExamDate are independent. Setting one neither derives nor checks
		    /// the other, so any pair of dates is stored as given.
		    /// </summary>
		    [DataMember]
		    public DateTime ExamDate{
                get{
                    return _examDate;
                }
                set{
                     _examDate = value;

                }
            }
		    [DataMember]
		    public string Examiner{
                get{
                    return _examiner;
                }
                set{
                     _examiner = value;

                }
            }
		    [DataMember]
		    public string ExaminerId{
                get{
                    return _examinerId;
                }
                set{
                     _examinerId = value;

                }
            }
		    [DataMember]
		    public string UnitId{
                get{
                    return _unitId;
                }
                set{
                     _unitId = value;

                }
            }
		    [DataMember]
		    public DateTime NextExamDate{
                get{
                    return _nextExamDate;
                }
                set{
                     _nextExamDate = value;

                }
            }
		    /// <summary>
		    /// The audit properties are serialized like the clinical ones, so a receiver of the
		    /// form also receives its creation, update and deletion stamps.
		    /// </summary>
		    [DataMember]
		    public DateTime CreatedDate{
                get{
                    return _createdDate;
                }
                set{
                     _createdDate = value;

                }
            }
		    [DataMember]
		    public string CreatedById{
                get{
                    return _createdById;
                }
                set{
                     _createdById = value;

                }
            }
		    [DataMember]
		    public string CreatedByName{
                get{
                    return _createdByName;
                }
                set{
                     _createdByName = value;

                }
            }
		    [DataMember]
		    public DateTime UpdatedDate{
                get{
                    return _updatedDate;
                }
                set{
                     _updatedDate = value;

                }
            }
		    [DataMember]
		    public string UpdatedById{
                get{
                    return _updatedById;
                }
                set{
                     _updatedById = value;

                }
            }
		    [DataMember]
		    public string UpdatedByName{
                get{
                    return _updatedByName;
                }
                set{
                     _updatedByName = value;

                }
            }
		    /// <summary>
		    /// A form whose deletion fields are filled behaves like any other instance here. How
		    /// such a record is treated is decided by the code that reads these values.
		    /// </summary>
		    [DataMember]
		    public DateTime DeletedDate{
                get{
                    return _deletedDate;
                }
                set{
                     _deletedDate = value;

                }
            }
		    [DataMember]
		    public string DeletedById{
                get{
                    return _deletedById;
                }
                set{
                     _deletedById = value;

                }
            }
		    [DataMember]
		    public string DeletedByName{
                get{
                    return _deletedByName;
                }
                set{
                     _deletedByName = value;

                }
            }
		    /// <summary>
		    /// Status travels as a byte in the contract, so only values from 0 to 255 can be
		    /// represented.
		    /// </summary>
		    [DataMember]
		    public byte Status{
                get{
                    return _status;
                }
                set{
                     _status = value;

                }
            }
		    /// <summary>
		    /// last_modified keeps its snake_case name in the contract too, because the serialized
		    /// element name is taken from the property. Renaming it would stop data exchanged under
		    /// the current name from mapping onto this member.
		    /// </summary>
		    [DataMember]
		    public DateTime last_modified{
                get{
                    return _last_modified;
                }
                set{
                     _last_modified = value;

                }
            }
		    #endregion
	}
	#endregion
}
