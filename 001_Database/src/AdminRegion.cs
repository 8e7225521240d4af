/*
 * Holds one region record as a mutable data object for DataContractSerializer. Each value lives in
 * a private backing field with an initializer, and a [DataMember] property exposes it with no
 * logic in get or set. There are no methods, no validation and no links between members. Any
 * combination of values, including a null string passed to a setter, is stored exactly as given.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// [DataContract] makes serialization opt-in, so only the [DataMember] properties go on the
    /// wire and the private fields are never written directly. With no Order set, members are
    /// written in alphabetical order of their names.
    /// </summary>
    [DataContract]
    public class AdminRegion
    {
        /// <summary>
        /// These initializers only apply to instances built with new. DataContractSerializer
        /// creates instances without running constructors or field initializers, so a member
        /// missing from incoming data comes back as null or default(T), not as an empty string or a
        /// shared default.
        /// </summary>
        private string _yhid = string.Empty;
        private string _xzdqid = string.Empty;
        /// <summary>
        /// A new instance starts Year at the Int16 default from eroStandComm, not at 0, so code
        /// that detects an unset year must compare against that constant.
        /// </summary>
        private Int16 _nf = eroStandComm.DefaultValue.DefaultValueForInt16;
        private string _dqid = string.Empty;
        private string _arrdqid = string.Empty;
        private string _dqid_f = string.Empty;
        private string _arrdqid_f = string.Empty;
        private string _bjdm = string.Empty;
        private string _bm = string.Empty;
        private string _pybm = string.Empty;
        private string _dqmc = string.Empty;
        private string _dqqc = string.Empty;
        private string _dqlb = string.Empty;
        private string _dqfl = string.Empty;
        private byte _xzjb = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _jb = string.Empty;
        private string _dqfhmc = string.Empty;
        private string _sheng = string.Empty;
        private string _shi = string.Empty;
        private string _xian = string.Empty;
        private string _xiang = string.Empty;
        private string _cun = string.Empty;
        private string _zu = string.Empty;
        private string _hao = string.Empty;
        private bool _sd = false;
        private bool _ty = false;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// DateTime is a value type and cannot be null, so every date here marks "unset" with the
        /// shared DefaultValueForNullDate sentinel; compare against that constant rather than
        /// assuming a particular date.
        /// </summary>
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _gxczyid = string.Empty;
        private DateTime _bbh = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        public AdminRegion() { }

        /// <summary>
        /// No property sets a DataMember Name, so each property name is its contract name. Renaming
        /// a property changes the serialized data, and peers still using the old name stop
        /// matching.
        /// </summary>
        [DataMember]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember]
        public string RegionId { get { return _xzdqid; } set { _xzdqid = value; } }
        [DataMember]
        public Int16 Year { get { return _nf; } set { _nf = value; } }
        [DataMember]
        public string DistrictId { get { return _dqid; } set { _dqid = value; } }
        [DataMember]
        public string RegionIdList { get { return _arrdqid; } set { _arrdqid = value; } }
        [DataMember]
        public string ParentDistrictId { get { return _dqid_f; } set { _dqid_f = value; } }
        [DataMember]
        public string ParentRegionIdList { get { return _arrdqid_f; } set { _arrdqid_f = value; } }
        [DataMember]
        public string RegionCode { get { return _bjdm; } set { _bjdm = value; } }
        [DataMember]
        public string Code { get { return _bm; } set { _bm = value; } }
        [DataMember]
        public string PinyinCode { get { return _pybm; } set { _pybm = value; } }
        [DataMember]
        public string RegionName { get { return _dqmc; } set { _dqmc = value; } }
        [DataMember]
        public string ShortName { get { return _dqqc; } set { _dqqc = value; } }
        [DataMember]
        public string RegionCategory { get { return _dqlb; } set { _dqlb = value; } }
        [DataMember]
        public string RegionClass { get { return _dqfl; } set { _dqfl = value; } }
        [DataMember]
        public byte AdminLevel { get { return _xzjb; } set { _xzjb = value; } }
        [DataMember]
        public string Level { get { return _jb; } set { _jb = value; } }
        [DataMember]
        public string RegionDisplayName { get { return _dqfhmc; } set { _dqfhmc = value; } }
        /// <summary>
        /// Lower-case names such as sheng, xiang and last_modified are contract names exactly as
        /// written; changing their case changes what the serializer reads and writes.
        /// </summary>
        [DataMember]
        public string sheng { get { return _sheng; } set { _sheng = value; } }
        [DataMember]
        public string City { get { return _shi; } set { _shi = value; } }
        [DataMember]
        public string County { get { return _xian; } set { _xian = value; } }
        [DataMember]
        public string xiang { get { return _xiang; } set { _xiang = value; } }
        [DataMember]
        public string Village { get { return _cun; } set { _cun = value; } }
        [DataMember]
        public string Group { get { return _zu; } set { _zu = value; } }
        [DataMember]
        public string Number { get { return _hao; } set { _hao = value; } }
        [DataMember]
        public bool IsFlagged { get { return _sd; } set { _sd = value; } }
        [DataMember]
        public bool IsDisabled { get { return _ty; } set { _ty = value; } }
        [DataMember]
        public byte Status { get { return _zt; } set { _zt = value; } }
        [DataMember]
        public DateTime CreatedDate { get { return _cjrq; } set { _cjrq = value; } }
        [DataMember]
        public string CreatorId { get { return _cjczyid; } set { _cjczyid = value; } }
        [DataMember]
        public DateTime UpdatedDate { get { return _gxrq; } set { _gxrq = value; } }
        [DataMember]
        public string UpdaterId { get { return _gxczyid; } set { _gxczyid = value; } }
        [DataMember]
        public DateTime Version { get { return _bbh; } set { _bbh = value; } }
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
