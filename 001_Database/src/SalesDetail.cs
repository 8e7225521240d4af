/*
 * Holds one set of identifier, notice pricing, investment amount, rule and category values as a
 * serializable data contract. Every property is a plain get/set over a private field, marked
 * [DataMember] so a DataContractSerializer carries it by property name. Fields start at
 * String.Empty or values from DefaultValue in eroStandComm, and no property computes anything from
 * another.
 */
using eroStandComm;
using System;
using System.Data.SqlClient;
using System.Data.SqlTypes;
using System.Runtime.Serialization;

namespace Database
    {
    [DataContract]
    public class SalesDetail
        {
        /// <summary>
        /// DataContractSerializer neither calls this constructor nor runs field initializers when
        /// reading, so missing members become null, 0 or DateTime.MinValue.
        /// </summary>
        public SalesDetail()
            {
            }
        String _userId = String.Empty;
        [DataMember]
        public String UserId
            {
            get { return this._userId; }
            set { this._userId = value; }
            }
        String _entryId = String.Empty;
        [DataMember]
        public String EntryId
            {
            get { return this._entryId; }
            set { this._entryId = value; }
            }
        String _registrationId = String.Empty;
        [DataMember]
        public String RegistrationId
            {
            get { return this._registrationId; }
            set { this._registrationId = value; }
            }
        String _checkId = String.Empty;
        [DataMember]
        public String CheckId
            {
            get { return this._checkId; }
            set { this._checkId = value; }
            }
        String _patentId = String.Empty;
        [DataMember]
        public String PatentId
            {
            get { return this._patentId; }
            set { this._patentId = value; }
            }
        /// <summary>
        /// NoticeBaseAmount and NoticeUnitPrice are stored separately and no property multiplies
        /// them, so a product such as 100 × 2.5 = 250 is left to the caller.
        /// </summary>
        Decimal _noticeBaseAmount = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public Decimal NoticeBaseAmount
            {
            get { return this._noticeBaseAmount; }
            set { this._noticeBaseAmount = value; }
            }
        Decimal _noticeUnitPrice = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public Decimal NoticeUnitPrice
            {
            get { return this._noticeUnitPrice; }
            set { this._noticeUnitPrice = value; }
            }
        /// <summary>
        /// The two investment amounts are independent Decimals with no total property; summing them
        /// is left to the caller.
        /// </summary>
        Decimal _investmentAmount1 = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public Decimal InvestmentAmount1
            {
            get { return this._investmentAmount1; }
            set { this._investmentAmount1 = value; }
            }
        Decimal _investmentAmount2 = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public Decimal InvestmentAmount2
            {
            get { return this._investmentAmount2; }
            set { this._investmentAmount2 = value; }
            }
        String _requiredRuleCode = String.Empty;
        [DataMember]
        public String RequiredRuleCode
            {
            get { return this._requiredRuleCode; }
            set { this._requiredRuleCode = value; }
            }
        String _requiredCategoryCode = String.Empty;
        [DataMember]
        public String RequiredCategoryCode
            {
            get { return this._requiredCategoryCode; }
            set { this._requiredCategoryCode = value; }
            }
        /// <summary>
        /// EffectiveSales is a String, not a Decimal, so comparing it or doing arithmetic on it
        /// needs parsing first.
        /// </summary>
        String _effectiveSales = String.Empty;
        [DataMember]
        public String EffectiveSales
            {
            get { return this._effectiveSales; }
            set { this._effectiveSales = value; }
            }
        Byte _status = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte Status
            {
            get { return this._status; }
            set { this._status = value; }
            }
        /// <summary>
        /// last_modified holds whatever the caller last assigned; no setter in the class updates
        /// it.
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
