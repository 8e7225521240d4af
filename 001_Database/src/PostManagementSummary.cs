/*
 * Holds one per-region summary row that pairs int counts with decimal ratios, such as PostCount
 * with PostRatio and SpecialtyVacantCount with SpecialtyVacantRatio, for serialization as a data
 * contract. Each ratio is a stored decimal set by the caller, not calculated from the counts here.
 * A count and its ratio agree only if whoever fills the object makes them agree.
 */
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// As with the other contracts, deserialization skips the field initializers, so missing ratios
    /// read as 0 and missing strings as null.
    /// </summary>
    [DataContract()]
    public class PostManagementSummary
    {
        private int _summaryRecordId = DefaultValue.DefaultValueForInt;
        private string _appointmentId = string.Empty;
        private string _regionId = string.Empty;
        private string _regionName = string.Empty;
        private byte _adminLevel = DefaultValue.DefaultValueForByte;
        private int _authorizedCount = DefaultValue.DefaultValueForInt;
        private int _postCount = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Ratios are decimals supplied from outside. When a caller derives one from two int counts
        /// it must convert before dividing: 3 / 4 in int gives 0, while 3m / 4 gives 0.75. A zero
        /// decimal divisor throws DivideByZeroException.
        /// </summary>
        private decimal _postRatio = DefaultValue.DefaultValueForDecimal;
        private int _lowerLevelManagedCount = DefaultValue.DefaultValueForInt;
        private decimal _lowerLevelManagedRatio = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// FilledPostCount and FilledPostStaffCount are separate ints; neither is checked against
        /// the other or against PostCount.
        /// </summary>
        private int _filledPostCount = DefaultValue.DefaultValueForInt;
        private int _filledPostStaffCount = DefaultValue.DefaultValueForInt;
        private decimal _filledPostRatio = DefaultValue.DefaultValueForDecimal;
        private int _vacantCount = DefaultValue.DefaultValueForInt;
        private int _specialtyVacantCount = DefaultValue.DefaultValueForInt;
        private decimal _specialtyVacantRatio = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// CurrentStaffCount and PartTimeCount are stored independently; nothing here decides
        /// whether one includes the other.
        /// </summary>
        private int _currentStaffCount = DefaultValue.DefaultValueForInt;
        private int _partTimeCount = DefaultValue.DefaultValueForInt;
        private decimal _currentStaffRatio = DefaultValue.DefaultValueForDecimal;
        private byte _statusCode = DefaultValue.DefaultValueForByte;

        public PostManagementSummary()
        { }
        #region Model

        /// <summary>
        /// 数据id
        /// </summary>
        [DataMember()]
        public int SummaryRecordId
        {
            set { _summaryRecordId = value; }
            get { return _summaryRecordId; }
        }
        [DataMember()]
        public string AppointmentId
        {
            set { _appointmentId = value; }
            get { return _appointmentId; }
        }
        /// <summary>
        /// 地区id
        /// </summary>
        [DataMember()]
        public string RegionId
        {
            set { _regionId = value; }
            get { return _regionId; }
        }
        /// <summary>
        /// 名称
        /// </summary>
        [DataMember()]
        public string RegionName
        {
            // RegionName is kept alongside RegionId rather than looked up, so the two can disagree
            // if only one is updated.
            set { _regionName = value; }
            get { return _regionName; }
        }
        /// <summary>
        /// 行政级别
        /// </summary>
        [DataMember()]
        public byte AdminLevel
        {
            set { _adminLevel = value; }
            get { return _adminLevel; }
        }
        /// <summary>
        /// Count properties accept negative ints; no lower bound is enforced.
        /// </summary>
        [DataMember()]
        public int AuthorizedCount
        {
            set { _authorizedCount = value; }
            get { return _authorizedCount; }
        }
        [DataMember()]
        public int PostCount
        {
            set { _postCount = value; }
            get { return _postCount; }
        }
        [DataMember()]
        public decimal PostRatio
        {
            set { _postRatio = value; }
            get { return _postRatio; }
        }
        [DataMember()]
        public int LowerLevelManagedCount
        {
            set { _lowerLevelManagedCount = value; }
            get { return _lowerLevelManagedCount; }
        }
        [DataMember()]
        public decimal LowerLevelManagedRatio
        {
            set { _lowerLevelManagedRatio = value; }
            get { return _lowerLevelManagedRatio; }
        }
        [DataMember()]
        public int FilledPostCount
        {
            set { _filledPostCount = value; }
            get { return _filledPostCount; }
        }
        [DataMember()]
        public int FilledPostStaffCount
        {
            set { _filledPostStaffCount = value; }
            get { return _filledPostStaffCount; }
        }
        [DataMember()]
        public decimal FilledPostRatio
        {
            set { _filledPostRatio = value; }
            get { return _filledPostRatio; }
        }
        [DataMember()]
        public int VacantCount
        {
            set { _vacantCount = value; }
            get { return _vacantCount; }
        }
        [DataMember()]
        public int SpecialtyVacantCount
        {
            set { _specialtyVacantCount = value; }
            get { return _specialtyVacantCount; }
        }
        [DataMember()]
        public decimal SpecialtyVacantRatio
        {
            set { _specialtyVacantRatio = value; }
            get { return _specialtyVacantRatio; }
        }
        [DataMember()]
        public int CurrentStaffCount
        {
            set { _currentStaffCount = value; }
            get { return _currentStaffCount; }
        }
        [DataMember()]
        public int PartTimeCount
        {
            set { _partTimeCount = value; }
            get { return _partTimeCount; }
        }
        [DataMember()]
        public decimal CurrentStaffRatio
        {
            set { _currentStaffRatio = value; }
            get { return _currentStaffRatio; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember()]
        public byte StatusCode
        {
            // StatusCode is stored as given, with no check of allowed values.
            set { _statusCode = value; }
            get { return _statusCode; }
        }
        #endregion Model
    }
}
