/*
 * Describes one field entry as a data-contract object: private fields with starting values, each
 * reached only through a [DataMember] property whose accessors just read or write the field.
 * Integer ids (DescriptionId, FieldId, BookId) sit beside string ids (UserId, UnitId, CollectorId,
 * MachineId), and four bools start false. Unlike AnalysisStandard and AnalysisTarget, it has no
 * Status or UpdatedDate member and instead carries last_modified, InUse and IsSyncRemoved. No
 * member updates another, so assigning last_modified is the caller's job.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The contract names are the property names, including the lower-case last_modified, so
    /// renaming any property changes the serialized name.
    /// </summary>
    [DataContract]
    public class FieldDescriptor
    {
        /// <summary>
        /// Field initializers run ahead of this empty body, but DataContractSerializer runs
        /// neither. A member left out of the payload deserializes as null, false, 0 or
        /// DateTime.MinValue rather than its initializer value.
        /// </summary>
        public FieldDescriptor()
        { }
        #region Model
        private string _yhid = string.Empty;
        private string _dwid = string.Empty;
        private int _zdsmid = DefaultValue.DefaultValueForInt;
        private int _zdid = DefaultValue.DefaultValueForInt;
        private int _bid = DefaultValue.DefaultValueForInt;
        private string _bm = string.Empty;
        private string _zdm = string.Empty;
        private string _zdlx = string.Empty;
        private int _zdkd = DefaultValue.DefaultValueForInt;
        private bool _kdyqsz = false;
        private bool _ydyqsz = false;
        private string _qsz = string.Empty;
        private string _zdsm = string.Empty;
        private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        private string _sctx = string.Empty;
        private bool _sy_xz = false;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private string _cjjqid = string.Empty;
        private string _jqid = string.Empty;
        private bool _tb_ysc = false;
        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        [DataMember]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        [DataMember]
        public int DescriptionId
        {
            set { _zdsmid = value; }
            get { return _zdsmid; }
        }
        [DataMember]
        public int FieldId
        {
            set { _zdid = value; }
            get { return _zdid; }
        }
        [DataMember]
        public int BookId
        {
            set { _bid = value; }
            get { return _bid; }
        }
        [DataMember]
        public string DeptCode
        {
            set { _bm = value; }
            get { return _bm; }
        }
        [DataMember]
        public string FieldName
        {
            set { _zdm = value; }
            get { return _zdm; }
        }
        [DataMember]
        public string FieldType
        {
            set { _zdlx = value; }
            get { return _zdlx; }
        }
        [DataMember]
        public int FieldWidth
        {
            // FieldWidth is an int with no bound applied here, so zero or negative widths are
            // stored as given.
            set { _zdkd = value; }
            get { return _zdkd; }
        }
        [DataMember]
        public bool IsWidthFetched
        {
            // IsWidthFetched and IsRowFetched are independent flags; setting one changes neither
            // the other nor FetchSource.
            set { _kdyqsz = value; }
            get { return _kdyqsz; }
        }
        [DataMember]
        public bool IsRowFetched
        {
            set { _ydyqsz = value; }
            get { return _ydyqsz; }
        }
        [DataMember]
        public string FetchSource
        {
            set { _qsz = value; }
            get { return _qsz; }
        }
        [DataMember]
        public string Description
        {
            set { _zdsm = value; }
            get { return _zdsm; }
        }
        [DataMember]
        public DateTime VersionDate
        {
            set { _bbh = value; }
            get { return _bbh; }
        }
        [DataMember]
        public DateTime CreatedDate
        {
            set { _scrq = value; }
            get { return _scrq; }
        }
        [DataMember]
        public string CreatedById
        {
            // CreatedById and CreatedByName are stored separately, so keeping the id and name
            // consistent is up to the caller.
            set { _scczyid = value; }
            get { return _scczyid; }
        }
        [DataMember]
        public string CreatedByName
        {
            set { _scczyxm = value; }
            get { return _scczyxm; }
        }
        [DataMember]
        public string CreatedTip
        {
            set { _sctx = value; }
            get { return _sctx; }
        }
        [DataMember]
        public bool InUse
        {
            set { _sy_xz = value; }
            get { return _sy_xz; }
        }
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        [DataMember]
        public string CollectorId
        {
            set { _cjjqid = value; }
            get { return _cjjqid; }
        }
        [DataMember]
        public string MachineId
        {
            set { _jqid = value; }
            get { return _jqid; }
        }
        [DataMember]
        public bool IsSyncRemoved
        {
            // IsSyncRemoved starts false and changes only when a caller sets it; nothing here
            // deletes or hides the record.
            set { _tb_ysc = value; }
            get { return _tb_ysc; }
        }
        #endregion Model
    }
}
