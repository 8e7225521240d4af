/*
 * Holds one examination report as a serializable data object. Each private field has an
 * initializer default, and each [DataMember] property reads and writes it directly with no checks.
 * Identifiers for the event, visit, person and case are stored as separate strings, and nothing
 * here checks that they refer to one another. The property names form the serialized contract.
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
    /// With no Name or Order on the members, the serializer writes them alphabetically under the
    /// property names shown here.
    /// </summary>
    [DataContract]
    public class VisitExamReport
    {
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _jzid = string.Empty;
        private string _grid = string.Empty;
        private string _daid = string.Empty;
        private string _bgmc = string.Empty;
        private string _bglx = string.Empty;
        private string _bgjg = string.Empty;
        private string _bzsm = string.Empty;
        /// <summary>
        /// ReportUrl is a plain string, not a Uri, so no format is checked. It defaults to empty
        /// and can be set to any text or to null.
        /// </summary>
        private string _bgurl = string.Empty;
        private string _scys = string.Empty;
        private string _scysid = string.Empty;
        private string _scyy = string.Empty;
        private string _scyyid = string.Empty;
        /// <summary>
        /// SubmissionDate starts at DefaultValue.DefaultValueForNullDate. A deserialized instance
        /// that lacks this member instead holds the zero DateTime, because initializers do not run
        /// during deserialization.
        /// </summary>
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The empty constructor keeps every field at its initializer value.
        /// </summary>
        public VisitExamReport()
        {
        }

        [DataMember()]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember()]
        public string EventId { get { return _sjid; } set { _sjid = value; } }
        [DataMember()]
        public string VisitId { get { return _jzid; } set { _jzid = value; } }
        [DataMember()]
        public string PersonId { get { return _grid; } set { _grid = value; } }
        [DataMember()]
        public string CaseId { get { return _daid; } set { _daid = value; } }
        [DataMember()]
        public string ReportName { get { return _bgmc; } set { _bgmc = value; } }
        [DataMember()]
        public string ReportType { get { return _bglx; } set { _bglx = value; } }
        [DataMember()]
        public string ReportResult { get { return _bgjg; } set { _bgjg = value; } }
        [DataMember()]
        public string RemarkText { get { return _bzsm; } set { _bzsm = value; } }
        [DataMember()]
        public string ReportUrl { get { return _bgurl; } set { _bgurl = value; } }
        [DataMember()]
        public string SubmittingDoctor { get { return _scys; } set { _scys = value; } }
        /// <summary>
        /// scysid keeps its lowercase name, and that exact name is what the serializer writes and
        /// expects.
        /// </summary>
        [DataMember()]
        public string scysid { get { return _scysid; } set { _scysid = value; } }
        [DataMember()]
        public string SubmittingHospital { get { return _scyy; } set { _scyy = value; } }
        [DataMember()]
        public string SubmittingHospitalId { get { return _scyyid; } set { _scyyid = value; } }
        [DataMember()]
        public DateTime SubmissionDate { get { return _scrq; } set { _scrq = value; } }
        [DataMember()]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        [DataMember()]
        public byte Status { get { return _zt; } set { _zt = value; } }
        /// <summary>
        /// last_modified only changes when a caller sets it.
        /// </summary>
        [DataMember()]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
