/*
 * Carries one disease row as a data-contract object with the same field-and-property shape as
 * CardRecord, where each [DataMember] property passes straight through to its private field.
 * Between the shared leading members (LogId to UserId, then PersonId) and the shared trailing ones
 * (Remark to last_modified) sit the event, category, Icd10, discovery and exam members. All of
 * these are stored exactly as given, with no checks between them.
 */
namespace Database {
	using System;
using System.Runtime.Serialization;


	#region DiseaseRecord
    /// <summary>
    /// No [DataMember] sets Order, so DataContractSerializer writes members in ordinal alphabetical
    /// order rather than declaration order. For example, Category is written before EventId even
    /// though EventId is declared first, and lowercase names such as dybid sort after every
    /// capitalized one.
    /// </summary>
    [DataContract]
	public class DiseaseRecord
	{
        #region private

        private string _rzid = string.Empty;

        private string _czyid = string.Empty;

        private string _czyxm = string.Empty;

        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;

        private string _status = string.Empty;

        private string _rzbz = string.Empty;

        private string _yhid = string.Empty;

        private string _grid = string.Empty;

        private string _sjid = string.Empty;

        /// <summary>
        /// Category and CategoryName are set separately, so nothing keeps the name in line with the
        /// value; Icd10Code and Icd10Name behave the same way.
        /// </summary>
        private string _dl = string.Empty;

        private string _lbmc = string.Empty;

        private string _icd10_bm = string.Empty;

        private string _icd10_mc = string.Empty;

        private string _sm = string.Empty;

        /// <summary>
        /// DiscoveryTime is a string, unlike the DateTime ExamDate, so any text is accepted and no
        /// parsing, format or range check happens here.
        /// </summary>
        private string _fxsj = string.Empty;

        private string _fxsd = string.Empty;

        private string _dyb = string.Empty;

        /// <summary>
        /// dybid keeps its lowercase property name, which is also its serialized element name,
        /// unlike SourceTable just above it.
        /// </summary>
        private string _dybid = string.Empty;

        private string _fxyz = string.Empty;

        /// <summary>
        /// DiscoveryPersonCode is a byte kept apart from the DiscoveryPerson string; setting one
        /// does not change the other, and the byte is limited to 0 to 255.
        /// </summary>
        private byte _fxyz2 = eroStandComm.DefaultValue.DefaultValueForByte;

        /// <summary>
        /// ExamStatus is a byte and does not gate ExamDate, ExamUnit, ExamDoctor or ExamReason, so
        /// any combination can be stored, such as an ExamStatus of 0 alongside a set ExamDate.
        /// </summary>
        private byte _jczt = eroStandComm.DefaultValue.DefaultValueForByte;

        private DateTime _jcsj = eroStandComm.DefaultValue.DefaultValueForNullDate;

        private string _jcdw = string.Empty;

        private string _jcys = string.Empty;

        private string _jcyy = string.Empty;

        private string _bz = string.Empty;

        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;

        private string _dwid = string.Empty;

        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        #endregion

        #region constructor
        /// <summary>
        /// A new instance has empty strings and the eroStandComm byte and date defaults. After
        /// deserialization those initializers have not run, so any member missing from the data is
        /// left null or zero instead.
        /// </summary>
        public DiseaseRecord()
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
        public string PersonId
        {
            get { return _grid; }
            set { _grid = value; }
        }

        [DataMember]
        public string EventId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }

        [DataMember]
        public string Category
        {
            get { return _dl; }
            set { _dl = value; }
        }

        [DataMember]
        public string CategoryName
        {
            get { return _lbmc; }
            set { _lbmc = value; }
        }

        [DataMember]
        public string Icd10Code
        {
            get { return _icd10_bm; }
            set { _icd10_bm = value; }
        }

        [DataMember]
        public string Icd10Name
        {
            get { return _icd10_mc; }
            set { _icd10_mc = value; }
        }

        [DataMember]
        public string Description
        {
            get { return _sm; }
            set { _sm = value; }
        }

        [DataMember]
        public string DiscoveryTime
        {
            get { return _fxsj; }
            set { _fxsj = value; }
        }

        [DataMember]
        public string DiscoveryPlace
        {
            get { return _fxsd; }
            set { _fxsd = value; }
        }

        [DataMember]
        public string SourceTable
        {
            get { return _dyb; }
            set { _dyb = value; }
        }

        [DataMember]
        public string dybid
        {
            get { return _dybid; }
            set { _dybid = value; }
        }

        [DataMember]
        public string DiscoveryPerson
        {
            get { return _fxyz; }
            set { _fxyz = value; }
        }

        [DataMember]
        public byte DiscoveryPersonCode
        {
            get { return _fxyz2; }
            set { _fxyz2 = value; }
        }

        [DataMember]
        public byte ExamStatus
        {
            get { return _jczt; }
            set { _jczt = value; }
        }

        [DataMember]
        public DateTime ExamDate
        {
            get { return _jcsj; }
            set { _jcsj = value; }
        }

        [DataMember]
        public string ExamUnit
        {
            get { return _jcdw; }
            set { _jcdw = value; }
        }

        [DataMember]
        public string ExamDoctor
        {
            get { return _jcys; }
            set { _jcys = value; }
        }

        [DataMember]
        public string ExamReason
        {
            get { return _jcyy; }
            set { _jcyy = value; }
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
        /// Plain pass-through; no code here updates it when other members change.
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
