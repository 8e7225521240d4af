/*
 * Holds one infant registration entry as a mutable data-contract object, keyed by the user, infant
 * and archive ids. Each private field backs one DataMember property whose getter returns it and
 * whose setter replaces it without checks. Contacts and addresses are flattened into numbered or
 * grouped string fields rather than nested types. Initial values come from field initializers:
 * empty strings, false flags, and eroStandComm.DefaultValue members for bytes, decimals and dates.
 * Only the properties are serialized, each under its own name.
 */
using System;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// DataContractSerializer builds the object without running the constructor or the
    /// initializers. A member absent from the payload therefore holds null, zero, false or
    /// DateTime.MinValue instead of the defaults below.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class InfantInfo
    {
        
        /// <summary>
        /// Strings start as String.Empty, so a new instance reads no nulls. The setters still
        /// accept null.
        /// </summary>
        System.String _yhid = System.String.Empty;
        System.String _yeid = System.String.Empty;
        System.String _etid = System.String.Empty;
        /// <summary>
        /// The registration time and the birth date share one null-date sentinel. Detect an unset
        /// date by comparing against that member, since a DateTime cannot be null.
        /// </summary>
        System.DateTime _djsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        System.String _sznl = System.String.Empty;
        /// <summary>
        /// Both flags start false, and a constructed instance cannot show whether they were ever
        /// set.
        /// </summary>
        System.Boolean _cqcsxxbqz = false;
        System.Boolean _qszqtys = false;
        System.String _xm = System.String.Empty;
        System.DateTime _csrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        System.String _tsqk = System.String.Empty;
        System.String _zyh = System.String.Empty;
        /// <summary>
        /// This byte backs GestationalWeeks, limited to 0 to 255 with no further range check.
        /// </summary>
        System.Byte _yz2 = eroStandComm.DefaultValue.DefaultValueForByte;
        System.Decimal _tz = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// There are three fixed contact slots, each a name and phone pair. A fourth contact has no
        /// place, and a name and its phone can be set independently.
        /// </summary>
        System.String _lxr1 = System.String.Empty;
        System.String _lxr1_dh = System.String.Empty;
        System.String _lxr2 = System.String.Empty;
        System.String _lxr2_dh = System.String.Empty;
        System.String _lxr3 = System.String.Empty;
        System.String _lxr3_dh = System.String.Empty;
        /// <summary>
        /// Each address is a group of string fields, with an area path, an area id and a full area
        /// name, and the home address also has a detail line. The setters do not keep the group
        /// consistent, so changing the area id leaves the path and the name as they were.
        /// </summary>
        System.String _jtzz_arrdqid = System.String.Empty;
        System.String _jtzz_dqid = System.String.Empty;
        System.String _jtzz_dqfhmc = System.String.Empty;
        System.String _jtzz_mx = System.String.Empty;
        System.String _hkdz_arrdqid = System.String.Empty;
        System.String _hkdz_dqid = System.String.Empty;
        System.String _hkdz_dqfhmc = System.String.Empty;
        System.String _djdwid = System.String.Empty;
        System.String _djdwmc = System.String.Empty;
        System.String _djys = System.String.Empty;
        System.String _dwid = System.String.Empty;
        /// <summary>
        /// The status byte is not tied to the Deleted fields below; setting a deletion date does
        /// not change it.
        /// </summary>
        System.Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        System.DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        System.String _cjczyxm = System.String.Empty;
        System.DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        System.String _gxczyxm = System.String.Empty;
        System.DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        System.String _scczyid = System.String.Empty;
        System.String _scczyxm = System.String.Empty;
        System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The constructor is empty, so all defaults come from the field initializers above, which
        /// run before it.
        /// </summary>
        public InfantInfo()
        {
            
        }
        
        /// <summary>
        /// Each DataMember has no Name or Order, so serialized element names equal the property
        /// names and are written alphabetically. Renaming a property breaks existing payloads.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String UserId
        {
            get { return _yhid; }
            set { _yhid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String InfantId
        {
            get { return _yeid; }
            set { _yeid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ArchiveId
        {
            get { return _etid; }
            set { _etid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime RegistrationTime
        {
            get { return _djsj; }
            set { _djsj = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ActualAge
        {
            get { return _sznl; }
            set { _sznl = value;}
        }
        
        /// <summary>
        /// The two flags are plain bools with no nullable form. Reading false does not mean the
        /// question was answered.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Boolean HasMaternalRecord
        {
            get { return _cqcsxxbqz; }
            set { _cqcsxxbqz = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Boolean HasSignedConsent
        {
            get { return _qszqtys; }
            set { _qszqtys = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String Name
        {
            get { return _xm; }
            set { _xm = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime BirthDate
        {
            get { return _csrq; }
            set { _csrq = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String SpecialCondition
        {
            get { return _tsqk; }
            set { _tsqk = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String HospitalNumber
        {
            get { return _zyh; }
            set { _zyh = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Byte GestationalWeeks
        {
            get { return _yz2; }
            set { _yz2 = value;}
        }
        
        /// <summary>
        /// Weight is a decimal with no unit or range enforced; it starts from the shared decimal
        /// default.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Decimal Weight
        {
            get { return _tz; }
            set { _tz = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ContactName1
        {
            get { return _lxr1; }
            set { _lxr1 = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ContactPhone1
        {
            get { return _lxr1_dh; }
            set { _lxr1_dh = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ContactName2
        {
            get { return _lxr2; }
            set { _lxr2 = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ContactPhone2
        {
            get { return _lxr2_dh; }
            set { _lxr2_dh = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ContactName3
        {
            get { return _lxr3; }
            set { _lxr3 = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ContactPhone3
        {
            get { return _lxr3_dh; }
            set { _lxr3_dh = value;}
        }
        
        /// <summary>
        /// The home area path id, the area id and the full name are stored separately. Callers
        /// updating the area must set all three for them to match.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String HomeAreaPathId
        {
            get { return _jtzz_arrdqid; }
            set { _jtzz_arrdqid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String HomeAreaId
        {
            get { return _jtzz_dqid; }
            set { _jtzz_dqid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String HomeAreaFullName
        {
            get { return _jtzz_dqfhmc; }
            set { _jtzz_dqfhmc = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String HomeAddressDetail
        {
            get { return _jtzz_mx; }
            set { _jtzz_mx = value;}
        }
        
        /// <summary>
        /// The registry address group has no detail line, unlike the home address above.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String RegistryAreaPathId
        {
            get { return _hkdz_arrdqid; }
            set { _hkdz_arrdqid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String RegistryAreaId
        {
            get { return _hkdz_dqid; }
            set { _hkdz_dqid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String RegistryAreaFullName
        {
            get { return _hkdz_dqfhmc; }
            set { _hkdz_dqfhmc = value;}
        }
        
        /// <summary>
        /// This property keeps the lowercase name djdwid, so that is also its serialized element
        /// name. Its siblings RegistrationUnitName and RegistrationDoctor use readable names.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String djdwid
        {
            get { return _djdwid; }
            set { _djdwid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String RegistrationUnitName
        {
            get { return _djdwmc; }
            set { _djdwmc = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String RegistrationDoctor
        {
            get { return _djys; }
            set { _djys = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String UnitId
        {
            get { return _dwid; }
            set { _dwid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Byte Status
        {
            get { return _zt; }
            set { _zt = value;}
        }
        
        /// <summary>
        /// The Created, Updated and Deleted groups each pair a date with an operator name, and
        /// Deleted also has an id. Setting one member leaves its partners unchanged.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime CreatedDate
        {
            get { return _cjrq; }
            set { _cjrq = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String CreatedByName
        {
            get { return _cjczyxm; }
            set { _cjczyxm = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime UpdatedDate
        {
            get { return _gxrq; }
            set { _gxrq = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String UpdatedByName
        {
            get { return _gxczyxm; }
            set { _gxczyxm = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime DeletedDate
        {
            get { return _scrq; }
            set { _scrq = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String DeletedById
        {
            get { return _scczyid; }
            set { _scczyid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String DeletedByName
        {
            get { return _scczyxm; }
            set { _scczyxm = value;}
        }
        
        /// <summary>
        /// The lowercase property name passes straight into the serialized element name
        /// last_modified.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value;}
        }
    }
}
