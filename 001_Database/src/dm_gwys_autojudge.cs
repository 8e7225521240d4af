/*
 * Holds one rule row described by module, parent, category, name, keyword and code, which pairs a
 * trigger with a JudgmentId, a status and a unit. The trigger is stored as text in triggerval and
 * as a numeric span of triggerval_beg and triggerval_end. Each end of the span is paired with a
 * logic_beg or logic_end string, alongside the numtrigger flag. The class evaluates none of these
 * fields and only carries them, and the lowercase property names are the serialized member names.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;


namespace Database
{
	[DataContract]
	public class dm_gwys_autojudge
	{
		public dm_gwys_autojudge(){}
		private string _parentId = string.Empty;
		private string _moduleId = string.Empty;
		private string _moduleName = string.Empty;
		private string _category = string.Empty;
		private string _name = string.Empty;
		private string _keyword = string.Empty;
		private string _code = string.Empty;
		/// <summary>
		/// numtrigger defaults to false. The text and numeric trigger members are stored whatever
		/// its value, since no setter consults it.
		/// </summary>
		private bool _numtrigger = false;
		private string _triggerval = string.Empty;
		/// <summary>
		/// The decimal ends start at DefaultValue.DefaultValueForDecimal and are not nullable.
		/// Nothing here checks that triggerval_beg is at most triggerval_end or what the logic
		/// strings contain.
		/// </summary>
		private decimal _triggerval_beg = DefaultValue.DefaultValueForDecimal;
		private string _logic_beg = string.Empty;
		private decimal _triggerval_end = DefaultValue.DefaultValueForDecimal;
		private string _logic_end = string.Empty;
		private string _judgmentId = string.Empty;
		private byte _status = DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		/// <summary>
		/// last_modified is the only timestamp in this record, which has no created, updated or
		/// deleted audit members.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		[DataMember]
		public string ParentId
		{
			get{return _parentId;}
			set{_parentId = value;}
		}
		[DataMember]
		public string ModuleId
		{
			get{return _moduleId;}
			set{_moduleId = value;}
		}
		[DataMember]
		public string ModuleName
		{
			get{return _moduleName;}
			set{_moduleName = value;}
		}
		[DataMember]
		public string category
		{
			get{return _category;}
			set{_category = value;}
		}
		[DataMember]
		public string Name
		{
			get{return _name;}
			set{_name = value;}
		}
		[DataMember]
		public string keyword
		{
			get{return _keyword;}
			set{_keyword = value;}
		}
		[DataMember]
		public string Code
		{
			get{return _code;}
			set{_code = value;}
		}
		[DataMember]
		public bool numtrigger
		{
			get{return _numtrigger;}
			set{_numtrigger = value;}
		}
		[DataMember]
		public string triggerval
		{
			get{return _triggerval;}
			set{_triggerval = value;}
		}
		[DataMember]
		public decimal triggerval_beg
		{
			get{return _triggerval_beg;}
			set{_triggerval_beg = value;}
		}
		[DataMember]
		public string logic_beg
		{
			get{return _logic_beg;}
			set{_logic_beg = value;}
		}
		[DataMember]
		public decimal triggerval_end
		{
			get{return _triggerval_end;}
			set{_triggerval_end = value;}
		}
		[DataMember]
		public string logic_end
		{
			get{return _logic_end;}
			set{_logic_end = value;}
		}
		[DataMember]
		public string JudgmentId
		{
			get{return _judgmentId;}
			set{_judgmentId = value;}
		}
		[DataMember]
		public byte Status
		{
			get{return _status;}
			set{_status = value;}
		}
		[DataMember]
		public string UnitId
		{
			get{return _unitId;}
			set{_unitId = value;}
		}
		[DataMember]
		public DateTime last_modified
		{
			get{return _last_modified;}
			set{_last_modified = value;}
		}

	}

}
