/*
 * Holds one settings entry as a serializable data object with pass-through [DataMember]
 * properties: a code and name, current and default values kept as strings, flags, and audit
 * fields. Values are stored as strings next to a separate Kind string, and the class never parses
 * or converts them, so interpreting CurrentValue or DefaultValue is left to callers.
 * dm_xtgl_xtsz_local carries the same members plus UnitId.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class SystemSettings
    {
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        /// <summary>
        /// The initializers spell out eroStandComm.DefaultValue in full. Inside this class the bare
        /// name DefaultValue would bind to the instance property DefaultValue declared below, which
        /// a field initializer cannot reference, so dropping the qualifier breaks the build.
        /// </summary>
        private int _mkid = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _yycx = string.Empty;
        private string _dm = string.Empty;
        private string _mc = string.Empty;
        private bool _ty = false;
        private bool _xs = false;
        private bool _gd = false;
        private string _lx = string.Empty;
        private string _dqz = string.Empty;
        private string _mrz = string.Empty;
        private string _qzfw = string.Empty;
        private string _bz = string.Empty;
        /// <summary>
        /// Version is a DateTime, not a number. On a new instance it holds the null-date sentinel
        /// from eroStandComm, so compare against that constant to detect a missing version.
        /// </summary>
        private DateTime _bbh = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        private string _sctx = string.Empty;
        private bool _sy_xz = false;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Deserialized instances do not run these initializers, so absent members arrive as null
        /// or default(T) rather than these values.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        public SystemSettings() { }

        [DataMember]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember]
        public string ParentId { get { return _sjid; } set { _sjid = value; } }
        [DataMember]
        public int ModuleId { get { return _mkid; } set { _mkid = value; } }
        [DataMember]
        public string AppQuery { get { return _yycx; } set { _yycx = value; } }
        [DataMember]
        public string Code { get { return _dm; } set { _dm = value; } }
        [DataMember]
        public string Name { get { return _mc; } set { _mc = value; } }
        [DataMember]
        public bool IsDisabled { get { return _ty; } set { _ty = value; } }
        [DataMember]
        public bool IsVisible { get { return _xs; } set { _xs = value; } }
        [DataMember]
        public bool IsFixed { get { return _gd; } set { _gd = value; } }
        [DataMember]
        public string Kind { get { return _lx; } set { _lx = value; } }
        /// <summary>
        /// CurrentValue and DefaultValue are independent strings; nothing copies the default into
        /// the current value or resets one from the other.
        /// </summary>
        [DataMember]
        public string CurrentValue { get { return _dqz; } set { _dqz = value; } }
        [DataMember]
        public string DefaultValue { get { return _mrz; } set { _mrz = value; } }
        [DataMember]
        public string Scope { get { return _qzfw; } set { _qzfw = value; } }
        [DataMember]
        public string Remark { get { return _bz; } set { _bz = value; } }
        [DataMember]
        public DateTime Version { get { return _bbh; } set { _bbh = value; } }
        [DataMember]
        public DateTime CreatedDate { get { return _scrq; } set { _scrq = value; } }
        [DataMember]
        public string CreatorId { get { return _scczyid; } set { _scczyid = value; } }
        [DataMember]
        public string CreatorName { get { return _scczyxm; } set { _scczyxm = value; } }
        [DataMember]
        public string CreatorExtra { get { return _sctx; } set { _sctx = value; } }
        [DataMember]
        public bool IsSystemDefault { get { return _sy_xz; } set { _sy_xz = value; } }
        [DataMember]
        public byte Status { get { return _zt; } set { _zt = value; } }
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
