/*
 * Carries one supplementary follow-up form record across a data-contract boundary. Like the other
 * records in this namespace, it pairs each private field with one DataMember property that has no
 * logic. Besides strings, dates and the byte State, it holds two decimal measurements and a byte
 * level. These start at DefaultValue.DefaultValueForDecimal and DefaultValue.DefaultValueForByte
 * rather than at literals.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class FollowUpExtraForm
    {
        private string _yhid = string.Empty;
        private string _sfid = string.Empty;
        private string _etid = string.Empty;
        private string _zg = string.Empty;
        private DateTime _zg_swsj = DefaultValue.DefaultValueForNullDate;
        private string _zg_swyy = string.Empty;
        private string _zz = string.Empty;
        private string _zz_yy = string.Empty;
        private string _zz_jgmc = string.Empty;
        /// <summary>
        /// A measurement deliberately set equal to DefaultValue.DefaultValueForDecimal cannot be
        /// told apart from one that was never set, because both read back the same.
        /// </summary>
        private decimal _tgjc_tz = DefaultValue.DefaultValueForDecimal;
        private string _tgjc_tz_pj = string.Empty;
        private decimal _tgjc_sc = DefaultValue.DefaultValueForDecimal;
        private string _tgjc_sc_pj = string.Empty;
        private string _wyfs = string.Empty;
        private string _fstj = string.Empty;
        /// <summary>
        /// _fstj_yl backs ExerciseLevel and is a byte, so it holds only 0 to 255. An int assigned
        /// through an explicit cast in an unchecked context wraps: for example, 300 becomes 44.
        /// </summary>
        private byte _fstj_yl = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// DataContractSerializer skips this constructor and the field initializers. Decimal
        /// members missing from a payload therefore arrive as 0m, and missing strings arrive as
        /// null.
        /// </summary>
        public FollowUpExtraForm() {}

        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string FollowUpId
        {
            get { return _sfid; }
            set { _sfid = value; }
        }

        [DataMember]
        public string EntryId
        {
            get { return _etid; }
            set { _etid = value; }
        }

        [DataMember]
        public string SymptomStatus
        {
            get { return _zg; }
            set { _zg = value; }
        }

        [DataMember]
        public DateTime SymptomDate
        {
            get { return _zg_swsj; }
            set { _zg_swsj = value; }
        }

        [DataMember]
        public string SymptomReason
        {
            get { return _zg_swyy; }
            set { _zg_swyy = value; }
        }

        [DataMember]
        public string Diagnosis
        {
            get { return _zz; }
            set { _zz = value; }
        }

        [DataMember]
        public string DiagnosisReason
        {
            get { return _zz_yy; }
            set { _zz_yy = value; }
        }

        [DataMember]
        public string DiagnosisInstitution
        {
            get { return _zz_jgmc; }
            set { _zz_jgmc = value; }
        }

        /// <summary>
        /// The decimal passes through unchanged, with no unit, rounding or scale applied, so the
        /// stored precision is whatever the caller supplies.
        /// </summary>
        [DataMember]
        public decimal WeightValue
        {
            get { return _tgjc_tz; }
            set { _tgjc_tz = value; }
        }

        /// <summary>
        /// The evaluation string is stored separately from WeightValue; changing the number does
        /// not update or clear it.
        /// </summary>
        [DataMember]
        public string WeightEvaluation
        {
            get { return _tgjc_tz_pj; }
            set { _tgjc_tz_pj = value; }
        }

        [DataMember]
        public decimal HeightValue
        {
            get { return _tgjc_sc; }
            set { _tgjc_sc = value; }
        }

        [DataMember]
        public string HeightEvaluation
        {
            get { return _tgjc_sc_pj; }
            set { _tgjc_sc_pj = value; }
        }

        [DataMember]
        public string ExerciseMode
        {
            get { return _wyfs; }
            set { _wyfs = value; }
        }

        [DataMember]
        public string ExerciseCondition
        {
            get { return _fstj; }
            set { _fstj = value; }
        }

        [DataMember]
        public byte ExerciseLevel
        {
            get { return _fstj_yl; }
            set { _fstj_yl = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }

        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
