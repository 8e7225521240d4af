/*
 * Holds one patient's identity, contact and address data together with the details of one
 * registration: the visit ID and time, department, room, doctor and queue number. The identity and
 * address members match those of ObjPatiten, and the registration members are added after them.
 * The address appears both as a single text and as separate parts from province down to house
 * number and postcode; these are stored independently, and nothing joins or splits them. Strings
 * start empty, numbers at 0 and the three DateTime members at the construction moment. No property
 * checks or converts what it is given.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 病人信息
    /// </summary>
    public class I_Patiens
    {
        #region 属性

        [DataMember]
        /// <summary>
        /// 患者ID
        /// </summary>
        private string _PatientID = string.Empty;
        public string PatientID
        {
            get { return _PatientID; }
            set { _PatientID = value; }
        }

        /// <summary>
        /// PatientType is free text. Nothing here checks it against the two kinds named in its
        /// comment, so any other value or an empty string is stored as is.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 类型（门诊/急诊）
        /// </summary>
        private string _PatientType = string.Empty;
        public string PatientType
        {
            get { return _PatientType; }
            set { _PatientType = value; }
        }

        /// <summary>
        /// Number is kept as a string, so any leading zeros or letters survive unchanged.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 门诊号
        /// </summary>
        private string _Number = string.Empty;
        public string Number
        {
            get { return _Number; }
            set { _Number = value; }
        }

        [DataMember]
        /// <summary>
        /// 姓名
        /// </summary>
        private string _Name = string.Empty;
        public string Name
        {
            get { return _Name; }
            set { _Name = value; }
        }

        [DataMember]
        /// <summary>
        /// 性别
        /// </summary>
        private string _Gender = string.Empty;
        public string Gender
        {
            get { return _Gender; }
            set { _Gender = value; }
        }
        /// <summary>
        /// ContactID is plain text with no length or format check; a value of any shape is
        /// accepted.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 身份证IID
        /// </summary>
        private string _ContactID = string.Empty;
        public string ContactID
        {
            get { return _ContactID; }
            set { _ContactID = value; }
        }

        /// <summary>
        /// BirtDay defaults to DateTime.Now when the object is built. An untouched record therefore
        /// shows a birth date equal to its creation moment, together with an Age of 0.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 出生日期
        /// </summary>
        private DateTime _BirtDay = DateTime.Now;
        public DateTime BirtDay
        {
            get { return _BirtDay; }
            set { _BirtDay = value; }
        }

        /// <summary>
        /// Age is stored, not computed from BirtDay. Setting BirtDay to thirty years ago with Age
        /// left alone still reads Age 0, so a caller that sets one should set the other to match.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 年龄
        /// </summary>
        private int _Age = 0;
        public int Age
        {
            get { return _Age; }
            set { _Age = value; }
        }

        /// <summary>
        /// PhoneNumber is a string, which keeps leading zeros, plus signs and separators exactly as
        /// supplied.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 电话号码
        /// </summary>
        private string _PhoneNumber = string.Empty;
        public string PhoneNumber
        {
            get { return _PhoneNumber; }
            set { _PhoneNumber = value; }
        }

        [DataMember]
        /// <summary>
        /// 国籍
        /// </summary>
        private string _Nationality = string.Empty;
        public string Nationality
        {
            get { return _Nationality; }
            set { _Nationality = value; }
        }

        [DataMember]
        /// <summary>
        /// 民族
        /// </summary>
        private string _EthnicGroup = string.Empty;
        public string EthnicGroup
        {
            get { return _EthnicGroup; }
            set { _EthnicGroup = value; }
        }

        [DataMember]
        /// <summary>
        /// 婚姻
        /// </summary>
        private string _Maritalstatus = string.Empty;
        public string Maritalstatus
        {
            get { return _Maritalstatus; }
            set { _Maritalstatus = value; }
        }

        [DataMember]
        /// <summary>
        /// 职业
        /// </summary>
        private string _Occupation = string.Empty;
        public string Occupation
        {
            get { return _Occupation; }
            set { _Occupation = value; }
        }
        /// <summary>
        /// DegreeCode is free text; nothing here maps it to or from a description.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 学历
        /// </summary>
        private string _DegreeCode = string.Empty;
        public string DegreeCode
        {
            get { return _DegreeCode; }
            set { _DegreeCode = value; }
        }

        [DataMember]
        /// <summary>
        /// 单位
        /// </summary>
        private string _WorkPlaceName = string.Empty;
        public string WorkPlaceName
        {
            get { return _WorkPlaceName; }
            set { _WorkPlaceName = value; }
        }
        /// <summary>
        /// Address is stored separately from the Province to HouseNumber parts below. Filling the
        /// parts does not build Address, and setting Address does not fill the parts, so the two
        /// can disagree.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 常住地址
        /// </summary>
        private string _Address = string.Empty;
        public string Address
        {
            get { return _Address; }
            set { _Address = value; }
        }
        [DataMember]
        /// <summary>
        /// 省份
        /// </summary>
        private string _Province = string.Empty;
        public string Province
        {
            get { return _Province; }
            set { _Province = value; }
        }
        [DataMember]
        /// <summary>
        /// 市
        /// </summary>
        private string _City = string.Empty;
        public string City
        {
            get { return _City; }
            set { _City = value; }
        }
        [DataMember]
        /// <summary>
        /// 区域（县）
        /// </summary>
        private string _County = string.Empty;
        public string County
        {
            get { return _County; }
            set { _County = value; }
        }
        [DataMember]
        /// <summary>
        /// 镇
        /// </summary>
        private string _TownShip = string.Empty;
        public string TownShip
        {
            get { return _TownShip; }
            set { _TownShip = value; }
        }
        [DataMember]
        /// <summary>
        /// 乡村
        /// </summary>
        private string _Viliage = string.Empty;
        public string Viliage
        {
            get { return _Viliage; }
            set { _Viliage = value; }
        }
        [DataMember]
        /// <summary>
        /// 门牌号
        /// </summary>
        private string _HouseNumber = string.Empty;
        public string HouseNumber
        {
            get { return _HouseNumber; }
            set { _HouseNumber = value; }
        }

        /// <summary>
        /// PostCode is a string, so a code with leading zeros keeps them, which a numeric type
        /// would drop.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 邮政编码
        /// </summary>
        private string _PostCode = string.Empty;
        public string PostCode
        {
            get { return _PostCode; }
            set { _PostCode = value; }
        }
        /// <summary>
        /// CreateTime and RegisterTime each call DateTime.Now on construction. Both therefore hold
        /// nearly the same moment until assigned, and an unset registration time cannot be told
        /// apart from a real one.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 档案创建时间
        /// </summary>
        private DateTime _CreateTime = DateTime.Now;
        public DateTime CreateTime
        {
            get { return _CreateTime; }
            set { _CreateTime = value; }
        }
        /// <summary>
        /// The members from RegisterId onward describe a single registration and have no
        /// counterpart in ObjPatiten. An object of this class carries one visit at a time.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 挂号ID
        /// </summary>
        private string _RegisterId = string.Empty;
        public string RegisterId
        {
            get { return _RegisterId; }
            set { _RegisterId = value; }
        }
        [DataMember]
        /// <summary>
        /// 挂号时间
        /// </summary>
        private DateTime _RegisterTime = DateTime.Now;
        public DateTime RegisterTime
        {
            get { return _RegisterTime; }
            set { _RegisterTime = value; }
        }
        /// <summary>
        /// DepartmentsName, ConsultationRoom and DoctorName are display text only; no code or ID
        /// for them is held here.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 看诊科室
        /// </summary>
        private string _DepartmentsName = string.Empty;
        public string DepartmentsName
        {
            get { return _DepartmentsName; }
            set { _DepartmentsName = value; }
        }
        [DataMember]
        /// <summary>
        /// 诊室
        /// </summary>
        private string _ConsultationRoom = string.Empty;
        public string ConsultationRoom
        {
            get { return _ConsultationRoom; }
            set { _ConsultationRoom = value; }
        }
        [DataMember]
        /// <summary>
        /// 诊医
        /// </summary>
        private string _DoctorName = string.Empty;
        public string DoctorName
        {
            get { return _DoctorName; }
            set { _DoctorName = value; }
        }

        /// <summary>
        /// No is an int that starts at 0. This class neither assigns nor checks it, so an unset
        /// queue number reads as 0.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 排队号码
        /// </summary>
        private int _No = 0;
        public int No
        {
            get { return _No; }
            set { _No = value; }
        }
        #endregion
    }
}
