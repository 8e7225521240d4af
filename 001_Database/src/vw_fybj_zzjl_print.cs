/*
 * Holds one flattened referral-printout row: the patient's personal and contact details, the
 * applying and receiving departments, a deposit amount, identifiers and referral flags, all as one
 * serializable data object. Each property only reads or writes its own private field. Only the
 * [DataMember] properties are serialized, under their exact property names. Most values are plain
 * strings with no format checks, so text such as phone numbers, ID numbers and age is kept exactly
 * as supplied. No property depends on another, so any subset can be set in any order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
using static eroStandComm.DefaultValue;

namespace Database
{
    /// <summary>
    /// 字段定义 转诊记录打印
    /// </summary>
    [DataContract]
    public class vw_fybj_zzjl_print
    {
        /// <summary>
        /// Strings start as string.Empty, but each setter stores null if given null.
        /// </summary>
        string _xm = string.Empty;
        string _xb = string.Empty;
        string _lxdh = string.Empty;
        string _sq_ksmc = string.Empty;
        string _sq_yszd = string.Empty;
        string _sq_wjqk = string.Empty;
        string _sq_brly = string.Empty;
        string _js_ksmc = string.Empty;
        string _js_bf = string.Empty;
        /// <summary>
        /// Decimal keeps exact base-10 digits, so an amount such as 100.10 is stored without binary
        /// rounding. Its starting value comes from DefaultValueForDecimal.
        /// </summary>
        decimal _yjje = DefaultValueForDecimal;
        string _sq_ys = string.Empty;
        /// <summary>
        /// DateTime cannot be null, so an unset date is the DefaultValueForNullDate constant.
        /// Compare against that constant to detect "no date".
        /// </summary>
        DateTime _sq_rq = DefaultValueForNullDate;
        DateTime _csrq = DefaultValueForNullDate;
        /// <summary>
        /// The ID number is text, so leading zeros and non-digit characters survive. No length or
        /// check-digit validation happens here.
        /// </summary>
        string _sfz_hm = string.Empty;
        string _gj = string.Empty;
        string _mz = string.Empty;
        string _hkdz_dqfhmc = string.Empty;
        string _jtzz_dqfhmc = string.Empty;
        string _hyqk = string.Empty;
        string _zy = string.Empty;
        string _zffs = string.Empty;
        string _lxr_xm = string.Empty;
        string _lxr_gx = string.Empty;
        string _lxr_lxdh = string.Empty;
        string _gzdw = string.Empty;
        string _whcd = string.Empty;
        /// <summary>
        /// Age is text and separate from BirthDate. It is not computed from the birth date, so the
        /// two can disagree.
        /// </summary>
        string _nl = string.Empty;
        string _jzkh = string.Empty;
        string _zyh = string.Empty;
        string _yhid = string.Empty;
        string _sjid = string.Empty;
        string _daid = string.Empty;
        /// <summary>
        /// Flags start false, which is also the CLR default, so they read false after
        /// deserialization even when the member is absent from the input.
        /// </summary>
        bool _js = false;
        bool _zz = false;
        bool _zz_cy = false;
        string _dwmc = string.Empty;
        /// <summary>
        /// A byte holds only 0 to 255, and the codes documented on Status are not enforced.
        /// </summary>
        byte _zt = DefaultValue.DefaultValueForByte;

        /// <summary>
        /// 构造函数
        /// </summary>
        public vw_fybj_zzjl_print()
        {
        }

        /// <summary>
        /// 姓名
        /// </summary>
        [DataMember]
        public string PatientName
        {
            get { return _xm; }
            set { _xm = value; }
        }
        /// <summary>
        /// 性别
        /// </summary>
        [DataMember]
        public string Gender
        {
            get { return _xb; }
            set { _xb = value; }
        }
        /// <summary>
        /// 联系电话
        /// </summary>
        [DataMember]
        public string PhoneNumber
        {
            get { return _lxdh; }
            set { _lxdh = value; }
        }
        /// <summary>
        /// 申请科室名称
        /// </summary>
        [DataMember]
        public string ApplyDepartmentName
        {
            get { return _sq_ksmc; }
            set { _sq_ksmc = value; }
        }
        /// <summary>
        /// 申请时的诊断
        /// </summary>
        [DataMember]
        public string ApplyDiagnosis
        {
            get { return _sq_yszd; }
            set { _sq_yszd = value; }
        }
        /// <summary>
        /// 申请时病情情况
        /// </summary>
        [DataMember]
        public string ApplyHistory
        {
            get { return _sq_wjqk; }
            set { _sq_wjqk = value; }
        }
        /// <summary>
        /// 申请病人来源
        /// </summary>
        [DataMember]
        public string sq_brly
        {
            // The name sq_brly is the serialized member name, so it must stay spelled exactly as
            // written.
            get { return _sq_brly; }
            set { _sq_brly = value; }
        }
        /// <summary>
        /// 接收科室
        /// </summary>
        [DataMember]
        public string ReceivingDepartmentName
        {
            get { return _js_ksmc; }
            set { _js_ksmc = value; }
        }
        /// <summary>
        /// 接收病房
        /// </summary>
        [DataMember]
        public string ReceivingWard
        {
            get { return _js_bf; }
            set { _js_bf = value; }
        }
        /// <summary>
        /// 预交金金额
        /// </summary>
        [DataMember]
        public decimal ExpectedAmount
        {
            // The amount accepts any decimal, including negative values, with no rounding or range
            // check.
            get { return _yjje; }
            set { _yjje = value; }
        }
        /// <summary>
        /// 申请医生
        /// </summary>
        [DataMember]
        public string ApplyDoctor
        {
            get { return _sq_ys; }
            set { _sq_ys = value; }
        }
        /// <summary>
        /// 申请日期
        /// </summary>
        [DataMember]
        public DateTime ApplyDate
        {
            get { return _sq_rq; }
            set { _sq_rq = value; }
        }
        /// <summary>
        /// 出生日期
        /// </summary>
        [DataMember]
        public DateTime BirthDate
        {
            // Under DataContractSerializer no constructor runs, so a date missing from the input
            // reads as DateTime.MinValue rather than DefaultValueForNullDate.
            get { return _csrq; }
            set { _csrq = value; }
        }
        /// <summary>
        /// 身份证号码
        /// </summary>
        [DataMember]
        public string IdCardNumber
        {
            get { return _sfz_hm; }
            set { _sfz_hm = value; }
        }
        /// <summary>
        /// 国籍
        /// </summary>
        [DataMember]
        public string Nationality
        {
            get { return _gj; }
            set { _gj = value; }
        }
        /// <summary>
        /// 民族
        /// </summary>
        [DataMember]
        public string Ethnicity
        {
            get { return _mz; }
            set { _mz = value; }
        }/// <summary>
        /// 户口地址
        /// </summary>
        [DataMember]
        public string RegisteredAddressTown
        {
            // The registered address and the home address use separate fields. Setting one does
            // not copy into the other.
            get { return _hkdz_dqfhmc; }
            set { _hkdz_dqfhmc = value; }
        }
        /// <summary>
        /// 家庭住址
        /// </summary>
        [DataMember]
        public string FamilyResidenceTown
        {
            get { return _jtzz_dqfhmc; }
            set { _jtzz_dqfhmc = value; }
        }
        /// <summary>
        /// 婚育情况
        /// </summary>
        [DataMember]
        public string MaritalStatus
        {
            get { return _hyqk; }
            set { _hyqk = value; }
        }
        /// <summary>
        /// 职业
        /// </summary>
        [DataMember]
        public string Occupation
        {
            get { return _zy; }
            set { _zy = value; }
        }
        /// <summary>
        /// 支付方式
        /// </summary>
        [DataMember]
        public string PaymentMethod
        {
            get { return _zffs; }
            set { _zffs = value; }
        }
        /// <summary>
        /// 联系人姓名
        /// </summary>
        [DataMember]
        public string ContactName
        {
            get { return _lxr_xm; }
            set { _lxr_xm = value; }
        }
        /// <summary>
        /// 联系人关系
        /// </summary>
        [DataMember]
        public string ContactRelation
        {
            get { return _lxr_gx; }
            set { _lxr_gx = value; }
        }
        /// <summary>
        /// 联系人联系电话
        /// </summary>
        [DataMember]
        public string ContactPhone
        {
            // The contact phone is plain text with no format check, like PhoneNumber.
            get { return _lxr_lxdh; }
            set { _lxr_lxdh = value; }
        }
        /// <summary>
        /// 工作单位
        /// </summary>
        [DataMember]
        public string Employer
        {
            get { return _gzdw; }
            set { _gzdw = value; }
        }
        /// <summary>
        /// 文化程度
        /// </summary>
        [DataMember]
        public string EducationLevel
        {
            get { return _whcd; }
            set { _whcd = value; }
        }
        /// <summary>
        /// 年龄
        /// </summary>
        [DataMember]
        public string Age
        {
            get { return _nl; }
            set { _nl = value; }
        }
        /// <summary>
        /// 就诊卡号
        /// </summary>
        [DataMember]
        public string ClinicCardNumber
        {
            get { return _jzkh; }
            set { _jzkh = value; }
        }
        /// <summary>
        /// 住院号
        /// </summary>
        [DataMember]
        public string HospitalizationNumber
        {
            get { return _zyh; }
            set { _zyh = value; }
        }
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        /// <summary>
        /// 上级单据ID
        /// </summary>
        [DataMember]
        public string ParentId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        /// <summary>
        /// 档案ID
        /// </summary>
        [DataMember]
        public string RecordId
        {
            get { return _daid; }
            set { _daid = value; }
        }
        /// <summary>
        /// 已接收
        /// </summary>
        [DataMember]
        public bool IsReceived
        {
            // IsReceived, IsReferred and IsDischargeReferral are independent flags; this class
            // allows any combination, all true included.
            get { return _js; }
            set { _js = value; }
        }
        /// <summary>
        /// 转诊标志
        /// </summary>
        [DataMember]
        public bool IsReferred
        {
            get { return _zz; }
            set { _zz = value; }
        }
        /// <summary>
        /// 出院转诊标志
        /// </summary>
        [DataMember]
        public bool IsDischargeReferral
        {
            get { return _zz_cy; }
            set { _zz_cy = value; }
        }
        /// <summary>
        /// UnitName is serialized under that exact name and stores the text as given.
        /// </summary>
        [DataMember]
        public string UnitName
        {
            get { return _dwmc; }
            set { _dwmc = value; }
        }
        /// <summary>
        /// 状态 1：正常 9：删除
        /// </summary>
        [DataMember]
        public byte Status
        {
            // Status is stored as given; no code here compares it against the documented values.
            get { return _zt; }
            set { _zt = value; }
        }

    }
}
