/*
 * Records one system-setting log entry: the shared log columns plus a snapshot of a setting's
 * code, name, flags, kind, current and default values, scope and creation details. Each property
 * is a plain getter and setter over one field. Only the properties are DataMember, so
 * DataContractSerializer reads and writes them by property name, in alphabetical order since no
 * Order is given. The property named DefaultValue changes how the field initializers must refer to
 * eroStandComm's DefaultValue type.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Database.SystemSettingLog
    /// </summary>
	[DataContract]
	public class SystemSettingLog
	{
		
        /// <summary>
        /// A deserialized instance skips this constructor and the field initializers. Any member
        /// absent from the XML is therefore null, 0, false or DateTime.MinValue instead of the
        /// defaults below.
        /// </summary>
        public SystemSettingLog() {}

		#region 
        [DataMemberAttribute]
        public string LogId
        {
            get{ return _rzid; }
            set{ _rzid = value; }
        }
        [DataMemberAttribute]
        public string OperatorId
        {
            get{ return _czyid; }
            set{ _czyid = value; }
        }
        [DataMemberAttribute]
        public string OperatorName
        {
            get{ return _czyxm; }
            set{ _czyxm = value; }
        }
        [DataMemberAttribute]
        public DateTime Date
        {
            get{ return _rq; }
            set{ _rq = value; }
        }
        [DataMemberAttribute]
        public string status
        {
            get{ return _status; }
            set{ _status = value; }
        }
        [DataMemberAttribute]
        public string LogRemark
        {
            get{ return _rzbz; }
            set{ _rzbz = value; }
        }
        [DataMemberAttribute]
        public string UserId
        {
            get{ return _yhid; }
            set{ _yhid = value; }
        }
        [DataMemberAttribute]
        public string DataId
        {
            get{ return _sjid; }
            set{ _sjid = value; }
        }
        /// <summary>
        /// ModuleId is an int here, unlike the string ModuleId of rz_dm_xtgl_ycf_gwys_autojudge, so
        /// a module identifier held as text must be parsed before it is assigned.
        /// </summary>
        [DataMemberAttribute]
        public int ModuleId
        {
            get{ return _mkid; }
            set{ _mkid = value; }
        }
        [DataMemberAttribute]
        public string AppQuery
        {
            get{ return _yycx; }
            set{ _yycx = value; }
        }
        [DataMemberAttribute]
        public string Code
        {
            get{ return _dm; }
            set{ _dm = value; }
        }
        [DataMemberAttribute]
        public string Name
        {
            get{ return _mc; }
            set{ _mc = value; }
        }
        /// <summary>
        /// IsActive, IsVisible, IsFixed and IsInUse all start false and are independent of each
        /// other and of State.
        /// </summary>
        [DataMemberAttribute]
        public bool IsActive
        {
            get{ return _ty; }
            set{ _ty = value; }
        }
        [DataMemberAttribute]
        public bool IsVisible
        {
            get{ return _xs; }
            set{ _xs = value; }
        }
        [DataMemberAttribute]
        public bool IsFixed
        {
            get{ return _gd; }
            set{ _gd = value; }
        }
        [DataMemberAttribute]
        public string Kind
        {
            get{ return _lx; }
            set{ _lx = value; }
        }
        [DataMemberAttribute]
        public string CurrentValue
        {
            get{ return _dqz; }
            set{ _dqz = value; }
        }
        /// <summary>
        /// This string property named DefaultValue hides the eroStandComm DefaultValue class inside
        /// this type, which is why the initializers below spell that class out in full.
        /// </summary>
        [DataMemberAttribute]
        public string DefaultValue
        {
            get{ return _mrz; }
            set{ _mrz = value; }
        }
        [DataMemberAttribute]
        public string Scope
        {
            get{ return _qzfw; }
            set{ _qzfw = value; }
        }
        [DataMemberAttribute]
        public string Remark
        {
            get{ return _bz; }
            set{ _bz = value; }
        }
        /// <summary>
        /// Version is a DateTime separate from CreatedDate; both start at DefaultValueForNullDate.
        /// </summary>
        [DataMemberAttribute]
        public DateTime Version
        {
            get{ return _bbh; }
            set{ _bbh = value; }
        }
        [DataMemberAttribute]
        public DateTime CreatedDate
        {
            get{ return _scrq; }
            set{ _scrq = value; }
        }
        [DataMemberAttribute]
        public string CreatedById
        {
            get{ return _scczyid; }
            set{ _scczyid = value; }
        }
        [DataMemberAttribute]
        public string CreatedByName
        {
            get{ return _scczyxm; }
            set{ _scczyxm = value; }
        }
        [DataMemberAttribute]
        public string CreatedVia
        {
            get{ return _sctx; }
            set{ _sctx = value; }
        }
        [DataMemberAttribute]
        public bool IsInUse
        {
            get{ return _sy_xz; }
            set{ _sy_xz = value; }
        }
        [DataMemberAttribute]
        public byte State
        {
            get{ return _zt; }
            set{ _zt = value; }
        }
        [DataMemberAttribute]
        public DateTime last_modified
        {
            get{ return _last_modified; }
            set{ _last_modified = value; }
        }
		#endregion
		
		#region Model

		/// <summary>
		/// Strings start as string.Empty, and the setters take any value, null included, without
		/// checks.
		/// </summary>
		private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// The eroStandComm prefix is required. A bare DefaultValue here would bind to the string
        /// property of the same name, which has no DefaultValueForNullDate member, and the
        /// initializer would not compile.
        /// </summary>
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        /// <summary>
        /// ModuleId defaults to DefaultValueForInt and State to DefaultValueForByte, each qualified
        /// for the same reason as the dates.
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
        private DateTime _bbh = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        private string _sctx = string.Empty;
        private bool _sy_xz = false;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		#endregion

    }
}
