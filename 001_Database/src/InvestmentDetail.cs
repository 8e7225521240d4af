/*
 * Holds a flat set of identifier, notice, two-round investment and reporting values as a
 * serializable data contract, with no logic beyond plain get/set properties over private fields.
 * Every property carries [DataMember], so a DataContractSerializer writes and reads all of them
 * under their property names, while the backing fields stay out of the contract. Each field starts
 * at String.Empty or at a value taken from DefaultValue in eroStandComm, not at null or the CLR
 * default, so a newly constructed object has no null strings. Nothing here links, validates or
 * computes values: each property is set and read on its own.
 */
using eroStandComm;
using System;
using System.Data.SqlClient;
using System.Data.SqlTypes;
using System.Runtime.Serialization;

namespace Database
    {
    [DataContract]
    public class InvestmentDetail
        {
        /// <summary>
        /// The empty constructor leaves every field at its initializer. DataContractSerializer
        /// neither calls it nor runs field initializers when it reads, so a member missing from an
        /// incoming payload ends up null, DateTime.MinValue or 0, not the DefaultValue or
        /// String.Empty start shown below.
        /// </summary>
        public InvestmentDetail()
            {
            }
        /// <summary>
        /// The setter accepts any value, so a caller can still store null here despite the
        /// String.Empty start; the same holds for every string property in the class.
        /// </summary>
        String _userId = String.Empty;
        /// <summary>
        /// Data contracts are opt-in, so removing this attribute drops the property from serialized
        /// output, and renaming the property changes its contract member name and stops matching
        /// payloads written under the old name.
        /// </summary>
        [DataMember]
        public String UserId
            {
            get { return this._userId; }
            set { this._userId = value; }
            }
        String _registrationId = String.Empty;
        [DataMember]
        public String RegistrationId
            {
            get { return this._registrationId; }
            set { this._registrationId = value; }
            }
        String _patentId = String.Empty;
        [DataMember]
        public String PatentId
            {
            get { return this._patentId; }
            set { this._patentId = value; }
            }
        String _checkId = String.Empty;
        [DataMember]
        public String CheckId
            {
            get { return this._checkId; }
            set { this._checkId = value; }
            }
        String _requirementScope = String.Empty;
        [DataMember]
        public String RequirementScope
            {
            get { return this._requirementScope; }
            set { this._requirementScope = value; }
            }
        /// <summary>
        /// Date fields start from DefaultValue.DefaultValueForNullDate rather than DateTime's own
        /// default, so code that tests for an unset date has to compare against that same value.
        /// </summary>
        DateTime _noticeDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime NoticeDate
            {
            get { return this._noticeDate; }
            set { this._noticeDate = value; }
            }
        String _noticeCreator = String.Empty;
        [DataMember]
        public String NoticeCreator
            {
            get { return this._noticeCreator; }
            set { this._noticeCreator = value; }
            }
        /// <summary>
        /// Byte holds only 0 to 255; assigning from an int needs a cast, and an unchecked cast
        /// wraps, so (Byte)300 stores 44.
        /// </summary>
        Byte _noticeCreatorLevel = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte NoticeCreatorLevel
            {
            get { return this._noticeCreatorLevel; }
            set { this._noticeCreatorLevel = value; }
            }
        String _noticeVerifier = String.Empty;
        [DataMember]
        public String NoticeVerifier
            {
            get { return this._noticeVerifier; }
            set { this._noticeVerifier = value; }
            }
        Byte _noticeVerifierLevel = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte NoticeVerifierLevel
            {
            get { return this._noticeVerifierLevel; }
            set { this._noticeVerifierLevel = value; }
            }
        String _noticeResult = String.Empty;
        [DataMember]
        public String NoticeResult
            {
            get { return this._noticeResult; }
            set { this._noticeResult = value; }
            }
        /// <summary>
        /// The first investment round repeats the notice pattern of a date, a creator and a
        /// verifier, each with a Byte level. The second round below mirrors it field for field, and
        /// nothing ties the two rounds together, so each is set independently.
        /// </summary>
        DateTime _investmentDate1 = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime InvestmentDate1
            {
            get { return this._investmentDate1; }
            set { this._investmentDate1 = value; }
            }
        String _investmentCreator1 = String.Empty;
        [DataMember]
        public String InvestmentCreator1
            {
            get { return this._investmentCreator1; }
            set { this._investmentCreator1 = value; }
            }
        Byte _investmentCreatorLevel1 = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte InvestmentCreatorLevel1
            {
            get { return this._investmentCreatorLevel1; }
            set { this._investmentCreatorLevel1 = value; }
            }
        String _investmentVerifier1 = String.Empty;
        [DataMember]
        public String InvestmentVerifier1
            {
            get { return this._investmentVerifier1; }
            set { this._investmentVerifier1 = value; }
            }
        Byte _investmentVerifierLevel1 = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte InvestmentVerifierLevel1
            {
            get { return this._investmentVerifierLevel1; }
            set { this._investmentVerifierLevel1 = value; }
            }
        DateTime _investmentDate2 = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime InvestmentDate2
            {
            get { return this._investmentDate2; }
            set { this._investmentDate2 = value; }
            }
        String _investmentCreator2 = String.Empty;
        [DataMember]
        public String InvestmentCreator2
            {
            get { return this._investmentCreator2; }
            set { this._investmentCreator2 = value; }
            }
        Byte _investmentCreatorLevel2 = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte InvestmentCreatorLevel2
            {
            get { return this._investmentCreatorLevel2; }
            set { this._investmentCreatorLevel2 = value; }
            }
        String _investmentVerifier2 = String.Empty;
        [DataMember]
        public String InvestmentVerifier2
            {
            get { return this._investmentVerifier2; }
            set { this._investmentVerifier2 = value; }
            }
        Byte _investmentVerifierLevel2 = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte InvestmentVerifierLevel2
            {
            get { return this._investmentVerifierLevel2; }
            set { this._investmentVerifierLevel2 = value; }
            }
        String _reportingUnitId = String.Empty;
        [DataMember]
        public String ReportingUnitId
            {
            get { return this._reportingUnitId; }
            set { this._reportingUnitId = value; }
            }
        String _reportingUnitName = String.Empty;
        [DataMember]
        public String ReportingUnitName
            {
            get { return this._reportingUnitName; }
            set { this._reportingUnitName = value; }
            }
        String _reporter = String.Empty;
        [DataMember]
        public String Reporter
            {
            get { return this._reporter; }
            set { this._reporter = value; }
            }
        /// <summary>
        /// The lowercase property name stands as written and is also its member name in the
        /// serialized contract, so changing its case changes the contract.
        /// </summary>
        String _tbrid = String.Empty;
        [DataMember]
        public String tbrid
            {
            get { return this._tbrid; }
            set { this._tbrid = value; }
            }
        DateTime _reportDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ReportDate
            {
            get { return this._reportDate; }
            set { this._reportDate = value; }
            }
        String _unitId = String.Empty;
        [DataMember]
        public String UnitId
            {
            get { return this._unitId; }
            set { this._unitId = value; }
            }
        /// <summary>
        /// Status is a raw Byte with no enum or range check; any value from 0 to 255 passes through
        /// unchanged.
        /// </summary>
        Byte _status = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte Status
            {
            get { return this._status; }
            set { this._status = value; }
            }
        /// <summary>
        /// Nothing in the class updates last_modified when other properties change; it holds
        /// whatever the caller last assigned.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
            {
            get { return this._last_modified; }
            set { this._last_modified = value; }
            }
        }
    }
