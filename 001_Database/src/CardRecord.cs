/*
 * Carries one card row as a data-contract object. Each private field is initialized inline and
 * exposed through one public [DataMember] property, whose getter and setter only read and write
 * that field, with no validation or conversion, so a setter also stores null. LogId through UserId
 * at the top and Remark, State, UnitId and last_modified at the end have the same names and types
 * in DiseaseRecord and PersonalInfoRecord, so changing one of them here leaves the three classes
 * out of step unless the others follow.
 */
namespace Database {
	using System;
using System.Runtime.Serialization;
	

	#region CardRecord
    /// <summary>
    /// With [DataContract], only [DataMember] properties are serialized and the private fields are
    /// skipped. With no Name given, each property name, case included, is the serialized element
    /// name, so renaming a property changes the serialized form.
    /// </summary>
    [DataContract]
	public class CardRecord
	{
        #region private

        private string _rzid = string.Empty;

        private string _czyid = string.Empty;

        private string _czyxm = string.Empty;

        /// <summary>
        /// Date fields start from eroStandComm.DefaultValue.DefaultValueForNullDate only when the
        /// object is created with new. DataContractSerializer builds instances without running
        /// field initializers, so a date absent from incoming data arrives as default(DateTime) and
        /// a missing string as null.
        /// </summary>
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;

        private string _status = string.Empty;

        private string _rzbz = string.Empty;

        private string _yhid = string.Empty;

        private string _kxxid = string.Empty;

        private string _grid = string.Empty;

        private string _patientid = string.Empty;

        private string _rylb = string.Empty;

        private string _klx = string.Empty;

        private string _kh = string.Empty;

        private string _fkdwid = string.Empty;

        private string _fkdwmc = string.Empty;

        private DateTime _fkrq = eroStandComm.DefaultValue.DefaultValueForNullDate;

        private string _fkr = string.Empty;

        private Boolean _zxk = false;

        private DateTime _zxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;

        private string _zxyy = string.Empty;

        private string _bz = string.Empty;

        /// <summary>
        /// State is a byte, so it holds 0 to 255; an unchecked cast of an int such as 300 stores
        /// 44.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;

        private string _dwid = string.Empty;

        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        #endregion

        #region constructor
        /// <summary>
        /// The constructor adds nothing to the field initializers: strings start empty, IsCancelled
        /// false, and dates and State at the eroStandComm defaults.
        /// </summary>
        public CardRecord()
        {
        }

        #endregion
        
        #region property

        [DataMember]
        public string LogId
        {
            get { return _rzid; }
            set { _rzid = value; }
        }

        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }

        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }

        [DataMember]
        public DateTime RecordDate
        {
            get { return _rq; }
            set { _rq = value; }
        }

        /// <summary>
        /// The lowercase name status is also its serialized element name, so a change of case
        /// alters the contract.
        /// </summary>
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }

        [DataMember]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }

        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string CardId
        {
            get { return _kxxid; }
            set { _kxxid = value; }
        }

        [DataMember]
        public string PersonId
        {
            get { return _grid; }
            set { _grid = value; }
        }

        [DataMember]
        public string patientid
        {
            get { return _patientid; }
            set { _patientid = value; }
        }

        [DataMember]
        public string PersonCategory
        {
            get { return _rylb; }
            set { _rylb = value; }
        }

        [DataMember]
        public string CardType
        {
            get { return _klx; }
            set { _klx = value; }
        }

        [DataMember]
        public string CardNumber
        {
            get { return _kh; }
            set { _kh = value; }
        }

        [DataMember]
        public string IssuingUnitId
        {
            get { return _fkdwid; }
            set { _fkdwid = value; }
        }

        [DataMember]
        public string IssuingUnitName
        {
            get { return _fkdwmc; }
            set { _fkdwmc = value; }
        }

        [DataMember]
        public DateTime IssueDate
        {
            get { return _fkrq; }
            set { _fkrq = value; }
        }

        [DataMember]
        public string Issuer
        {
            get { return _fkr; }
            set { _fkr = value; }
        }

        /// <summary>
        /// IsCancelled, CancelDate and CancelReason are independent: setting the flag neither fills
        /// nor clears the date or reason, so keeping them consistent is left to callers.
        /// </summary>
        [DataMember]
        public Boolean IsCancelled
        {
            get { return _zxk; }
            set { _zxk = value; }
        }

        [DataMember]
        public DateTime CancelDate
        {
            get { return _zxrq; }
            set { _zxrq = value; }
        }

        [DataMember]
        public string CancelReason
        {
            get { return _zxyy; }
            set { _zxyy = value; }
        }

        [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz = value; }
        }

        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// Nothing in the class stamps last_modified when other properties change; it holds
        /// whatever was last assigned.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        #endregion
    }	
	#endregion
}
