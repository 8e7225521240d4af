/*
 * Holds one guidance record as a flat set of strings, dates and one byte, with no logic beyond
 * storing each value. DataContractSerializer, or WCF through it, writes and reads the record by
 * property name. Every property is a plain pass-through to its private field, so the value read
 * back or serialised is exactly the value last set.
 */
using System;

namespace Database
{
	/// <summary>
	/// 实体类GuidanceRecord 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
    [System.Runtime.Serialization.DataContract]
    public class GuidanceRecord
	{
		#region Model
		/// <summary>
		/// Strings start as empty rather than null, but no setter rejects null, so a caller can
		/// still leave any of them null.
		/// </summary>
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		/// <summary>
		/// These initialisers run only when the object is built with new. DataContractSerializer
		/// creates instances without running field initialisers, so a date missing from the message
		/// comes back as DateTime.MinValue rather than the eroStandComm.DefaultValue value.
		/// </summary>
		private DateTime _date = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		private string _guidanceId = string.Empty;
        private DateTime _recordTime = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _regionId = string.Empty;
		private string _arrivalRegionId = string.Empty;
		private string _regionName = string.Empty;
		private string _reportingUnit = string.Empty;
		private string _author = string.Empty;
		private string _authorUnit = string.Empty;
		private string _purpose = string.Empty;
		private string _content = string.Empty;
		private string _scenePhoto = string.Empty;
		/// <summary>
		/// State is a byte and holds only 0 to 255. Assigning an int needs an explicit cast, which
		/// wraps silently when unchecked; for example, (byte)256 becomes 0.
		/// </summary>
		private byte _state = eroStandComm.DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// No DataMember here sets Name or Order. The wire name is therefore the property name
        /// exactly as spelled, and members are written in alphabetical order rather than
        /// declaration order.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string LogId
		{
			set{ _logId=value;}
			get{return _logId;}
		}
        [System.Runtime.Serialization.DataMember]
        public string OperatorId
		{
			set{ _operatorId=value;}
			get{return _operatorId;}
		}
        [System.Runtime.Serialization.DataMember]
        public string OperatorName
		{
			set{ _operatorName=value;}
			get{return _operatorName;}
		}
        [System.Runtime.Serialization.DataMember]
        public DateTime Date
		{
			set{ _date=value;}
			get{return _date;}
		}
        /// <summary>
        /// status and last_modified keep their lower-case spelling on the wire. Renaming them to
        /// PascalCase would stop them matching data already serialised under the old names.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string status
		{
			set{ _status=value;}
			get{return _status;}
		}
        [System.Runtime.Serialization.DataMember]
        public string LogRemark
		{
			set{ _logRemark=value;}
			get{return _logRemark;}
		}
        [System.Runtime.Serialization.DataMember]
        public string UserId
		{
			set{ _userId=value;}
			get{return _userId;}
		}
        [System.Runtime.Serialization.DataMember]
        public string GuidanceId
		{
			set{ _guidanceId=value;}
			get{return _guidanceId;}
		}
        [System.Runtime.Serialization.DataMember]
        public DateTime RecordTime
		{
			set{ _recordTime=value;}
			get{return _recordTime;}
		}
        [System.Runtime.Serialization.DataMember]
        public string RegionId
		{
			set{ _regionId=value;}
			get{return _regionId;}
		}
        [System.Runtime.Serialization.DataMember]
        public string ArrivalRegionId
		{
			set{ _arrivalRegionId=value;}
			get{return _arrivalRegionId;}
		}
        [System.Runtime.Serialization.DataMember]
        public string RegionName
		{
			set{ _regionName=value;}
			get{return _regionName;}
		}
        [System.Runtime.Serialization.DataMember]
        public string ReportingUnit
		{
			set{ _reportingUnit=value;}
			get{return _reportingUnit;}
		}
        [System.Runtime.Serialization.DataMember]
        public string Author
		{
			set{ _author=value;}
			get{return _author;}
		}
        [System.Runtime.Serialization.DataMember]
        public string AuthorUnit
		{
			set{ _authorUnit=value;}
			get{return _authorUnit;}
		}
        [System.Runtime.Serialization.DataMember]
        public string Purpose
		{
			set{ _purpose=value;}
			get{return _purpose;}
		}
        [System.Runtime.Serialization.DataMember]
        public string Content
		{
			set{ _content=value;}
			get{return _content;}
		}
        [System.Runtime.Serialization.DataMember]
        public string ScenePhoto
		{
			set{ _scenePhoto=value;}
			get{return _scenePhoto;}
		}
        [System.Runtime.Serialization.DataMember]
        public byte State
		{
			set{ _state=value;}
			get{return _state;}
		}
        [System.Runtime.Serialization.DataMember]
        public DateTime last_modified
		{
			set{ _last_modified=value;}
			get{return _last_modified;}
		}
		#endregion Model

	}
}
