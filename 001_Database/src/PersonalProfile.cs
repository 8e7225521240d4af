/*
 * Carries a person's registration profile as a serialization data contract. It holds identifiers,
 * contact numbers, marital and residence data, registration and reporting details, conclusions,
 * and exam and follow-up ids, each in a private field behind a [DataMember] pass-through property.
 * Related values are stored independently and are not checked against each other here: IsMarried
 * and MarriageDate, or IsRegistered with RegisteredDate and RegisteredPlace. Construction sets
 * text to string.Empty, dates to DefaultValue.DefaultValueForNullDate and flags to false, but
 * deserialization skips those initializers. The property names, written alphabetically, form the
 * wire contract.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No Name or Namespace is set, so the contract is identified by the class name and the CLR
    /// namespace Database; changing either breaks peers that expect the current shape.
    /// </summary>
    [DataContract]
    public class PersonalProfile
    {
        #region 与表 sj_dpsc_jbzl 对应的数据类型定义

            /// <summary>
            /// Strings missing from a payload deserialize as null, not string.Empty, because the
            /// initializers do not run then.
            /// </summary>
            private string _userId = string.Empty;										//用户编号
            private string _archiveId = string.Empty;									//档案编号
            /// <summary>
            /// PopulationType is free text; no set of allowed values is enforced.
            /// </summary>
            private string _populationType = string.Empty;
            /// <summary>
            /// Gender is a plain string with no fixed set of values.
            /// </summary>
            private string _gender = string.Empty;										//性别
            private string _personId = string.Empty;									//人员编号
            /// <summary>
            /// nv_grid and nan_grid are independent of PersonId and of each other; nothing copies
            /// values between them.
            /// </summary>
            private string _nv_grid = string.Empty;										//女人员编号
            private string _nan_grid = string.Empty;									//男人员编号
            private string _number = string.Empty;										//编号
            /// <summary>
            /// The three phone strings are not format-checked, and each can be set or left empty
            /// without affecting the others.
            /// </summary>
            private string _contactPhone = string.Empty;								//联系电话
            private string _femalePhone = string.Empty;									//女联系电话
            private string _malePhone = string.Empty;									//男联系电话
            private string _costType = string.Empty;									//费用类型
            /// <summary>
            /// Source and Referral are independent free-text strings.
            /// </summary>
            private string _source = string.Empty;										//数据来源
            private string _referral = string.Empty;
            /// <summary>
            /// dybid keeps this exact lower-case name on the wire.
            /// </summary>
            private string _dybid = string.Empty;										//调阅表id
            private string _maritalStatus = string.Empty;								//婚姻状态
            private string _registerAddress = string.Empty;								//登记地点
            /// <summary>
            /// DateTime cannot be null, so each date here starts at
            /// DefaultValue.DefaultValueForNullDate. Code testing whether a date was set must
            /// compare against that member. A date missing from a deserialized payload holds
            /// default(DateTime) instead.
            /// </summary>
            private DateTime _registerDate = DefaultValue.DefaultValueForNullDate;		//登记日期
            /// <summary>
            /// IsResident is separate from Residence and ResidenceType; setting one does not update
            /// the others.
            /// </summary>
            private bool _isResident = false;
            /// <summary>
            /// Opinion holds a DateTime rather than text and starts at the same date default as the
            /// other date fields.
            /// </summary>
            private DateTime _opinion = DefaultValue.DefaultValueForNullDate;
            private bool _isPlannedBirth = false;										//计划怀孕
            /// <summary>
            /// Setting IsMarried to false does not clear MarriageDate, and MaritalStatus is a
            /// third, independent string.
            /// </summary>
            private bool _isMarried = false;
            private DateTime _marriageDate = DefaultValue.DefaultValueForNullDate;
            private DateTime _expectedDate = DefaultValue.DefaultValueForNullDate;
            private string _residence = string.Empty;
            /// <summary>
            /// ResidenceType is a byte (0 to 255) starting at DefaultValue.DefaultValueForByte; the
            /// meaning of its values is not defined here.
            /// </summary>
            private byte _residenceType = DefaultValue.DefaultValueForByte;
            /// <summary>
            /// ReportDate is separate from RegisterDate; neither is checked to come before the
            /// other.
            /// </summary>
            private DateTime _reportDate = DefaultValue.DefaultValueForNullDate;		//填报日期
            private string _reportingUnit = string.Empty;								//填报医院名称
            private string _reportingUnitId = string.Empty;								//填报医院id
            private string _reporter = string.Empty;									//填报人
            /// <summary>
            /// tbrid and Reporter are stored separately with no consistency check, as are
            /// ReportingUnit and ReportingUnitId.
            /// </summary>
            private string _tbrid = string.Empty;										//填报人id
            private string _birthPlace = string.Empty;
            /// <summary>
            /// PrintResult, Conclusion and ConclusionNote are three independent strings.
            /// </summary>
            private string _printResult = string.Empty;
            private string _conclusion = string.Empty;
            private string _conclusionNote = string.Empty;								//诊断说明
            /// <summary>
            /// IsRegistered, RegisteredDate and RegisteredPlace are not kept consistent with each
            /// other, or with RegisterDate and RegisterAddress.
            /// </summary>
            private bool _isRegistered = false;
            private DateTime _registeredDate = DefaultValue.DefaultValueForNullDate;
            private string _registeredPlace = string.Empty;
            private string _reason = string.Empty;
            private string _riskDetail = string.Empty;
            /// <summary>
            /// ExamId and FollowUpId are plain strings, and this class does not resolve or check
            /// them.
            /// </summary>
            private string _examId = string.Empty;
            private string _followUpId = string.Empty;
            private string _remark = string.Empty;										//备注
            private string _unitId = string.Empty;										//单位Id
            /// <summary>
            /// A byte, so Status holds 0 to 255; no values are defined in this class.
            /// </summary>
            private byte _status = DefaultValue.DefaultValueForByte;					//状态
            private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

            #endregion
        /// <summary>
        /// Parameterless constructor; only objects built in code get the field initializers.
        /// </summary>
        public PersonalProfile()
        {
        }

        #region 与表 sj_dpsc_jbzl 对应的数据类型定义

            /// <summary>
            /// 用户编号
            /// </summary>
            [DataMember]
            public string UserId { get { return _userId; } set { _userId = value; } }
            /// <summary>
            /// 档案编号
            /// </summary>
            [DataMember]
            public string ArchiveId { get { return _archiveId; } set { _archiveId = value; } }
            /// <summary>
            /// Pass-through like every property here: no trimming or validation, and null is stored
            /// as given.
            /// </summary>
            [DataMember]
            public string PopulationType { get { return _populationType; } set { _populationType = value; } }
            /// <summary>
            /// 性别
            /// </summary>
            [DataMember]
            public string Gender { get { return _gender; } set { _gender = value; } }
            /// <summary>
            /// 人员编号
            /// </summary>
            [DataMember]
            public string PersonId { get { return _personId; } set { _personId = value; } }
            /// <summary>
            /// 女人员编号
            /// </summary>
            [DataMember]
            public string nv_grid { get { return _nv_grid; } set { _nv_grid = value; } }
            /// <summary>
            /// 男人员编号
            /// </summary>
            [DataMember]
            public string nan_grid { get { return _nan_grid; } set { _nan_grid = value; } }
            /// <summary>
            /// 编号
            /// </summary>
            [DataMember]
            public string Number { get { return _number; } set { _number = value; } }
            /// <summary>
            /// 联系电话
            /// </summary>
            [DataMember]
            public string ContactPhone { get { return _contactPhone; } set { _contactPhone = value; } }
            /// <summary>
            /// 女联系电话
            /// </summary>
            [DataMember]
            public string FemalePhone { get { return _femalePhone; } set { _femalePhone = value; } }
            /// <summary>
            /// 男联系电话
            /// </summary>
            [DataMember]
            public string MalePhone { get { return _malePhone; } set { _malePhone = value; } }
            /// <summary>
            /// 费用类型
            /// </summary>
            [DataMember]
            public string CostType { get { return _costType; } set { _costType = value; } }
            /// <summary>
            /// 数据来源
            /// </summary>
            [DataMember]
            public string Source { get { return _source; } set { _source = value; } }
            [DataMember]
            public string Referral { get { return _referral; } set { _referral = value; } }
            /// <summary>
            /// 调阅表id
            /// </summary>
            [DataMember]
            public string dybid { get { return _dybid; } set { _dybid = value; } }
            /// <summary>
            /// 婚姻状态
            /// </summary>
            [DataMember]
            public string MaritalStatus { get { return _maritalStatus; } set { _maritalStatus = value; } }
            /// <summary>
            /// 登记地点
            /// </summary>
            [DataMember]
            public string RegisterAddress { get { return _registerAddress; } set { _registerAddress = value; } }
            /// <summary>
            /// 登记日期
            /// </summary>
            [DataMember]
            public DateTime RegisterDate { get { return _registerDate; } set { _registerDate = value; } }
            [DataMember]
            public bool IsResident { get { return _isResident; } set { _isResident = value; } }
            /// <summary>
            /// The member type is DateTime, so a payload must carry a date for Opinion; a non-date
            /// value fails deserialization.
            /// </summary>
            [DataMember]
            public DateTime Opinion { get { return _opinion; } set { _opinion = value; } }
            /// <summary>
            /// 计划怀孕
            /// </summary>
            [DataMember]
            public bool IsPlannedBirth { get { return _isPlannedBirth; } set { _isPlannedBirth = value; } }
            [DataMember]
            public bool IsMarried { get { return _isMarried; } set { _isMarried = value; } }
            [DataMember]
            public DateTime MarriageDate { get { return _marriageDate; } set { _marriageDate = value; } }
            /// <summary>
            /// ExpectedDate is not checked against MarriageDate or any other date.
            /// </summary>
            [DataMember]
            public DateTime ExpectedDate { get { return _expectedDate; } set { _expectedDate = value; } }
            [DataMember]
            public string Residence { get { return _residence; } set { _residence = value; } }
            /// <summary>
            /// A payload value outside 0 to 255 fails deserialization because the member is a byte.
            /// </summary>
            [DataMember]
            public byte ResidenceType { get { return _residenceType; } set { _residenceType = value; } }
            /// <summary>
            /// 填报日期
            /// </summary>
            [DataMember]
            public DateTime ReportDate { get { return _reportDate; } set { _reportDate = value; } }
            /// <summary>
            /// 填报医院名称
            /// </summary>
            [DataMember]
            public string ReportingUnit { get { return _reportingUnit; } set { _reportingUnit = value; } }
            /// <summary>
            /// 填报医院id
            /// </summary>
            [DataMember]
            public string ReportingUnitId { get { return _reportingUnitId; } set { _reportingUnitId = value; } }
            /// <summary>
            /// 填报人
            /// </summary>
            [DataMember]
            public string Reporter { get { return _reporter; } set { _reporter = value; } }
            /// <summary>
            /// 填报人id
            /// </summary>
            [DataMember]
            public string tbrid { get { return _tbrid; } set { _tbrid = value; } }
            [DataMember]
            public string BirthPlace { get { return _birthPlace; } set { _birthPlace = value; } }
            [DataMember]
            public string PrintResult { get { return _printResult; } set { _printResult = value; } }
            [DataMember]
            public string Conclusion { get { return _conclusion; } set { _conclusion = value; } }
            /// <summary>
            /// 诊断说明
            /// </summary>
            [DataMember]
            public string ConclusionNote { get { return _conclusionNote; } set { _conclusionNote = value; } }
            /// <summary>
            /// IsRegistered can be true while RegisteredDate still holds its initial default.
            /// </summary>
            [DataMember]
            public bool IsRegistered { get { return _isRegistered; } set { _isRegistered = value; } }
            [DataMember]
            public DateTime RegisteredDate { get { return _registeredDate; } set { _registeredDate = value; } }
            [DataMember]
            public string RegisteredPlace { get { return _registeredPlace; } set { _registeredPlace = value; } }
            [DataMember]
            public string Reason { get { return _reason; } set { _reason = value; } }
            [DataMember]
            public string RiskDetail { get { return _riskDetail; } set { _riskDetail = value; } }
            [DataMember]
            public string ExamId { get { return _examId; } set { _examId = value; } }
            [DataMember]
            public string FollowUpId { get { return _followUpId; } set { _followUpId = value; } }
            /// <summary>
            /// 备注
            /// </summary>
            [DataMember]
            public string Remark { get { return _remark; } set { _remark = value; } }
            /// <summary>
            /// 单位Id
            /// </summary>
            [DataMember]
            public string UnitId { get { return _unitId; } set { _unitId = value; } }
            /// <summary>
            /// 状态
            /// </summary>
            [DataMember]
            public byte Status { get { return _status; } set { _status = value; } }
            /// <summary>
            /// Serialized as last_modified. Nothing in this class updates it when another property
            /// changes, so callers set it themselves.
            /// </summary>
            [DataMember]
            public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }

            #endregion
    }
}
