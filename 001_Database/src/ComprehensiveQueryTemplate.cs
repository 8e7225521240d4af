/*
 * Stores a named template scoped by unit, operator and business type, with the query kept as a
 * JSON string in QueryJson, plus filter, tname and a status byte. Every property is a plain
 * [DataMember] pass-through, so the JSON and filter text travel as opaque strings that are never
 * parsed or checked here.
 */
using eroStandComm;
using System.Runtime.Serialization;


namespace Database
{
	[DataContract]
	public class ComprehensiveQueryTemplate
	{
		public ComprehensiveQueryTemplate(){}
		private string _templateId = string.Empty;
		private string _businessType = string.Empty;
		private string _unitId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		private string _templateName = string.Empty;
		private string _queryJson = string.Empty;
		private string _filter = string.Empty;
		private string _tname = string.Empty;
		private byte _status = DefaultValue.DefaultValueForByte;

		[DataMember]
		public string TemplateId
		{
			get{return _templateId;}
			set{_templateId = value;}
		}
		[DataMember]
		public string BusinessType
		{
			get{return _businessType;}
			set{_businessType = value;}
		}
		[DataMember]
		public string UnitId
		{
			get{return _unitId;}
			set{_unitId = value;}
		}
		[DataMember]
		public string OperatorId
		{
			get{return _operatorId;}
			set{_operatorId = value;}
		}
		[DataMember]
		public string OperatorName
		{
			get{return _operatorName;}
			set{_operatorName = value;}
		}
		[DataMember]
		public string TemplateName
		{
			get{return _templateName;}
			set{_templateName = value;}
		}
		[DataMember]
		public string QueryJson
		{
			get{return _queryJson;}
			set{_queryJson = value;}
		}
		/// <summary>
		/// The lowercase names filter and tname are the serialized member names, so they must stay
		/// as written to match peers.
		/// </summary>
		[DataMember]
		public string filter
		{
			get{return _filter;}
			set{_filter = value;}
		}
		[DataMember]
		public string tname
		{
			get{return _tname;}
			set{_tname = value;}
		}
		[DataMember]
		public byte Status
		{
			get{return _status;}
			set{_status = value;}
		}

	}

}
