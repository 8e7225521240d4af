/*
 * Holds one person's profile as a data contract object. Private fields start empty, or at the
 * DefaultValue constants for the date and the byte, and each [DataMember] property exposes its
 * field unchanged. The registered and home addresses are each split into four independent strings,
 * and nothing in the class ties them together. Callers set and read properties in any order, and
 * serialization uses the property names as member names.
 */
using System;
using System.Runtime.Serialization;
using System.Data.SqlClient;
using System.Data.OleDb;
using System.Data.Odbc;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only [DataMember] properties are serialized. With no explicit Name or Order, they are
    /// written alphabetically under their property names, so a rename changes the contract.
    /// </summary>
    [DataContract]
    public class PersonInfoRecord
    {
        private string _yhid = string.Empty;
        /// <summary>
        /// fn_grid is a plain string with no link enforced to PersonId or FamilyRelation. The
        /// setters accept any combination, including empty or null.
        /// </summary>
        private string _fn_grid = string.Empty;
        private string _fn_gx = string.Empty;
        private string _grid = string.Empty;
        private string _xm = string.Empty;
        private string _xb = string.Empty;
        private string _sfz_lx = string.Empty;
        private string _sfz_hm = string.Empty;
        /// <summary>
        /// BirthDate starts at DefaultValue.DefaultValueForNullDate rather than at an assigned
        /// date. To tell whether it was ever set, compare it with that same constant, because this
        /// class writes no other default.
        /// </summary>
        private DateTime _csrq = DefaultValue.DefaultValueForNullDate;
        private string _cxfl = string.Empty;
        private string _czfl = string.Empty;
        private string _hjfl = string.Empty;
        private string _mz = string.Empty;
        private string _whcd = string.Empty;
        private string _gj = string.Empty;
        /// <summary>
        /// The registered address is split into id, path, name and detail strings, each with its
        /// own setter. Changing one leaves the other three as they were, so callers must update
        /// them together to keep the address consistent.
        /// </summary>
        private string _hkdz_dqid = string.Empty;
        private string _hkdz_arrdqid = string.Empty;
        private string _hkdz_dqfhmc = string.Empty;
        private string _hkdz_mx = string.Empty;
        /// <summary>
        /// The home address uses the same four-part layout as the registered address. It is stored
        /// separately, so it is never copied from the registered address or compared with it.
        /// </summary>
        private string _jtzz_dqid = string.Empty;
        private string _jtzz_arrdqid = string.Empty;
        private string _jtzz_dqfhmc = string.Empty;
        private string _jtzz_mx = string.Empty;
        private string _sxs = string.Empty;
        /// <summary>
        /// The ABO and Rh parts of the blood type are separate strings with no check on their
        /// content. Either one can be set without the other.
        /// </summary>
        private string _xx_abo = string.Empty;
        private string _xx_rh = string.Empty;
        private string _bz = string.Empty;
        /// <summary>
        /// Status is a byte, so it only holds 0 to 255, and no value in that range is rejected.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The parameterless constructor leaves initializer values in place. DataContractSerializer
        /// does not run it, or the field initializers, when it creates an instance.
        /// </summary>
        public PersonInfoRecord()
        {
        }

        [DataMember()]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember()]
        public string fn_grid { get { return _fn_grid; } set { _fn_grid = value; } }
        [DataMember()]
        public string FamilyRelation { get { return _fn_gx; } set { _fn_gx = value; } }
        [DataMember()]
        public string PersonId { get { return _grid; } set { _grid = value; } }
        [DataMember()]
        public string Name { get { return _xm; } set { _xm = value; } }
        [DataMember()]
        public string Gender { get { return _xb; } set { _xb = value; } }
        [DataMember()]
        public string IdCardType { get { return _sfz_lx; } set { _sfz_lx = value; } }
        [DataMember()]
        public string IdCardNumber { get { return _sfz_hm; } set { _sfz_hm = value; } }
        [DataMember()]
        public DateTime BirthDate { get { return _csrq; } set { _csrq = value; } }
        [DataMember()]
        public string EmploymentCategory { get { return _cxfl; } set { _cxfl = value; } }
        [DataMember()]
        public string ResidenceCategory { get { return _czfl; } set { _czfl = value; } }
        [DataMember()]
        public string RegistrationCategory { get { return _hjfl; } set { _hjfl = value; } }
        [DataMember()]
        public string Ethnicity { get { return _mz; } set { _mz = value; } }
        [DataMember()]
        public string EducationLevel { get { return _whcd; } set { _whcd = value; } }
        [DataMember()]
        public string Nationality { get { return _gj; } set { _gj = value; } }
        [DataMember()]
        public string RegisteredRegionId { get { return _hkdz_dqid; } set { _hkdz_dqid = value; } }
        [DataMember()]
        public string RegisteredRegionPath { get { return _hkdz_arrdqid; } set { _hkdz_arrdqid = value; } }
        [DataMember()]
        public string RegisteredRegionName { get { return _hkdz_dqfhmc; } set { _hkdz_dqfhmc = value; } }
        [DataMember()]
        public string RegisteredAddressDetail { get { return _hkdz_mx; } set { _hkdz_mx = value; } }
        [DataMember()]
        public string HomeRegionId { get { return _jtzz_dqid; } set { _jtzz_dqid = value; } }
        [DataMember()]
        public string HomeRegionPath { get { return _jtzz_arrdqid; } set { _jtzz_arrdqid = value; } }
        [DataMember()]
        public string HomeRegionName { get { return _jtzz_dqfhmc; } set { _jtzz_dqfhmc = value; } }
        [DataMember()]
        public string HomeAddressDetail { get { return _jtzz_mx; } set { _jtzz_mx = value; } }
        [DataMember()]
        public string Occupation { get { return _sxs; } set { _sxs = value; } }
        [DataMember()]
        public string BloodTypeAbo { get { return _xx_abo; } set { _xx_abo = value; } }
        [DataMember()]
        public string BloodTypeRh { get { return _xx_rh; } set { _xx_rh = value; } }
        [DataMember()]
        public string Remarks { get { return _bz; } set { _bz = value; } }
        [DataMember()]
        public byte Status { get { return _zt; } set { _zt = value; } }
        [DataMember()]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        /// <summary>
        /// last_modified is set only by callers; assigning any other property does not touch it.
        /// </summary>
        [DataMember()]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
