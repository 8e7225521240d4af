/*
 * Holds one log entry of screening results as a data contract: the shared log header members, then
 * a screening flag, date and unit, several result strings and their validity flags. Each value is
 * a private field behind a [DataMember] property, serialized by DataContractSerializer under the
 * property name. Unlike the other record classes in this namespace, it has no EventId member. Its
 * members are independent, and setters store values unchecked.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 与rz_sj_ycf_jbqk_extend相关应用类请继承本类
	/// 本文件为数据实体层类实现，本类为可选
	/// </summary>
	[DataContract]
	public class rz_sj_ycf_jbqk_extend
	{
        /// <summary>
        /// 构造函数
        /// </summary>
        public rz_sj_ycf_jbqk_extend()
		{
		}
		/// <summary>
		/// String members start as string.Empty, but the setters accept null. Deserialization
		/// bypasses this initializer, so absent members arrive as null.
		/// </summary>
		private string _rzid = string.Empty;
        [DataMember]
				public string LogId
				{
					set{_rzid = value;}
					get{return _rzid;}
				}
		private string _czyid = string.Empty;
        [DataMember]
				public string OperatorId
				{
					set{_czyid = value;}
					get{return _czyid;}
				}
		private string _czyxm = string.Empty;
        [DataMember]
				public string OperatorName
				{
					set{_czyxm = value;}
					get{return _czyxm;}
				}
		private System.DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
				public System.DateTime LogDate
				{
					set{_rq = value;}
					get{return _rq;}
				}
		private string _status = string.Empty;
        [DataMember]
				public string status
				{
					set{_status = value;}
					get{return _status;}
				}
		private string _rzbz = string.Empty;
        [DataMember]
				public string LogRemark
				{
					set{_rzbz = value;}
					get{return _rzbz;}
				}
		private string _yhid = string.Empty;
        [DataMember]
				public string UserId
				{
					set{_yhid = value;}
					get{return _yhid;}
				}
		private string _ycfid = string.Empty;
        [DataMember]
				public string SourceItemId
				{
					set{_ycfid = value;}
					get{return _ycfid;}
				}
		/// <summary>
		/// ar_grid is serialized under that exact lowercase name, and renaming it would change the
		/// contract.
		/// </summary>
		private string _ar_grid = string.Empty;
        [DataMember]
				public string ar_grid
				{
					set{_ar_grid = value;}
					get{return _ar_grid;}
				}
		/// <summary>
		/// IsScreened is not tied to the screening date, unit or results. It can be false while
		/// those are filled, and setting it to true fills nothing.
		/// </summary>
		private bool _sbsc = false;
        [DataMember]
				public bool IsScreened
				{
					set{_sbsc = value;}
					get{return _sbsc;}
				}
		/// <summary>
		/// An unset ScreenDate holds the shared eroStandComm.DefaultValue date value, and callers
		/// must compare against that value to detect it.
		/// </summary>
		private System.DateTime _sbsc_scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
				public System.DateTime ScreenDate
				{
					set{_sbsc_scrq = value;}
					get{return _sbsc_scrq;}
				}
		private string _sbsc_scdwid = string.Empty;
        [DataMember]
				public string sbsc_scdwid
				{
					set{_sbsc_scdwid = value;}
					get{return _sbsc_scdwid;}
				}
		private string _sbsc_scdwmc = string.Empty;
        [DataMember]
				public string ScreenUnitName
				{
					set{_sbsc_scdwmc = value;}
					get{return _sbsc_scdwmc;}
				}
		/// <summary>
		/// HivResult is free text, and HivValid is a separate bool. Changing the result leaves the
		/// flag as it was.
		/// </summary>
		private string _sbsc_hiv_jg = string.Empty;
        [DataMember]
				public string HivResult
				{
					set{_sbsc_hiv_jg = value;}
					get{return _sbsc_hiv_jg;}
				}
		private bool _sbsc_hiv_yxqz = false;
        [DataMember]
				public bool HivValid
				{
					set{_sbsc_hiv_yxqz = value;}
					get{return _sbsc_hiv_yxqz;}
				}
		/// <summary>
		/// SyphilisResult and SyphilisValid follow the same pattern: the string and the flag are
		/// stored and set independently.
		/// </summary>
		private string _sbsc_tp_jg = string.Empty;
        [DataMember]
				public string SyphilisResult
				{
					set{_sbsc_tp_jg = value;}
					get{return _sbsc_tp_jg;}
				}
		private bool _sbsc_tp_yxqz = false;
        [DataMember]
				public bool SyphilisValid
				{
					set{_sbsc_tp_yxqz = value;}
					get{return _sbsc_tp_yxqz;}
				}
		private string _sbsc_hbsag = string.Empty;
        [DataMember]
				public string sbsc_hbsag
				{
					set{_sbsc_hbsag = value;}
					get{return _sbsc_hbsag;}
				}
		private string _sbsc_hbsab = string.Empty;
        [DataMember]
				public string HbsAbResult
				{
					set{_sbsc_hbsab = value;}
					get{return _sbsc_hbsab;}
				}
		private string _sbsc_hbeag = string.Empty;
        [DataMember]
				public string sbsc_hbeag
				{
					set{_sbsc_hbeag = value;}
					get{return _sbsc_hbeag;}
				}
		private string _sbsc_hbeab = string.Empty;
        [DataMember]
				public string sbsc_hbeab
				{
					set{_sbsc_hbeab = value;}
					get{return _sbsc_hbeab;}
				}
		private string _sbsc_hbcab = string.Empty;
        [DataMember]
				public string HbcAbResult
				{
					set{_sbsc_hbcab = value;}
					get{return _sbsc_hbcab;}
				}
		/// <summary>
		/// AntibodyValid is one flag next to the string results from sbsc_hbsag through
		/// HbcAbResult. Nothing here links it to any single one of them.
		/// </summary>
		private bool _sbsc_yg_yxqz = false;
        [DataMember]
				public bool AntibodyValid
				{
					set{_sbsc_yg_yxqz = value;}
					get{return _sbsc_yg_yxqz;}
				}
		private string _bz = string.Empty;
        [DataMember]
				public string Remark
				{
					set{_bz = value;}
					get{return _bz;}
				}
		/// <summary>
		/// State accepts any byte from 0 to 255, and this class enforces no valid set.
		/// </summary>
		private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
				public byte State
				{
					set{_zt = value;}
					get{return _zt;}
				}
		/// <summary>
		/// last_modified holds only what the caller assigns; no other setter updates it.
		/// </summary>
		private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
				public System.DateTime last_modified
				{
					set{_last_modified = value;}
					get{return _last_modified;}
				}
	}
}
