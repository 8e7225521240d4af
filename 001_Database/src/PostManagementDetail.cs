/*
 * Holds one row of per-region post management counts as a data contract. The row has identity
 * strings, an administrative level byte, and int counters in executive, permanent and subsidiary
 * groups with category breakdowns, plus staffing and rotation tallies. Every counter is a plain
 * field behind a DataMember property. None is computed from the others, and nothing keeps a total
 * equal to its parts. Callers fill it before serializing, and readers get back exactly what was
 * set.
 */
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// Deserialization bypasses the constructor and field initializers. Any counter absent from the
    /// payload reads as 0 and any absent string as null, not the initial values below.
    /// </summary>
    [DataContract()]
    public class PostManagementDetail
    {
        /// <summary>
        /// Int counters start from DefaultValue.DefaultValueForInt, and there is no separate unset
        /// flag, so a reader cannot tell an unset counter from a real count equal to that value.
        /// </summary>
        private int _detailRecordId = DefaultValue.DefaultValueForInt;
        private string _detailAppointmentId = string.Empty;
        private string _detailRegionId = string.Empty;
        private string _detailRegionName = string.Empty;
        /// <summary>
        /// DetailAdminLevel is a byte, so callers holding an int must cast, and (byte)256 in an
        /// unchecked context wraps to 0.
        /// </summary>
        private byte _detailAdminLevel = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// ExecutiveTotalCount is independent of the four ExecutiveCountCategory fields. With A=3,
        /// B=2, C=1 and D=0, the total stays whatever was last assigned unless a caller writes 6
        /// itself.
        /// </summary>
        private int _executiveTotalCount = DefaultValue.DefaultValueForInt;
        private int _executiveCountCategoryA = DefaultValue.DefaultValueForInt;
        private int _executiveCountCategoryB = DefaultValue.DefaultValueForInt;
        private int _executiveCountCategoryC = DefaultValue.DefaultValueForInt;
        private int _executiveCountCategoryD = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The permanent group follows the same pattern: PermanentTotalCount is not summed from
        /// categories A to D.
        /// </summary>
        private int _permanentTotalCount = DefaultValue.DefaultValueForInt;
        private int _permanentCountCategoryA = DefaultValue.DefaultValueForInt;
        private int _permanentCountCategoryB = DefaultValue.DefaultValueForInt;
        private int _permanentCountCategoryC = DefaultValue.DefaultValueForInt;
        private int _permanentCountCategoryD = DefaultValue.DefaultValueForInt;
        private int _subsidiaryTotalCount = DefaultValue.DefaultValueForInt;
        private int _subsidiaryCityCount = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// fj_zs_xian and fj_zs_xiang are two separate int counters. Their property names match the
        /// field names, and those names are also the serialized element names.
        /// </summary>
        private int _fj_zs_xian = DefaultValue.DefaultValueForInt;
        private int _fj_zs_xiang = DefaultValue.DefaultValueForInt;
        private int _managementStaffCount = DefaultValue.DefaultValueForInt;
        private int _postAssignmentCount = DefaultValue.DefaultValueForInt;
        private int _overdueInspectionCount = DefaultValue.DefaultValueForInt;
        private int _postAllocationCount = DefaultValue.DefaultValueForInt;
        private int _postRotationCount = DefaultValue.DefaultValueForInt;
        private int _postQualifiedCount = DefaultValue.DefaultValueForInt;
        private byte _statusCode = DefaultValue.DefaultValueForByte;

        public PostManagementDetail()
        { }
        #region Model

        /// <summary>
        /// 数据id
        /// </summary>
        [DataMember()]
        public int DetailRecordId
        {
            set { _detailRecordId = value; }
            get { return _detailRecordId; }
        }
        [DataMember()]
        public string DetailAppointmentId
        {
            set { _detailAppointmentId = value; }
            get { return _detailAppointmentId; }
        }
        /// <summary>
        /// 地区id
        /// </summary>
        [DataMember()]
        public string DetailRegionId
        {
            // DetailRegionId and DetailRegionName are stored separately; the name is not looked up
            // from the id, so both must be set.
            set { _detailRegionId = value; }
            get { return _detailRegionId; }
        }
        /// <summary>
        /// 名称
        /// </summary>
        [DataMember()]
        public string DetailRegionName
        {
            set { _detailRegionName = value; }
            get { return _detailRegionName; }
        }
        /// <summary>
        /// 行政级别
        /// </summary>
        [DataMember()]
        public byte DetailAdminLevel
        {
            set { _detailAdminLevel = value; }
            get { return _detailAdminLevel; }
        }
        /// <summary>
        /// Counters are int, so a sum that callers build from several of them can pass
        /// 2,147,483,647 and wrap in an unchecked context.
        /// </summary>
        [DataMember()]
        public int ExecutiveTotalCount
        {
            set { _executiveTotalCount = value; }
            get { return _executiveTotalCount; }
        }
        [DataMember()]
        public int ExecutiveCountCategoryA
        {
            set { _executiveCountCategoryA = value; }
            get { return _executiveCountCategoryA; }
        }
        [DataMember()]
        public int ExecutiveCountCategoryB
        {
            set { _executiveCountCategoryB = value; }
            get { return _executiveCountCategoryB; }
        }
        [DataMember()]
        public int ExecutiveCountCategoryC
        {
            set { _executiveCountCategoryC = value; }
            get { return _executiveCountCategoryC; }
        }
        [DataMember()]
        public int ExecutiveCountCategoryD
        {
            set { _executiveCountCategoryD = value; }
            get { return _executiveCountCategoryD; }
        }
        [DataMember()]
        public int PermanentTotalCount
        {
            set { _permanentTotalCount = value; }
            get { return _permanentTotalCount; }
        }
        [DataMember()]
        public int PermanentCountCategoryA
        {
            set { _permanentCountCategoryA = value; }
            get { return _permanentCountCategoryA; }
        }
        [DataMember()]
        public int PermanentCountCategoryB
        {
            set { _permanentCountCategoryB = value; }
            get { return _permanentCountCategoryB; }
        }
        [DataMember()]
        public int PermanentCountCategoryC
        {
            set { _permanentCountCategoryC = value; }
            get { return _permanentCountCategoryC; }
        }
        [DataMember()]
        public int PermanentCountCategoryD
        {
            set { _permanentCountCategoryD = value; }
            get { return _permanentCountCategoryD; }
        }
        [DataMember()]
        public int SubsidiaryTotalCount
        {
            set { _subsidiaryTotalCount = value; }
            get { return _subsidiaryTotalCount; }
        }
        [DataMember()]
        public int SubsidiaryCityCount
        {
            set { _subsidiaryCityCount = value; }
            get { return _subsidiaryCityCount; }
        }
        [DataMember()]
        public int fj_zs_xian
        {
            set { _fj_zs_xian = value; }
            get { return _fj_zs_xian; }
        }
        [DataMember()]
        public int fj_zs_xiang
        {
            set { _fj_zs_xiang = value; }
            get { return _fj_zs_xiang; }
        }
        [DataMember()]
        public int ManagementStaffCount
        {
            set { _managementStaffCount = value; }
            get { return _managementStaffCount; }
        }
        [DataMember()]
        public int PostAssignmentCount
        {
            set { _postAssignmentCount = value; }
            get { return _postAssignmentCount; }
        }
        [DataMember()]
        public int OverdueInspectionCount
        {
            set { _overdueInspectionCount = value; }
            get { return _overdueInspectionCount; }
        }
        [DataMember()]
        public int PostAllocationCount
        {
            set { _postAllocationCount = value; }
            get { return _postAllocationCount; }
        }
        [DataMember()]
        public int PostRotationCount
        {
            set { _postRotationCount = value; }
            get { return _postRotationCount; }
        }
        /// <summary>
        /// PostQualifiedCount has no link to PostAssignmentCount or the other tallies. Any ratio
        /// over them is left to callers, who must guard against a zero denominator.
        /// </summary>
        [DataMember()]
        public int PostQualifiedCount
        {
            set { _postQualifiedCount = value; }
            get { return _postQualifiedCount; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember()]
        public byte StatusCode
        {
            // StatusCode is stored as given; no status values are defined or checked in this
            // class.
            set { _statusCode = value; }
            get { return _statusCode; }
        }
        #endregion Model
    }
}
