/*
 * Holds one visit record as a data contract object: ids, visit details, diagnosis details and two
 * flags. Each private field starts at an empty string, false, or a DefaultValue constant, and each
 * [DataMember] property passes values through to its field without checks. Visit data and
 * diagnosis data are kept in separate fields, and no setter copies or compares between them. The
 * serialized contract uses the property names, including the lowercase patientid, dybid, jzysid
 * and process exactly as written.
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
    /// Without Name or Order settings, members are serialized alphabetically by property name.
    /// Renaming any property here changes the wire format.
    /// </summary>
    [DataContract]
    public class VisitRecord5
    {
        private string _yhid = string.Empty;
        private string _jzid = string.Empty;
        /// <summary>
        /// patientid is stored apart from PersonId and RegistrationId, and nothing links them. Each
        /// can be set or left empty on its own.
        /// </summary>
        private string _patientid = string.Empty;
        private string _ghid = string.Empty;
        private string _grid = string.Empty;
        private string _mkid = string.Empty;
        private string _daid = string.Empty;
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        private string _jzkh = string.Empty;
        /// <summary>
        /// VisitNumber is text, while VisitDate is a DateTime starting at
        /// DefaultValue.DefaultValueForNullDate. A visit with only a number set still reports that
        /// default date.
        /// </summary>
        private string _jzdh = string.Empty;
        private DateTime _jzrq = DefaultValue.DefaultValueForNullDate;
        private string _jzlb = string.Empty;
        private string _jzyy = string.Empty;
        private string _jzyyid = string.Empty;
        private string _jzys = string.Empty;
        private string _jzysid = string.Empty;
        private string _jzksmc = string.Empty;
        private string _jzksid = string.Empty;
        private string _zssm = string.Empty;
        private string _bssm = string.Empty;
        private string _cbzd = string.Empty;
        private string _zdjl = string.Empty;
        /// <summary>
        /// DiagnosisTime is independent of VisitDate, so no order between the two is enforced. A
        /// diagnosis time earlier than the visit date is stored as given.
        /// </summary>
        private DateTime _zdsj = DefaultValue.DefaultValueForNullDate;
        private string _zdysid = string.Empty;
        private string _zdys = string.Empty;
        private string _zdksmc = string.Empty;
        private string _zdksid = string.Empty;
        /// <summary>
        /// The two flags default to false. Because deserialization skips initializers, they also
        /// read false when a payload omits them, since false is the bool zero value.
        /// </summary>
        private bool _wxyz = false;
        private bool _wxcf = false;
        /// <summary>
        /// process is a free string with no checks, and its lowercase name is part of the
        /// serialized contract.
        /// </summary>
        private string _process = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The constructor adds nothing to the initializers. DataContractSerializer does not call
        /// it, so missing string members deserialize as null rather than empty.
        /// </summary>
        public VisitRecord5()
        {
        }

        [DataMember()]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember()]
        public string VisitId { get { return _jzid; } set { _jzid = value; } }
        [DataMember()]
        public string patientid { get { return _patientid; } set { _patientid = value; } }
        [DataMember()]
        public string RegistrationId { get { return _ghid; } set { _ghid = value; } }
        [DataMember()]
        public string PersonId { get { return _grid; } set { _grid = value; } }
        [DataMember()]
        public string ModuleId { get { return _mkid; } set { _mkid = value; } }
        [DataMember()]
        public string CaseId { get { return _daid; } set { _daid = value; } }
        [DataMember()]
        public string RecordTable { get { return _dyb; } set { _dyb = value; } }
        [DataMember()]
        public string dybid { get { return _dybid; } set { _dybid = value; } }
        [DataMember()]
        public string VisitCardNo { get { return _jzkh; } set { _jzkh = value; } }
        [DataMember()]
        public string VisitNumber { get { return _jzdh; } set { _jzdh = value; } }
        [DataMember()]
        public DateTime VisitDate { get { return _jzrq; } set { _jzrq = value; } }
        [DataMember()]
        public string VisitType { get { return _jzlb; } set { _jzlb = value; } }
        [DataMember()]
        public string VisitHospital { get { return _jzyy; } set { _jzyy = value; } }
        [DataMember()]
        public string VisitHospitalId { get { return _jzyyid; } set { _jzyyid = value; } }
        [DataMember()]
        public string VisitDoctor { get { return _jzys; } set { _jzys = value; } }
        [DataMember()]
        public string jzysid { get { return _jzysid; } set { _jzysid = value; } }
        [DataMember()]
        public string VisitDepartmentName { get { return _jzksmc; } set { _jzksmc = value; } }
        [DataMember()]
        public string VisitDepartmentId { get { return _jzksid; } set { _jzksid = value; } }
        [DataMember()]
        public string ChiefComplaint { get { return _zssm; } set { _zssm = value; } }
        [DataMember()]
        public string PresentIllness { get { return _bssm; } set { _bssm = value; } }
        [DataMember()]
        public string PrimaryDiagnosis { get { return _cbzd; } set { _cbzd = value; } }
        [DataMember()]
        public string DiagnosisRecord { get { return _zdjl; } set { _zdjl = value; } }
        [DataMember()]
        public DateTime DiagnosisTime { get { return _zdsj; } set { _zdsj = value; } }
        [DataMember()]
        public string DiagnosingDoctorId { get { return _zdysid; } set { _zdysid = value; } }
        [DataMember()]
        public string DiagnosingDoctor { get { return _zdys; } set { _zdys = value; } }
        [DataMember()]
        public string DiagnosingDepartmentName { get { return _zdksmc; } set { _zdksmc = value; } }
        [DataMember()]
        public string DiagnosingDepartmentId { get { return _zdksid; } set { _zdksid = value; } }
        [DataMember()]
        public bool HazardFlag { get { return _wxyz; } set { _wxyz = value; } }
        [DataMember()]
        public bool HazardPrescriptionFlag { get { return _wxcf; } set { _wxcf = value; } }
        [DataMember()]
        public string process { get { return _process; } set { _process = value; } }
        [DataMember()]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        /// <summary>
        /// Status is a byte and accepts any value from 0 to 255 without validation.
        /// </summary>
        [DataMember()]
        public byte Status { get { return _zt; } set { _zt = value; } }
        /// <summary>
        /// last_modified is set only by callers; no other setter in the class updates it.
        /// </summary>
        [DataMember()]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
