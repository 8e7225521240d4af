/*
 * Holds one log record for a rule: the shared log columns, then the rule's module, category, name,
 * keyword and code, its trigger settings and an item id. Each property reads or writes one private
 * field with no checks. Only the properties are DataMember, so DataContractSerializer handles them
 * by name, in alphabetical order since no Order is given.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Database.rz_dm_xtgl_ycf_gwys_autojudge
    /// </summary>
	[DataContract]
	public class rz_dm_xtgl_ycf_gwys_autojudge
	{
		
        /// <summary>
        /// Deserialized instances bypass this constructor and the initializers, so absent elements
        /// read back as null, false, 0 or DateTime.MinValue.
        /// </summary>
        public rz_dm_xtgl_ycf_gwys_autojudge() {}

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
        /// ModuleId is a string here, unlike the int ModuleId of SystemSettingLog, so values moved
        /// between these types need converting.
        /// </summary>
        [DataMemberAttribute]
        public string ModuleId
        {
            get{ return _mkid; }
            set{ _mkid = value; }
        }
        [DataMemberAttribute]
        public string ModuleName
        {
            get{ return _mkmc; }
            set{ _mkmc = value; }
        }
        /// <summary>
        /// The lowercase names category, keyword, numtrigger, triggerval, triggerval_beg,
        /// logic_beg, triggerval_end, logic_end and status are the XML element names as they stand;
        /// renaming any of them changes the format.
        /// </summary>
        [DataMemberAttribute]
        public string category
        {
            get{ return _category; }
            set{ _category = value; }
        }
        [DataMemberAttribute]
        public string RuleName
        {
            get{ return _name; }
            set{ _name = value; }
        }
        [DataMemberAttribute]
        public string keyword
        {
            get{ return _keyword; }
            set{ _keyword = value; }
        }
        [DataMemberAttribute]
        public string RuleCode
        {
            get{ return _code; }
            set{ _code = value; }
        }
        /// <summary>
        /// numtrigger, triggerval and the begin and end pairs are stored independently. Nothing in
        /// this class checks that they agree or that triggerval_beg is not above triggerval_end.
        /// </summary>
        [DataMemberAttribute]
        public bool numtrigger
        {
            get{ return _numtrigger; }
            set{ _numtrigger = value; }
        }
        [DataMemberAttribute]
        public string triggerval
        {
            get{ return _triggerval; }
            set{ _triggerval = value; }
        }
        /// <summary>
        /// The bounds are decimal, so a value like 0.1 is held exactly, whereas triggerval is free
        /// text.
        /// </summary>
        [DataMemberAttribute]
        public decimal triggerval_beg
        {
            get{ return _triggerval_beg; }
            set{ _triggerval_beg = value; }
        }
        [DataMemberAttribute]
        public string logic_beg
        {
            get{ return _logic_beg; }
            set{ _logic_beg = value; }
        }
        [DataMemberAttribute]
        public decimal triggerval_end
        {
            get{ return _triggerval_end; }
            set{ _triggerval_end = value; }
        }
        [DataMemberAttribute]
        public string logic_end
        {
            get{ return _logic_end; }
            set{ _logic_end = value; }
        }
        [DataMemberAttribute]
        public string ItemId
        {
            get{ return _ysid; }
            set{ _ysid = value; }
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
		/// Strings start as string.Empty, the bool as false, the two bounds at
		/// DefaultValueForDecimal, State at DefaultValueForByte and both dates at
		/// DefaultValueForNullDate. To test for an unset value, compare against those members, not
		/// CLR defaults.
		/// </summary>
		private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        /// <summary>
        /// _mkid holds text, so unlike the int module fields in SystemSettingLog and
        /// rz_dm_xtgl_xtsz_local it defaults to string.Empty.
        /// </summary>
        private string _mkid = string.Empty;
        private string _mkmc = string.Empty;
        private string _category = string.Empty;
        private string _name = string.Empty;
        private string _keyword = string.Empty;
        private string _code = string.Empty;
        private bool _numtrigger = false;
        private string _triggerval = string.Empty;
        private decimal _triggerval_beg = DefaultValue.DefaultValueForDecimal;
        private string _logic_beg = string.Empty;
        private decimal _triggerval_end = DefaultValue.DefaultValueForDecimal;
        private string _logic_end = string.Empty;
        private string _ysid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

    }
}
