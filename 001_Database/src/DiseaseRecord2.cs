/*
 * Carries one disease record as a serializable data object. Private fields start from empty
 * strings, or from the DefaultValue constants for dates and bytes, and each [DataMember] property
 * passes values straight through to its field without validation. The contract is built from the
 * property names, so the lowercase dybid is part of it exactly as written.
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
    /// Because no Name or Order is given, members are serialized alphabetically under their
    /// property names. Adding, removing or renaming a property changes what a reader on the other
    /// side must expect.
    /// </summary>
    [DataContract]
    public class DiseaseRecord2
    {
        private string _yhid = string.Empty;
        private string _grid = string.Empty;
        private string _sjid = string.Empty;
        private string _dl = string.Empty;
        private string _lbmc = string.Empty;
        private string _icd10_bm = string.Empty;
        private string _icd10_mc = string.Empty;
        private string _sm = string.Empty;
        /// <summary>
        /// DiscoveryTime is kept as a string, not a DateTime, so nothing here parses it or checks
        /// its range. Any text, including an empty string, is stored as given.
        /// </summary>
        private string _fxsj = string.Empty;
        private string _fxsd = string.Empty;
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        /// <summary>
        /// The discovery basis is held twice: as free text here and as a byte in _fxyz2. The two
        /// setters are independent, so a caller that changes one must set the other to keep them in
        /// agreement.
        /// </summary>
        private string _fxyz = string.Empty;
        private byte _fxyz2 = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// ConfirmationStatus is a byte with no checks, so any value from 0 to 255 is accepted.
        /// ConfirmationTime keeps its default date until it is assigned separately.
        /// </summary>
        private byte _jczt = DefaultValue.DefaultValueForByte;
        private DateTime _jcsj = DefaultValue.DefaultValueForNullDate;
        private string _jcdw = string.Empty;
        private string _jcys = string.Empty;
        private string _jcyy = string.Empty;
        private string _bz = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The constructor only leaves the initializer values in place. Deserialization skips it,
        /// so members absent from a payload end up null or zero.
        /// </summary>
        public DiseaseRecord2()
        {
        }

        [DataMember()]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember()]
        public string PersonId { get { return _grid; } set { _grid = value; } }
        [DataMember()]
        public string EventId { get { return _sjid; } set { _sjid = value; } }
        [DataMember()]
        public string MajorCategory { get { return _dl; } set { _dl = value; } }
        [DataMember()]
        public string CategoryName { get { return _lbmc; } set { _lbmc = value; } }
        [DataMember()]
        public string Icd10Code { get { return _icd10_bm; } set { _icd10_bm = value; } }
        [DataMember()]
        public string Icd10Name { get { return _icd10_mc; } set { _icd10_mc = value; } }
        [DataMember()]
        public string Description { get { return _sm; } set { _sm = value; } }
        [DataMember()]
        public string DiscoveryTime { get { return _fxsj; } set { _fxsj = value; } }
        [DataMember()]
        public string DiscoveryPlace { get { return _fxsd; } set { _fxsd = value; } }
        [DataMember()]
        public string RecordTable { get { return _dyb; } set { _dyb = value; } }
        /// <summary>
        /// The lowercase property name is the serialized member name, so its casing must stay as is
        /// for existing payloads to match.
        /// </summary>
        [DataMember()]
        public string dybid { get { return _dybid; } set { _dybid = value; } }
        [DataMember()]
        public string DiscoveryBasis { get { return _fxyz; } set { _fxyz = value; } }
        [DataMember()]
        public byte DiscoveryBasisCode { get { return _fxyz2; } set { _fxyz2 = value; } }
        [DataMember()]
        public byte ConfirmationStatus { get { return _jczt; } set { _jczt = value; } }
        [DataMember()]
        public DateTime ConfirmationTime { get { return _jcsj; } set { _jcsj = value; } }
        [DataMember()]
        public string ConfirmingUnit { get { return _jcdw; } set { _jcdw = value; } }
        [DataMember()]
        public string ConfirmingDoctor { get { return _jcys; } set { _jcys = value; } }
        [DataMember()]
        public string ConfirmingReason { get { return _jcyy; } set { _jcyy = value; } }
        [DataMember()]
        public string Remarks { get { return _bz; } set { _bz = value; } }
        [DataMember()]
        public byte Status { get { return _zt; } set { _zt = value; } }
        [DataMember()]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        /// <summary>
        /// last_modified is never updated automatically; it holds whatever the caller last
        /// assigned.
        /// </summary>
        [DataMember()]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
