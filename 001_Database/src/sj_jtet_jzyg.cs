/*
 * Holds one person's record as a flat set of private fields, each read and written only through a
 * property, and exposed to data-contract serialization under short wire names set in the
 * DataMember attributes. The properties store and return values without any check or conversion,
 * so whatever a caller or a deserializer assigns is kept as given. Date, integer and byte fields
 * start at shared defaults from DefaultValue, and string fields start empty, but those starting
 * values exist only on instances built through the constructor.
 */
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only members marked DataMember take part in serialization. Because none sets Order,
    /// DataContractSerializer writes them in alphabetical order of their wire names, not in the
    /// order they are declared here.
    /// </summary>
    [DataContract]
    public class sj_jtet_jzyg
    {
        /// <summary>
        /// Every string field starts as an empty string, so a newly constructed instance returns no
        /// null strings until a setter assigns null.
        /// </summary>
        private string _yhid = string.Empty;
        private string _ryid = string.Empty;
        private string _yeyid = string.Empty;
        private string _bm = string.Empty;
        private string _xm = string.Empty;
        private string _xb = string.Empty;
        /// <summary>
        /// Each DateTime field starts at one shared DefaultValue constant instead of a real date,
        /// so readers must compare against that constant to tell an unset date from a set one.
        /// </summary>
        private System.DateTime _csrq = DefaultValue.DefaultValueForNullDate;
        private string _gj = string.Empty;
        private string _mz = string.Empty;
        private string _sfz_hm = string.Empty;
        private string _lxdh = string.Empty;
        private string _email = string.Empty;
        private string _qq = string.Empty;
        private string _whcd = string.Empty;
        private string _hkdz_dqid = string.Empty;
        private string _hkdz_dqfhmc = string.Empty;
        private string _jtzz_dqid = string.Empty;
        private string _jtzz_dqfhmc = string.Empty;
        private string _jtzz_mx = string.Empty;
        private string _lb = string.Empty;
        private string _xz = string.Empty;
        private string _zw = string.Empty;
        private string _zc = string.Empty;
        private string _zc_jb = string.Empty;
        /// <summary>
        /// Both flags start false, so a new record reads as "no" on these flags until a caller sets
        /// them.
        /// </summary>
        private bool _sgz = false;
        private System.DateTime _csgzsj = DefaultValue.DefaultValueForNullDate;
        private System.DateTime _bygzsj = DefaultValue.DefaultValueForNullDate;
        private bool _sgpx = false;
        /// <summary>
        /// TrainingYear and TrainingDuration both start at the shared integer default rather than
        /// zero, so a zero here means it was explicitly assigned.
        /// </summary>
        private int _sgpxnf = DefaultValue.DefaultValueForInt;
        private int _sgpxsj = DefaultValue.DefaultValueForInt;
        private string _sgpxsj_dw = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// Status is a byte, so it holds only 0 to 255, and assigning it from an int needs an
        /// explicit cast.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        private System.DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        private System.DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        /// <summary>
        /// Construction does no work beyond the field initializers above. DataContractSerializer
        /// creates objects without running this constructor or those initializers, so any member
        /// missing from the payload keeps the runtime default: null for strings, DateTime.MinValue
        /// for dates, 0 for numbers, false for flags.
        /// </summary>
        public sj_jtet_jzyg()
        {
        }

        /// <summary>
        /// The Name given in each DataMember sets the key used on the wire. Renaming the property
        /// leaves the serialized form unchanged, but changing the Name breaks existing payloads.
        /// </summary>
        [DataMember(Name = "yhid")]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember(Name = "ryid")]
        public string PersonId
        {
            get { return _ryid; }
            set { _ryid = value; }
        }
        [DataMember(Name = "yeyid")]
        public string EmploymentId
        {
            get { return _yeyid; }
            set { _yeyid = value; }
        }
        [DataMember(Name = "bm")]
        public string Department
        {
            get { return _bm; }
            set { _bm = value; }
        }
        [DataMember(Name = "xm")]
        public string FullName
        {
            get { return _xm; }
            set { _xm = value; }
        }
        [DataMember(Name = "xb")]
        public string Gender
        {
            get { return _xb; }
            set { _xb = value; }
        }
        [DataMember(Name = "csrq")]
        public System.DateTime BirthDate
        {
            get { return _csrq; }
            set { _csrq = value; }
        }
        [DataMember(Name = "gj")]
        public string Nationality
        {
            get { return _gj; }
            set { _gj = value; }
        }
        [DataMember(Name = "mz")]
        public string Ethnicity
        {
            get { return _mz; }
            set { _mz = value; }
        }
        [DataMember(Name = "sfz_hm")]
        public string IdCardNumber
        {
            get { return _sfz_hm; }
            set { _sfz_hm = value; }
        }
        [DataMember(Name = "lxdh")]
        public string PhoneNumber
        {
            get { return _lxdh; }
            set { _lxdh = value; }
        }
        /// <summary>
        /// This member alone has no Name, so its wire name is the property name itself, "email", in
        /// the same lowercase form.
        /// </summary>
        [DataMember]
        public string email
        {
            get { return _email; }
            set { _email = value; }
        }
        [DataMember(Name = "qq")]
        public string QqNumber
        {
            get { return _qq; }
            set { _qq = value; }
        }
        [DataMember(Name = "whcd")]
        public string EducationLevel
        {
            get { return _whcd; }
            set { _whcd = value; }
        }
        [DataMember(Name = "hkdz_dqid")]
        public string HouseholdRegionId
        {
            get { return _hkdz_dqid; }
            set { _hkdz_dqid = value; }
        }
        [DataMember(Name = "hkdz_dqfhmc")]
        public string HouseholdRegionName
        {
            get { return _hkdz_dqfhmc; }
            set { _hkdz_dqfhmc = value; }
        }
        [DataMember(Name = "jtzz_dqid")]
        public string HomeRegionId
        {
            get { return _jtzz_dqid; }
            set { _jtzz_dqid = value; }
        }
        [DataMember(Name = "jtzz_dqfhmc")]
        public string HomeRegionName
        {
            get { return _jtzz_dqfhmc; }
            set { _jtzz_dqfhmc = value; }
        }
        [DataMember(Name = "jtzz_mx")]
        public string HomeAddressDetail
        {
            get { return _jtzz_mx; }
            set { _jtzz_mx = value; }
        }
        [DataMember(Name = "lb")]
        public string Category
        {
            get { return _lb; }
            set { _lb = value; }
        }
        [DataMember(Name = "xz")]
        public string StaffNature
        {
            get { return _xz; }
            set { _xz = value; }
        }
        [DataMember(Name = "zw")]
        public string Post
        {
            get { return _zw; }
            set { _zw = value; }
        }
        [DataMember(Name = "zc")]
        public string ProfessionalTitle
        {
            get { return _zc; }
            set { _zc = value; }
        }
        [DataMember(Name = "zc_jb")]
        public string TitleLevel
        {
            get { return _zc_jb; }
            set { _zc_jb = value; }
        }
        [DataMember(Name = "sgz")]
        public bool IsEmployed
        {
            get { return _sgz; }
            set { _sgz = value; }
        }
        /// <summary>
        /// Two separate dates are kept, each starting at the null-date default, and the setters do
        /// not check how one relates to the other.
        /// </summary>
        [DataMember(Name = "csgzsj")]
        public System.DateTime WorkStartDate
        {
            get { return _csgzsj; }
            set { _csgzsj = value; }
        }
        [DataMember(Name = "bygzsj")]
        public System.DateTime GraduationDate
        {
            get { return _bygzsj; }
            set { _bygzsj = value; }
        }
        [DataMember(Name = "sgpx")]
        public bool IsTrained
        {
            get { return _sgpx; }
            set { _sgpx = value; }
        }
        [DataMember(Name = "sgpxnf")]
        public int TrainingYear
        {
            get { return _sgpxnf; }
            set { _sgpxnf = value; }
        }
        /// <summary>
        /// The duration is a bare count, and its unit lives in the separate TrainingDurationUnit
        /// string. No code here converts between units, so comparing durations means reading both
        /// members together.
        /// </summary>
        [DataMember(Name = "sgpxsj")]
        public int TrainingDuration
        {
            get { return _sgpxsj; }
            set { _sgpxsj = value; }
        }
        [DataMember(Name = "sgpxsj_dw")]
        public string TrainingDurationUnit
        {
            get { return _sgpxsj_dw; }
            set { _sgpxsj_dw = value; }
        }
        [DataMember(Name = "dwid")]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        [DataMember(Name = "zt")]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// CreatedDate and ModifiedDate are plain settable values. Nothing in this class stamps
        /// them automatically when the record changes.
        /// </summary>
        [DataMember(Name = "cjrq")]
        public System.DateTime CreatedDate
        {
            get { return _cjrq; }
            set { _cjrq = value; }
        }
        [DataMember(Name = "scrq")]
        public System.DateTime ModifiedDate
        {
            get { return _scrq; }
            set { _scrq = value; }
        }
        /// <summary>
        /// The last operator's id and name are stored as two independent strings, and the setters
        /// do nothing to keep them matched with each other.
        /// </summary>
        [DataMember(Name = "scczyid")]
        public string LastOperatorId
        {
            get { return _scczyid; }
            set { _scczyid = value; }
        }
        [DataMember(Name = "scczyxm")]
        public string LastOperatorName
        {
            get { return _scczyxm; }
            set { _scczyxm = value; }
        }
    }
}
