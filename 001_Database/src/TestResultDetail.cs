/*
 * Holds one detail row of a test result: an item id, an abnormal flag with version, outcome, date,
 * reason and two further strings, plus six decimal measurements. Each private field is exposed
 * through a [DataMember] property that stores and returns values unchanged, so no range check,
 * unit conversion or link between the abnormal flag and its detail fields happens here. Defaults
 * for the decimals, the date and the state come from eroStandComm.DefaultValue.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;

    [DataContract]
    public class TestResultDetail
    {
        private string _yhid = string.Empty;
        /// <summary>
        /// ResultId and FileId are plain strings; nothing here checks that they match a TestResult
        /// with the same ids.
        /// </summary>
        private string _csid = string.Empty;
        private string _daid = string.Empty;
        private string _grid = string.Empty;
        /// <summary>
        /// Abnormal is not linked to the fields that follow: AbnormalOutcome, AbnormalTestDate and
        /// the reason fields keep their values whatever the flag is set to.
        /// </summary>
        private bool _xcg = false;
        private string _xcg_bbh = string.Empty;
        private string _xcg_jg = string.Empty;
        /// <summary>
        /// Every measurement starts from eroStandComm.DefaultValue.DefaultValueForDecimal, so an
        /// unset measurement cannot be told apart from a real reading equal to that value. Decimal
        /// keeps digits exactly as given rather than rounding them through binary floating point.
        /// </summary>
        private decimal _hgb = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _mcv = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _mch = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _mchc = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _rbc = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _rdw = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// This is non-nullable, so a missing test date is the eroStandComm.DefaultValue date
        /// default rather than null.
        /// </summary>
        private DateTime _xcg_jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _xcg_jcyy = string.Empty;
        private string _xcg_jcyyid = string.Empty;
        private string _xcg_jcys = string.Empty;
        private string _xcg_jcysid = string.Empty;
        private string _bz = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// DataContractSerializer does not call this constructor and also skips the initializers,
        /// so omitted strings deserialize as null and omitted decimals as zero.
        /// </summary>
        public TestResultDetail()
        {
        }

        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string ResultId
        {
            get { return _csid; }
            set { _csid = value; }
        }

        [DataMember]
        public string FileId
        {
            get { return _daid; }
            set { _daid = value; }
        }

        [DataMember]
        public string ItemId
        {
            get { return _grid; }
            set { _grid = value; }
        }

        [DataMember]
        public bool Abnormal
        {
            get { return _xcg; }
            set { _xcg = value; }
        }

        [DataMember]
        public string VersionNo
        {
            get { return _xcg_bbh; }
            set { _xcg_bbh = value; }
        }

        [DataMember]
        public string AbnormalOutcome
        {
            get { return _xcg_jg; }
            set { _xcg_jg = value; }
        }

        /// <summary>
        /// The setter accepts any decimal, including negative values; no range for this reading is
        /// enforced here.
        /// </summary>
        [DataMember]
        public decimal Hemoglobin
        {
            get { return _hgb; }
            set { _hgb = value; }
        }

        [DataMember]
        public decimal MeanCorpuscularVolume
        {
            get { return _mcv; }
            set { _mcv = value; }
        }

        [DataMember]
        public decimal MeanCorpuscularHemoglobin
        {
            get { return _mch; }
            set { _mch = value; }
        }

        [DataMember]
        public decimal MeanCorpuscularHemoglobinConcentration
        {
            get { return _mchc; }
            set { _mchc = value; }
        }

        [DataMember]
        public decimal RedBloodCellCount
        {
            get { return _rbc; }
            set { _rbc = value; }
        }

        [DataMember]
        public decimal RedCellDistributionWidth
        {
            get { return _rdw; }
            set { _rdw = value; }
        }

        [DataMember]
        public DateTime AbnormalTestDate
        {
            get { return _xcg_jcrq; }
            set { _xcg_jcrq = value; }
        }

        [DataMember]
        public string AbnormalReasonName
        {
            get { return _xcg_jcyy; }
            set { _xcg_jcyy = value; }
        }

        [DataMember]
        public string AbnormalReasonId
        {
            get { return _xcg_jcyyid; }
            set { _xcg_jcyyid = value; }
        }

        /// <summary>
        /// Property names such as xcg_jcys become the serialized member names unchanged.
        /// </summary>
        [DataMember]
        public string xcg_jcys
        {
            get { return _xcg_jcys; }
            set { _xcg_jcys = value; }
        }

        [DataMember]
        public string xcg_jcysid
        {
            get { return _xcg_jcysid; }
            set { _xcg_jcysid = value; }
        }

        [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz = value; }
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

        /// <summary>
        /// No setter updates this timestamp; callers must assign it.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    }

}
