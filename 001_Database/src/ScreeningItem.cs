/*
 * Holds one screening or check entry for a person as a data contract whose [DataMember] properties
 * pass straight through to private fields with fixed starting values. PersonId, DataId and UnitId
 * are plain strings, and nothing here makes them refer to existing records.
 */
using System;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;

namespace Database
{
		[DataContract]
	public class ScreeningItem{
		private string _yhid = string.Empty;
		private string _grid = string.Empty;
		private string _sjid = string.Empty;
		private string _dl = string.Empty;
		private string _lbmc = string.Empty;
		private string _dm = string.Empty;
		private string _mc = string.Empty;
		private string _sm = string.Empty;
		/// <summary>
		/// DiscoveryTime is kept as a string, so no date parsing or validation happens here, unlike
		/// CheckDate, which is a DateTime.
		/// </summary>
		private string _fxsj = string.Empty;
		private string _fxsd = string.Empty;
		private string _dyb = string.Empty;
		private string _dybid = string.Empty;
		/// <summary>
		/// RiskLevel as a string and RiskLevelCode as a byte are stored independently, and setting
		/// one leaves the other unchanged, so callers must keep them in step.
		/// </summary>
		private string _fxyz = string.Empty;
		private byte _fxyz2 = DefaultValue.DefaultValueForByte;
		private byte _jczt = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// CheckDate starts at DefaultValue.DefaultValueForNullDate after new, but deserialization
		/// skips initializers and leaves a missing CheckDate at DateTime.MinValue.
		/// </summary>
		private DateTime _jcsj = DefaultValue.DefaultValueForNullDate;
		private string _jcdw = string.Empty;
		private string _jcys = string.Empty;
		private string _jcyy = string.Empty;
		private string _bz = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private string _dwid = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		
		public ScreeningItem():base(){}
		
		[DataMember]
		public string UserId{get {return _yhid;}set{ _yhid = value;}}
		[DataMember]
		public string PersonId{get {return _grid;}set{ _grid = value;}}
		[DataMember]
		public string DataId{get {return _sjid;}set{ _sjid = value;}}
		[DataMember]
		public string Category{get {return _dl;}set{ _dl = value;}}
		[DataMember]
		public string CategoryName{get {return _lbmc;}set{ _lbmc = value;}}
		[DataMember]
		public string Code{get {return _dm;}set{ _dm = value;}}
		[DataMember]
		public string Name{get {return _mc;}set{ _mc = value;}}
		[DataMember]
		public string Description{get {return _sm;}set{ _sm = value;}}
		[DataMember]
		public string DiscoveryTime{get {return _fxsj;}set{ _fxsj = value;}}
		[DataMember]
		public string DiscoveryLocation{get {return _fxsd;}set{ _fxsd = value;}}
		[DataMember]
		public string Form{get {return _dyb;}set{ _dyb = value;}}
		/// <summary>
		/// dybid keeps its lowercase name, which is also its serialized member name.
		/// </summary>
		[DataMember]
		public string dybid{get {return _dybid;}set{ _dybid = value;}}
		[DataMember]
		public string RiskLevel{get {return _fxyz;}set{ _fxyz = value;}}
		[DataMember]
		public byte RiskLevelCode{get {return _fxyz2;}set{ _fxyz2 = value;}}
		[DataMember]
		public byte CheckStatus{get {return _jczt;}set{ _jczt = value;}}
		[DataMember]
		public DateTime CheckDate{get {return _jcsj;}set{ _jcsj = value;}}
		[DataMember]
		public string CheckUnit{get {return _jcdw;}set{ _jcdw = value;}}
		[DataMember]
		public string CheckDoctor{get {return _jcys;}set{ _jcys = value;}}
		[DataMember]
		public string CheckReason{get {return _jcyy;}set{ _jcyy = value;}}
		[DataMember]
		public string Remark{get {return _bz;}set{ _bz = value;}}
		[DataMember]
		public byte Status{get {return _zt;}set{ _zt = value;}}
		[DataMember]
		public string UnitId{get {return _dwid;}set{ _dwid = value;}}
		[DataMember]
		public DateTime last_modified{get {return _last_modified;}set{ _last_modified = value;}}

	}
}
