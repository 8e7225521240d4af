/*
 * Holds a local copy of a system-setting log row with the same members as SystemSettingLog plus
 * UnitId, so the record can be written to and read back from XML by DataContractSerializer. Each
 * property just reads or writes one private field. Only the properties are DataMember, so the XML
 * carries property names, in alphabetical order because no Order is set.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{ /// <summary>
  /// 必须与她的来源表一样的定义，否则不能保证切换数据库的时候能够以xml格式保存到本地
  /// </summary>
  [DataContract]
	public class rz_dm_xtgl_xtsz_local
	{
		
        /// <summary>
        /// The serializer creates instances without calling this constructor or running the field
        /// initializers, so elements absent from a saved file come back as null, 0, false or
        /// DateTime.MinValue.
        /// </summary>
        public rz_dm_xtgl_xtsz_local() {}

		#region 
        /// <summary>
        /// Matching by name is what makes saved XML load. DataContractSerializer ignores elements
        /// with no matching property and leaves properties without an element at their CLR default.
        /// A renamed, added or removed property therefore silently changes what a saved file
        /// restores.
        /// </summary>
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
        /// UnitId is the one member not in SystemSettingLog, so any code mapping between the two
        /// types has to handle it separately.
        /// </summary>
        [DataMemberAttribute]
        public string UnitId
        {
            get{ return _dwid; }
            set{ _dwid = value; }
        }
        /// <summary>
        /// ModuleId is an int; its element in the XML must hold a valid integer or deserialization
        /// fails.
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
        /// This property named DefaultValue hides the eroStandComm DefaultValue class within this
        /// type, so the field initializers below must use the fully qualified
        /// eroStandComm.DefaultValue.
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
        /// Version and CreatedDate are separate DateTime members, each starting at
        /// DefaultValueForNullDate.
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
		/// Strings begin as string.Empty, so a new instance writes empty elements; the setters
		/// accept null and store it unchanged.
		/// </summary>
		private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// Without the eroStandComm prefix, DefaultValue would resolve to the string property above
        /// and this initializer would not compile. The int and byte defaults below need the prefix
        /// for the same reason.
        /// </summary>
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _dwid = string.Empty;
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
        /// <summary>
        /// IsInUse and the other three flags start false; State takes DefaultValueForByte.
        /// </summary>
        private bool _sy_xz = false;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		#endregion

    }
}
