/*
 * Holds one set of boolean flags and an integer status for a user id and a second id, exposed as a
 * data contract. The wire uses the short DataMember names, while C# code uses the English property
 * names. Every property is a plain pass-through to its backing field with no checks, so any value
 * a caller or the serializer supplies is stored as given.
 */
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// The contract name and member names are fixed by these attributes. Renaming the class or a
    /// property leaves the wire format unchanged, but changing any Name string breaks peers that
    /// still use the old one.
    /// </summary>
    [DataContractAttribute(Name = "vw_ycf_ywtabs", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class BusinessTabFlags
    {
        #region Constructure
        public BusinessTabFlags() { }
        #endregion

        #region Public Properties

        [DataMember(Name = "yhid")]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember(Name = "ycfid")]
        public string ComplaintId { get { return _ycfid; } set { _ycfid = value; } }
        [DataMember(Name = "jbzl")]
        public bool BasicInfoTab { get { return _jbzl; } set { _jbzl = value; } }
        [DataMember(Name = "yqjc")]
        public bool ExpenseTab { get { return _yqjc; } set { _yqjc = value; } }
        [DataMember(Name = "hyjc")]
        public bool MembershipTab { get { return _hyjc; } set { _hyjc = value; } }
        [DataMember(Name = "yxjc")]
        public bool ImportTab { get { return _yxjc; } set { _yxjc = value; } }
        [DataMember(Name = "cfd")]
        public bool ReportFiled { get { return _cfd; } set { _cfd = value; } }
        [DataMember(Name = "gwycf")]
        public bool IsOfficialAbnormal { get { return _gwycf; } set { _gwycf = value; } }
        [DataMember(Name = "sjgy")]
        public bool ReceivedDispatch { get { return _sjgy; } set { _sjgy = value; } }
        [DataMember(Name = "fmjl")]
        public bool IsFamilyAward { get { return _fmjl; } set { _fmjl = value; } }
        [DataMember(Name = "zzjl")]
        public bool IsStatusRecord { get { return _zzjl; } set { _zzjl = value; } }
        /// <summary>
        /// Status is an int here, while every other contract in this namespace stores Status as a
        /// byte, so only this one holds values above 255.
        /// </summary>
        [DataMember(Name = "zt")]
        public int Status { get { return _zt; } set { _zt = value; } }
        #endregion

        #region Private Properties
        private string _yhid = string.Empty;     
        private string _ycfid = string.Empty;     
        private bool _jbzl = false;     
        private bool _yqjc = false;     
        private bool _hyjc = false;     
        private bool _yxjc = false;     
        private bool _cfd = false;     
        private bool _gwycf = false;     
        private bool _sjgy = false;     
        private bool _fmjl = false;     
        private bool _zzjl = false;     
        private int _zt = eroStandComm.DefaultValue.DefaultValueForInt;     
        #endregion
    }
}
