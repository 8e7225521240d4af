/*
 * Holds one follow-up detail record as a plain data contract. Each value lives in a private field
 * with an initializer, and a public DataMember property reads and writes that field directly, with
 * no checks or conversion. Strings start empty, the four dates start at
 * DefaultValue.DefaultValueForNullDate, and the byte State starts at
 * DefaultValue.DefaultValueForByte. Serialization goes through the properties, so their names, not
 * the field names, form the contract.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No DataMember sets Name or Order, so DataContractSerializer writes members under their
    /// property names in alphabetical order. Renaming a property such as datatype or last_modified
    /// changes the serialized form and breaks readers of earlier payloads.
    /// </summary>
    [DataContract]
    public class FollowUpDetail2
    {
        private string _yhid = string.Empty;
        private string _etid = string.Empty;
        private string _sfid = string.Empty;
        private string _datatype = string.Empty;
        private string _jbqk = string.Empty;
        private string _xgzz = string.Empty;
        private string _jcqk = string.Empty;
        /// <summary>
        /// Date fields start at the shared null-date sentinel rather than DateTime's default. A
        /// check for an unset date must compare against DefaultValue.DefaultValueForNullDate.
        /// </summary>
        private DateTime _jcqk_sj = DefaultValue.DefaultValueForNullDate;
        private string _jcqk_jg = string.Empty;
        private string _jcjg_ff = string.Empty;
        private string _yfzl_xy = string.Empty;
        private string _yfzl_js = string.Empty;
        private string _yfzl_ks = string.Empty;
        private DateTime _yfzl_kssj = DefaultValue.DefaultValueForNullDate;
        private string _yfzl_ty = string.Empty;
        private DateTime _yfzl_ty_sj = DefaultValue.DefaultValueForNullDate;
        private string _yfzl_ty_yy = string.Empty;
        private string _grzt = string.Empty;
        private string _grzt_zdyj = string.Empty;
        private DateTime _grzt_zdsj = DefaultValue.DefaultValueForNullDate;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// DataContractSerializer builds instances without running this constructor or the field
        /// initializers. A member missing from an incoming payload therefore stays null for
        /// strings, DateTime.MinValue for dates and 0 for the byte, not the defaults above.
        /// </summary>
        public FollowUpDetail2() {}

        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            // The setter stores whatever it receives, null included, so the empty-string default
            // holds only until a caller assigns a value; every other setter here behaves the same
            // way.
            set { _yhid = value; }
        }

        [DataMember]
        public string EntryId
        {
            get { return _etid; }
            set { _etid = value; }
        }

        [DataMember]
        public string FollowUpId
        {
            get { return _sfid; }
            set { _sfid = value; }
        }

        [DataMember]
        public string datatype
        {
            get { return _datatype; }
            set { _datatype = value; }
        }

        [DataMember]
        public string BasicStatus
        {
            get { return _jbqk; }
            set { _jbqk = value; }
        }

        [DataMember]
        public string RelatedCondition
        {
            get { return _xgzz; }
            set { _xgzz = value; }
        }

        [DataMember]
        public string ExamStatus
        {
            get { return _jcqk; }
            set { _jcqk = value; }
        }

        [DataMember]
        public DateTime ExamTime
        {
            get { return _jcqk_sj; }
            set { _jcqk_sj = value; }
        }

        [DataMember]
        public string ExamResult
        {
            get { return _jcqk_jg; }
            set { _jcqk_jg = value; }
        }

        [DataMember]
        public string ExamResultMethod
        {
            get { return _jcjg_ff; }
            set { _jcjg_ff = value; }
        }

        [DataMember]
        public string DrugName
        {
            get { return _yfzl_xy; }
            set { _yfzl_xy = value; }
        }

        [DataMember]
        public string DrugDosage
        {
            get { return _yfzl_js; }
            set { _yfzl_js = value; }
        }

        [DataMember]
        public string DrugFrequency
        {
            get { return _yfzl_ks; }
            set { _yfzl_ks = value; }
        }

        [DataMember]
        public DateTime DrugStartDate
        {
            get { return _yfzl_kssj; }
            set { _yfzl_kssj = value; }
        }

        [DataMember]
        public string DrugStopStatus
        {
            get { return _yfzl_ty; }
            set { _yfzl_ty = value; }
        }

        [DataMember]
        public DateTime DrugStopDate
        {
            get { return _yfzl_ty_sj; }
            set { _yfzl_ty_sj = value; }
        }

        [DataMember]
        public string DrugStopReason
        {
            get { return _yfzl_ty_yy; }
            set { _yfzl_ty_yy = value; }
        }

        [DataMember]
        public string PersonalStatus
        {
            get { return _grzt; }
            set { _grzt = value; }
        }

        [DataMember]
        public string PersonalAdvice
        {
            get { return _grzt_zdyj; }
            set { _grzt_zdyj = value; }
        }

        [DataMember]
        public DateTime PersonalAdviceDate
        {
            get { return _grzt_zdsj; }
            set { _grzt_zdsj = value; }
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
            // State is a byte with no range check: any value from 0 to 255 is accepted, and its
            // meaning is left to whoever reads it.
            get { return _zt; }
            set { _zt = value; }
        }

        [DataMember]
        public DateTime last_modified
        {
            // Assigning other properties does not touch last_modified; it changes only when a
            // caller sets it explicitly.
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
