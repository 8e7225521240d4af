/*
 * Carries one referral as pass-through get/set properties marked for data contract serialization,
 * with no validation or derived values. It holds identifiers, a source and target region, date,
 * reason, referring doctor, owning unit, status and a last-modified time. ReferralFromRegionId and
 * ReferralRegionId are set independently, and nothing checks that they differ. Dates start at
 * DefaultValue.DefaultValueForNullDate, but deserialization skips field initializers, so absent
 * members arrive as null or zero.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database {
    /// <summary>
    /// 转出记录
    /// </summary>
    [DataContract()]
    public class ReferralRecord {
        /// <summary>
        /// 用户ID
        /// </summary>
        private string _userId = string.Empty;
        /// <summary>
        /// 转出记录ID
        /// </summary>
        private string _referralId = string.Empty;
        /// <summary>
        /// ExaminationId and ArchiveNumber are free strings with no format check, and they start
        /// empty.
        /// </summary>
        private string _examinationId = string.Empty;
        /// <summary>
        /// Nothing ties ArchiveNumber to UserId, so the class allows both mismatched and duplicate
        /// values.
        /// </summary>
        private string _archiveNumber = string.Empty;
        /// <summary>
        /// 转出-原地区ID
        /// </summary>
        private string _referralFromRegionId = string.Empty;
        /// <summary>
        /// 转出-地区ID
        /// </summary>
        private string _referralRegionId = string.Empty;
        /// <summary>
        /// 转出-地区分行名称
        /// </summary>
        private string _referralRegionName = string.Empty;
        /// <summary>
        /// 转出日期
        /// </summary>
        private DateTime _referralDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 转出原因
        /// </summary>
        private string _referralReason = string.Empty;
        /// <summary>
        /// 转出员姓名
        /// </summary>
        private string _referringDoctor = string.Empty;
        /// <summary>
        /// 转出员ID
        /// </summary>
        private string _referringDoctorId = string.Empty;
        /// <summary>
        /// 所属单位ID
        /// </summary>
        private string _unitId = string.Empty;
        /// <summary>
        /// 状态标记
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 最后修改时间
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember()]
        public string UserId { get { return _userId; } set { _userId = value; } }
        /// <summary>
        /// 转出记录ID
        /// </summary>
        [DataMember()]
        public string ReferralId { get { return _referralId; } set { _referralId = value; } }
        /// <summary>
        /// The wire name is ExaminationId. Because the member is optional, data without it
        /// deserializes with a null value rather than string.Empty.
        /// </summary>
        [DataMember()]
        public string ExaminationId { get { return _examinationId; } set { _examinationId = value; } }
        /// <summary>
        /// ArchiveNumber follows the same rule: it is optional on input and null when absent.
        /// </summary>
        [DataMember()]
        public string ArchiveNumber { get { return _archiveNumber; } set { _archiveNumber = value; } }
        /// <summary>
        /// 转出-原地区ID
        /// </summary>
        [DataMember()]
        public string ReferralFromRegionId { get { return _referralFromRegionId; } set { _referralFromRegionId = value; } }
        /// <summary>
        /// 转出-地区ID
        /// </summary>
        [DataMember()]
        public string ReferralRegionId { get { return _referralRegionId; } set { _referralRegionId = value; } }
        /// <summary>
        /// 转出-地区分行名称
        /// </summary>
        [DataMember()]
        public string ReferralRegionName { get { return _referralRegionName; } set { _referralRegionName = value; } }
        /// <summary>
        /// 转出时间
        /// </summary>
        [DataMember()]
        public DateTime ReferralDate { get { return _referralDate; } set { _referralDate = value; } }
        /// <summary>
        /// 转出原因
        /// </summary>
        [DataMember()]
        public string ReferralReason { get { return _referralReason; } set { _referralReason = value; } }
        /// <summary>
        /// 转出员姓名
        /// </summary>
        [DataMember()]
        public string ReferringDoctor { get { return _referringDoctor; } set { _referringDoctor = value; } }
        /// <summary>
        /// 转出员ID
        /// </summary>
        [DataMember()]
        public string ReferringDoctorId { get { return _referringDoctorId; } set { _referringDoctorId = value; } }
        /// <summary>
        /// 所属单位ID
        /// </summary>
        [DataMember()]
        public string UnitId { get { return _unitId; } set { _unitId = value; } }
        /// <summary>
        /// 状态标记
        /// </summary>
        [DataMember()]
        public byte Status { get { return _status; } set { _status = value; } }
        /// <summary>
        /// 最后修改时间
        /// </summary>
        [DataMember()]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
