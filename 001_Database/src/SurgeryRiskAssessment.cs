/*
 * Carries one surgery risk assessment as a data contract. It holds anesthesia, preoperative
 * condition, postoperative observation and surgery duration, each as text plus a byte score. It
 * also holds surgery category, two byte risk levels, names, ids and sign dates for the signers,
 * incision healing, unit, status and last_modified. Like AdmissionRecord, every property is an
 * unchecked get/set over a private field, with defaults of string.Empty, false or a DefaultValue
 * constant.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The opt-in rule applies here too: only [DataMember] properties serialize, under their exact
    /// names. The contract name and namespace follow the class and the Database namespace.
    /// </summary>
    [DataContract]
    public class SurgeryRiskAssessment
    {
        /// <summary>
        /// Deserialization by DataContractSerializer skips this constructor and the field
        /// initializers. Members absent from the data end up null, zero, false or
        /// DateTime.MinValue, not the defaults shown.
        /// </summary>
        public SurgeryRiskAssessment() { }

        /// <summary>
        /// The trailing [DataMember] applies to the property on the next line, not to the field.
        /// Keep that pairing intact for every member when editing.
        /// </summary>
        private string _userId = string.Empty; [DataMember]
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

		private string _assessmentId = string.Empty; [DataMember]
		public string AssessmentId
		{
			get
			{
				return this._assessmentId;
			}
			set
			{
				this._assessmentId = value;
			}
		}

		private string _caseId = string.Empty; [DataMember]
		public string CaseId
		{
			get
			{
				return this._caseId;
			}
			set
			{
				this._caseId = value;
			}
		}

        private string _surgeryName = string.Empty; [DataMember]
        public string SurgeryName
        {
            get
            {
                return this._surgeryName;
            }
            set
            {
                this._surgeryName = value;
            }
        }

        private string _anesthesiaMethod = string.Empty; [DataMember]
        public string AnesthesiaMethod
        {
            get
            {
                return this._anesthesiaMethod;
            }
            set
            {
                this._anesthesiaMethod = value;
            }
        }

		/// <summary>
		/// Scores here are bytes, not ints as in AdmissionRecord, so they range 0 to 255. For
		/// example, casting an int of 300 stores 44 when unchecked (300 − 256) and throws when
		/// checked.
		/// </summary>
		private byte _anesthesiaScore = DefaultValue.DefaultValueForByte; [DataMember]
		public byte AnesthesiaScore
		{
			get
			{
				return this._anesthesiaScore;
			}
			set
			{
				this._anesthesiaScore = value;
			}
		}

		private string _anesthesiologistName = string.Empty; [DataMember]
		public string AnesthesiologistName
		{
			get
			{
				return this._anesthesiologistName;
			}
			set
			{
				this._anesthesiologistName = value;
			}
		}

		private string _anesthesiologistId = string.Empty; [DataMember]
		public string AnesthesiologistId
		{
			get
			{
				return this._anesthesiologistId;
			}
			set
			{
				this._anesthesiologistId = value;
			}
		}

		/// <summary>
		/// Sign dates start at DefaultValue.DefaultValueForNullDate rather than null. An unsigned
		/// entry is recognized by comparing with that constant, and the same holds for the other
		/// three sign dates.
		/// </summary>
		private DateTime _anesthesiologistSignDate = DefaultValue.DefaultValueForNullDate; [DataMember]
		public DateTime AnesthesiologistSignDate
		{
			get
			{
				return this._anesthesiologistSignDate;
			}
			set
			{
				this._anesthesiologistSignDate = value;
			}
		}

		private string _preoperativeCondition = string.Empty; [DataMember]
		public string PreoperativeCondition
		{
			get
			{
				return this._preoperativeCondition;
			}
			set
			{
				this._preoperativeCondition = value;
			}
		}

		private byte _preoperativeConditionScore = DefaultValue.DefaultValueForByte; [DataMember]
		public byte PreoperativeConditionScore
		{
			get
			{
				return this._preoperativeConditionScore;
			}
			set
			{
				this._preoperativeConditionScore = value;
			}
		}

		private string _postoperativeObservation = string.Empty; [DataMember]
		public string PostoperativeObservation
		{
			get
			{
				return this._postoperativeObservation;
			}
			set
			{
				this._postoperativeObservation = value;
			}
		}

		private byte _postoperativeObservationScore = DefaultValue.DefaultValueForByte; [DataMember]
		public byte PostoperativeObservationScore
		{
			get
			{
				return this._postoperativeObservationScore;
			}
			set
			{
				this._postoperativeObservationScore = value;
			}
		}

		private string _surgeryCategory = string.Empty; [DataMember]
		public string SurgeryCategory
		{
			get
			{
				return this._surgeryCategory;
			}
			set
			{
				this._surgeryCategory = value;
			}
		}

		/// <summary>
		/// PreoperativeRiskLevel is not computed from the scores above; the caller must set it. The
		/// same applies to PostoperativeRiskLevel.
		/// </summary>
		private byte _preoperativeRiskLevel = DefaultValue.DefaultValueForByte; [DataMember]
		public byte PreoperativeRiskLevel
		{
			get
			{
				return this._preoperativeRiskLevel;
			}
			set
			{
				this._preoperativeRiskLevel = value;
			}
		}

		private string _surgeonName = string.Empty; [DataMember]
		public string SurgeonName
		{
			get
			{
				return this._surgeonName;
			}
			set
			{
				this._surgeonName = value;
			}
		}

		private string _ssysid = string.Empty; [DataMember]
		public string ssysid
		{
			get
			{
				return this._ssysid;
			}
			set
			{
				this._ssysid = value;
			}
		}

		private DateTime _surgeonSignDate = DefaultValue.DefaultValueForNullDate; [DataMember]
		public DateTime SurgeonSignDate
		{
			get
			{
				return this._surgeonSignDate;
			}
			set
			{
				this._surgeonSignDate = value;
			}
		}

		private Boolean _emergencySurgery = false; [DataMember]
		public Boolean EmergencySurgery
		{
			get
			{
				return this._emergencySurgery;
			}
			set
			{
				this._emergencySurgery = value;
			}
		}

		/// <summary>
		/// SurgeryDuration is free text and is not parsed. SurgeryDurationScore must be set
		/// separately to match it.
		/// </summary>
		private string _surgeryDuration = string.Empty; [DataMember]
		public string SurgeryDuration
		{
			get
			{
				return this._surgeryDuration;
			}
			set
			{
				this._surgeryDuration = value;
			}
		}

		private byte _surgeryDurationScore = DefaultValue.DefaultValueForByte; [DataMember]
		public byte SurgeryDurationScore
		{
			get
			{
				return this._surgeryDurationScore;
			}
			set
			{
				this._surgeryDurationScore = value;
			}
		}

		private byte _postoperativeRiskLevel = DefaultValue.DefaultValueForByte; [DataMember]
		public byte PostoperativeRiskLevel
		{
			get
			{
				return this._postoperativeRiskLevel;
			}
			set
			{
				this._postoperativeRiskLevel = value;
			}
		}

		private string _circulatingNurse = string.Empty; [DataMember]
		public string CirculatingNurse
		{
			get
			{
				return this._circulatingNurse;
			}
			set
			{
				this._circulatingNurse = value;
			}
		}

		private string _circulatingNurseId = string.Empty; [DataMember]
		public string CirculatingNurseId
		{
			get
			{
				return this._circulatingNurseId;
			}
			set
			{
				this._circulatingNurseId = value;
			}
		}

		private DateTime _circulatingNurseSignDate = DefaultValue.DefaultValueForNullDate; [DataMember]
		public DateTime CirculatingNurseSignDate
		{
			get
			{
				return this._circulatingNurseSignDate;
			}
			set
			{
				this._circulatingNurseSignDate = value;
			}
		}

		/// <summary>
		/// IncisionHealingStatus and IncisionHealingOther are independent strings. Nothing requires
		/// the second to be filled for any value of the first.
		/// </summary>
		private string _incisionHealingStatus = string.Empty; [DataMember]
		public string IncisionHealingStatus
		{
			get
			{
				return this._incisionHealingStatus;
			}
			set
			{
				this._incisionHealingStatus = value;
			}
		}

		private string _incisionHealingOther = string.Empty; [DataMember]
		public string IncisionHealingOther
		{
			get
			{
				return this._incisionHealingOther;
			}
			set
			{
				this._incisionHealingOther = value;
			}
		}

		private string _reviewingDoctor = string.Empty; [DataMember]
		public string ReviewingDoctor
		{
			get
			{
				return this._reviewingDoctor;
			}
			set
			{
				this._reviewingDoctor = value;
			}
		}

		private string _jzysid = string.Empty; [DataMember]
		public string jzysid
		{
			get
			{
				return this._jzysid;
			}
			set
			{
				this._jzysid = value;
			}
		}

		private DateTime _reviewingDoctorSignDate = DefaultValue.DefaultValueForNullDate; [DataMember]
		public DateTime ReviewingDoctorSignDate
		{
			get
			{
				return this._reviewingDoctorSignDate;
			}
			set
			{
				this._reviewingDoctorSignDate = value;
			}
		}

        private string _unitId = string.Empty; [DataMember]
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
		/// Status is a byte whose values are not defined here. last_modified below is not set by
		/// any setter, so saving code must update it.
		/// </summary>
		private byte _status = DefaultValue.DefaultValueForByte; [DataMember]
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

		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; [DataMember]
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
