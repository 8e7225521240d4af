/*
 * Holds one evaluation entry as a plain data record for data contract serialization: each value
 * sits in a private field behind a public property, and only the properties are marked for
 * serialization. Nothing is computed or checked here; each setter stores what it is given and each
 * getter returns it unchanged. Strings start empty and the numeric, byte and date fields start at
 * shared defaults from eroStandComm.DefaultValue, so a newly constructed record holds no null
 * text.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// With this attribute only members carrying DataMemberAttribute are serialized; the private
    /// fields below are unmarked, so their values travel only through the matching properties.
    /// </summary>
    [DataContractAttribute]
    public class AppEvaluationRecord
    {
        /// <summary>
        /// These initializers run on normal construction but not when DataContractSerializer
        /// rebuilds an instance, because it skips constructors and field initializers; a member
        /// missing from the incoming data then stays null or zero instead of taking the default
        /// shown here.
        /// </summary>
        private string _userId = string.Empty;
        private string _appEvaluationId = string.Empty;
        private string _appAnalysisId = string.Empty;
        private string _deptCode = string.Empty;
        private string _name = string.Empty;
        private string _unit = string.Empty;
        /// <summary>
        /// Unlike the other non-string fields, this one starts at the language default of false
        /// rather than a shared default value.
        /// </summary>
        private bool _isEvaluated = false;
        /// <summary>
        /// The three rates start at the same shared default, and no code here links them: setting
        /// either rate leaves Percentage unchanged.
        /// </summary>
        private double _actualIncomeRate = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _targetIncomeRate = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _percentage = eroStandComm.DefaultValue.DefaultValueForDouble;
        private string _evaluation = string.Empty;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        /// <summary>
        /// The date fields start at the shared null-date default, so code testing whether a date
        /// was set must compare against that same value, since a DateTime can never hold null.
        /// </summary>
        private DateTime _version = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _creatorId = string.Empty;
        private string _creatorName = string.Empty;
        private DateTime _updatedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Empty; all starting values come from the field initializers, which run before this body.
        /// </summary>
        public AppEvaluationRecord ()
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
                // No null or format check: assigning null replaces the empty-string default, and
                // the other string setters behave the same way.
                this._userId = value;
            }
        }

        [DataMemberAttribute]
        public string AppEvaluationId
        {
            get
            {
                return this._appEvaluationId;
            }
            set
            {
                this._appEvaluationId = value;
            }
        }

        [DataMemberAttribute]
        public string AppAnalysisId
        {
            get
            {
                return this._appAnalysisId;
            }
            set
            {
                this._appAnalysisId = value;
            }
        }

        [DataMemberAttribute]
        public string DeptCode
        {
            get
            {
                return this._deptCode;
            }
            set
            {
                this._deptCode = value;
            }
        }

        [DataMemberAttribute]
        public string Name
        {
            get
            {
                return this._name;
            }
            set
            {
                this._name = value;
            }
        }

        [DataMemberAttribute]
        public string Unit
        {
            get
            {
                return this._unit;
            }
            set
            {
                this._unit = value;
            }
        }

        [DataMemberAttribute]
        public bool IsEvaluated
        {
            get
            {
                return this._isEvaluated;
            }
            set
            {
                this._isEvaluated = value;
            }
        }

        [DataMemberAttribute]
        public double ActualIncomeRate
        {
            get
            {
                return this._actualIncomeRate;
            }
            set
            {
                this._actualIncomeRate = value;
            }
        }

        [DataMemberAttribute]
        public double TargetIncomeRate
        {
            get
            {
                return this._targetIncomeRate;
            }
            set
            {
                this._targetIncomeRate = value;
            }
        }

        [DataMemberAttribute]
        public double Percentage
        {
            get
            {
                return this._percentage;
            }
            set
            {
                this._percentage = value;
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

        /// <summary>
        /// Stored as a byte, so any assigned value lies between 0 and 255; this class gives no
        /// meaning to particular codes.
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
        /// An ordinary DateTime member; nothing in this class updates it, or UpdatedDate, when
        /// other properties change.
        /// </summary>
        [DataMemberAttribute]
        public DateTime Version
        {
            get
            {
                return this._version;
            }
            set
            {
                this._version = value;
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
        public string CreatorId
        {
            get
            {
                return this._creatorId;
            }
            set
            {
                this._creatorId = value;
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

        /// <summary>
        /// Like every member above, this is serialized under its property name, because the
        /// attribute sets no Name or Order.
        /// </summary>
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


    }
}
