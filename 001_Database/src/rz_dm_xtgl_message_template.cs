using System;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 数据契约实体类。
	/// </summary>
	[System.Runtime.Serialization.DataContract]
	public class rz_dm_xtgl_message_template
	{
		private string _rzid=string.Empty;
		/// <summary>
		/// 获取或设置 rzid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string LogId
		{
			get { return _rzid; }
			set { _rzid = value; }
		}

		private string _czyid=string.Empty;
		/// <summary>
		/// 获取或设置 czyid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string OperatorId
		{
			get { return _czyid; }
			set { _czyid = value; }
		}

		private string _czyxm=string.Empty;
		/// <summary>
		/// 获取或设置 czyxm 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string OperatorName
		{
			get { return _czyxm; }
			set { _czyxm = value; }
		}

		private DateTime _rq=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 获取或设置 rq 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime LogDate
		{
			get { return _rq; }
			set { _rq = value; }
		}

		private string _status=string.Empty;
		/// <summary>
		/// 获取或设置 status 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string status
		{
			get { return _status; }
			set { _status = value; }
		}

		private string _rzbz=string.Empty;
		/// <summary>
		/// 获取或设置 rzbz 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string LogRemark
		{
			get { return _rzbz; }
			set { _rzbz = value; }
		}

		private string _yhid=string.Empty;
		/// <summary>
		/// 获取或设置 yhid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value; }
		}

		private string _mbid=string.Empty;
		/// <summary>
		/// 获取或设置 mbid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string TemplateId
		{
			get { return _mbid; }
			set { _mbid = value; }
		}

		private string _mbdm=string.Empty;
		/// <summary>
		/// 获取或设置 mbdm 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string TemplateCode
		{
			get { return _mbdm; }
			set { _mbdm = value; }
		}

		private string _mbmc=string.Empty;
		/// <summary>
		/// 获取或设置 mbmc 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string TemplateName
		{
			get { return _mbmc; }
			set { _mbmc = value; }
		}

		/// <summary>
		/// template_id is separate from TemplateId and TemplateCode, and nothing here keeps the
		/// three consistent.
		/// </summary>
		private string _template_id=string.Empty;
		/// <summary>
		/// 获取或设置 template_id 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string template_id
		{
			get { return _template_id; }
			set { _template_id = value; }
		}

		private string _template_content=string.Empty;
		/// <summary>
		/// 获取或设置 template_content 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string template_content
		{
			get { return _template_content; }
			set { _template_content = value; }
		}

		/// <summary>
		/// Member names such as defaultetitle and defaultefooter are serialized as spelled, so
		/// correcting them would change the contract.
		/// </summary>
		private string _defaultetitle=string.Empty;
		/// <summary>
		/// 获取或设置 defaultetitle 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string defaultetitle
		{
			get { return _defaultetitle; }
			set { _defaultetitle = value; }
		}

		private string _defaultefooter=string.Empty;
		/// <summary>
		/// 获取或设置 defaultefooter 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string defaultefooter
		{
			get { return _defaultefooter; }
			set { _defaultefooter = value; }
		}

		private string _url=string.Empty;
		/// <summary>
		/// 获取或设置 url 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string url
		{
			get { return _url; }
			set { _url = value; }
		}

		/// <summary>
		/// IsEnabled defaults to false, so a newly constructed template, or one deserialized
		/// without this member, reads as not enabled.
		/// </summary>
		private bool _ty=false;
		/// <summary>
		/// 获取或设置 ty 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public bool IsEnabled
		{
			get { return _ty; }
			set { _ty = value; }
		}

		private string _dwid=string.Empty;
		/// <summary>
		/// 获取或设置 dwid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string UnitId
		{
			get { return _dwid; }
			set { _dwid = value; }
		}

		private byte _zt=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// 获取或设置 zt 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public byte State
		{
			get { return _zt; }
			set { _zt = value; }
		}

		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 获取或设置 last_modified 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}
	}
}
