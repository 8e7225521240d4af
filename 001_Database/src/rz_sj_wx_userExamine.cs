/*
 * Holds one identity verification request and its review outcome as a data contract, with no logic
 * beyond storing and returning values. After the shared seven-member record header come links to
 * other records (userid, DataId), the applicant's personal, document and contact details, and a
 * four-part household address. Guardian contact, head image and attachments follow. The review
 * block comes last: examine flag, time, reviewer name and ID, status code and result text. The
 * review members are independent, so a reviewed record is only consistent if its writer sets flag,
 * time, reviewer and status together.
 */
using System;

namespace Database
{
    /// <summary>
    /// rz_sj_wx_userExamine:微信用户认证审核
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class rz_sj_wx_userExamine
    {
        /// <summary>
        /// Creating the object with new runs the initializers below, so a new request starts
        /// unreviewed with empty strings. DataContractSerializer bypasses both the constructor and
        /// the initializers, so members absent from the input are left null, false or default(T).
        /// </summary>
        public rz_sj_wx_userExamine()
        { }

        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// DateTime cannot be null, so RecordDate, birthdate, createtime, examinetime and
        /// last_modified all start at DefaultValueForNullDate. A date that was never assigned can
        /// only be recognized by comparing against that member.
        /// </summary>
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        /// <summary>
        /// _userid, _sjid and _yhid back three separate identifiers (userid, DataId, AccountId).
        /// Each is stored as given and none is derived from another.
        /// </summary>
        private string _userid = string.Empty;
        private string _sjid = string.Empty;
        private string _name = string.Empty;
        private string _sex = string.Empty;
        private string _nationality = string.Empty;
        private string _nation = string.Empty;
        private DateTime _birthdate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cardType = string.Empty;
        private string _cardNumber = string.Empty;
        private string _phone = string.Empty;
        /// <summary>
        /// The household address is split into four strings: an area display name, a parent area
        /// ID, an area ID and the detailed address. They are not combined or cross-checked here, so
        /// the area name can disagree with the area ID if only one is updated.
        /// </summary>
        private string _hkdz_dqfhmc = string.Empty;
        private string _hkdz_arrdqid = string.Empty;
        private string _hkdz_dqid = string.Empty;
        private string _hkdz_mx = string.Empty;
        private string _education = string.Empty;
        private string _occupation = string.Empty;
        /// <summary>
        /// Guardian name and phone are free strings. The class does not require them or check them
        /// against birthdate.
        /// </summary>
        private string _guardianName = string.Empty;
        private string _guardianPhone = string.Empty;
        /// <summary>
        /// _headimg holds a single image reference and is kept apart from _fileurl, which can hold
        /// several.
        /// </summary>
        private string _headimg = string.Empty;
        /// <summary>
        /// _fileurl keeps every attachment in one string. This class neither splits nor joins it,
        /// so the separator named on fileurl must be honored by every writer and reader.
        /// </summary>
        private string _fileurl = string.Empty;
        private DateTime _createtime = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Starts false, so a new request reads as not reviewed. Setting examine does not fill
        /// examinetime, examinedoc, examinedocid or examinestatus.
        /// </summary>
        private bool _examine = false;
        private DateTime _examinetime = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _examinedoc = string.Empty;
        private string _examinedocid = string.Empty;
        /// <summary>
        /// The codes listed on examinestatus are numbers but are stored as text. "1" and "01" are
        /// therefore different values, and a match must use the exact string.
        /// </summary>
        private string _examinestatus = string.Empty;
        private string _examineresult = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// State is a byte holding 0 to 255 and is unrelated to examinestatus. Marking a request
        /// deleted does not change its review status.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// 认证记录ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RecordId
        {
            set { _rzid = value; }
            get { return _rzid; }
        }

        /// <summary>
        /// 操作员ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorId
        {
            set { _czyid = value; }
            get { return _czyid; }
        }

        /// <summary>
        /// 操作员
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorName
        {
            set { _czyxm = value; }
            get { return _czyxm; }
        }

        /// <summary>
        /// 日期
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime RecordDate
        {
            set { _rq = value; }
            get { return _rq; }
        }

        /// <summary>
        /// 状态
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string status
        {
            set { _status = value; }
            get { return _status; }
        }

        /// <summary>
        /// 认证备注
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RecordRemark
        {
            set { _rzbz = value; }
            get { return _rzbz; }
        }

        /// <summary>
        /// 用户ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AccountId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        /// <summary>
        /// 微信用户ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string userid
        {
            set { _userid = value; }
            get { return _userid; }
        }
        /// <summary>
        /// 数据ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DataId
        {
            set { _sjid = value; }
            get { return _sjid; }
        }
        /// <summary>
        /// 姓名
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Name
        {
            set { _name = value; }
            get { return _name; }
        }
        /// <summary>
        /// 性别
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Sex
        {
            set { _sex = value; }
            get { return _sex; }
        }
        /// <summary>
        /// 国籍
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string nationality
        {
            set { _nationality = value; }
            get { return _nationality; }
        }
        /// <summary>
        /// 民族
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string nation
        {
            set { _nation = value; }
            get { return _nation; }
        }
        /// <summary>
        /// 出生日期
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime birthdate
        {
            set { _birthdate = value; }
            get { return _birthdate; }
        }

        /// <summary>
        /// cardType has no summary. Like cardNumber it is a free string, and nothing here checks
        /// cardNumber's format against the card type.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string cardType
        {
            set { _cardType = value; }
            get { return _cardType; }
        }
        /// <summary>
        /// 身份证号
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string cardNumber
        {
            set { _cardNumber = value; }
            get { return _cardNumber; }
        }
        /// <summary>
        /// 联系电话
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string phone
        {
            set { _phone = value; }
            get { return _phone; }
        }
        /// <summary>
        /// 户籍地址_地区、分会名称
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string HouseholdCityName
        {
            set { _hkdz_dqfhmc = value; }
            get { return _hkdz_dqfhmc; }
        }
        /// <summary>
        /// 户籍地址_父地区ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string HouseholdDistrictId
        {
            set { _hkdz_arrdqid = value; }
            get { return _hkdz_arrdqid; }
        }
        /// <summary>
        /// 户籍地址_地区ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string HouseholdCityId
        {
            set { _hkdz_dqid = value; }
            get { return _hkdz_dqid; }
        }
        /// <summary>
        /// 户籍地址
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string HouseholdAddressDetail
        {
            set { _hkdz_mx = value; }
            get { return _hkdz_mx; }
        }
        /// <summary>
        /// 文化程度
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string education
        {
            set { _education = value; }
            get { return _education; }
        }
        /// <summary>
        /// 职业
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string occupation
        {
            set { _occupation = value; }
            get { return _occupation; }
        }
        /// <summary>
        /// 监护人
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string guardianName
        {
            set { _guardianName = value; }
            get { return _guardianName; }
        }
        /// <summary>
        /// 监护人电话
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string guardianPhone
        {
            set { _guardianPhone = value; }
            get { return _guardianPhone; }
        }
        /// <summary>
        /// 头像
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string headimg
        {
            set { _headimg = value; }
            get { return _headimg; }
        }
        /// <summary>
        /// 附件 多个逗号隔开
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string fileurl
        {
            set { _fileurl = value; }
            get { return _fileurl; }
        }
        /// <summary>
        /// 生成时间
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime createtime
        {
            set { _createtime = value; }
            get { return _createtime; }
        }
        /// <summary>
        /// 用户认证审核
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool examine
        {
            set { _examine = value; }
            get { return _examine; }
        }
        /// <summary>
        /// 审核时间
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime examinetime
        {
            set { _examinetime = value; }
            get { return _examinetime; }
        }
        /// <summary>
        /// 审核医生
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string examinedoc
        {
            set { _examinedoc = value; }
            get { return _examinedoc; }
        }
        /// <summary>
        /// 审核医生ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string examinedocid
        {
            set { _examinedocid = value; }
            get { return _examinedocid; }
        }
        /// <summary>
        /// 审核状态
        /// 审核状态 待审核、审核通过、权限转移状态 1 审批通过 0 待审批 -1 未通过 -10 已申诉 -20 结束申诉
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string examinestatus
        {
            set { _examinestatus = value; }
            get { return _examinestatus; }
        }
        /// <summary>
        /// 审核结果
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string examineresult
        {
            // examineresult is free text kept apart from examinestatus. Setting a status never
            // fills in or clears the result.
            set { _examineresult = value; }
            get { return _examineresult; }
        }
        /// <summary>
        /// 单位ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// 状态 0 正常 1已删除
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte State
        {
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// 修改时间
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime last_modified
        {
            // The setter only stores the value. Other property changes never refresh it.
            set { _last_modified = value; }
            get { return _last_modified; }
        }
    }
}
