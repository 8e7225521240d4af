/*
 * Holds one prenatal special check entry as a data contract object, with a decimal SpecialValue
 * beside text fields. It has the same UserId, CaseId, UnitId, Status and last_modified members as
 * the other records. Each property simply reads or writes its one private field.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	[DataContract]
	public class PrenatalSpecialCheck
	{
		string _yhid=String.Empty;
		string _sjid=String.Empty;
		string _ycfid=String.Empty;
		string _dyb=String.Empty;
		string _dybid=String.Empty;
		/// <summary>
		/// SpecialValue is the only decimal in these records and starts at
		/// DefaultValue.DefaultValueForDecimal. A deserialized instance missing that element holds
		/// 0m instead, because initializers are skipped.
		/// </summary>
		decimal _tejbtmd=DefaultValue.DefaultValueForDecimal;
		string _tfw=String.Empty;
		string _xl=String.Empty;
		string _xj=String.Empty;
		string _tx=String.Empty;
		string _td=String.Empty;
		string _tj=String.Empty;
		string _jlys=String.Empty;
		string _jlysid=String.Empty;
		string _dwid=String.Empty;
		byte _zt=DefaultValue.DefaultValueForByte;
		DateTime _last_modified=DefaultValue.DefaultValueForNullDate;

		#region 构造函数...
		public PrenatalSpecialCheck() {}
		#endregion
		#region [PrenatalSpecialCheck] 属性(Property)...
		[DataMember]
		public string  UserId
		{
			set {_yhid=value;}
			get {return _yhid;}
		}
		[DataMember]
		public string  RecordId
		{
			set {_sjid=value;}
			get {return _sjid;}
		}
		[DataMember]
		public string  CaseId
		{
			set {_ycfid=value;}
			get {return _ycfid;}
		}
		[DataMember]
		public string  SubjectName
		{
			set {_dyb=value;}
			get {return _dyb;}
		}
		[DataMember]
		public string  dybid
		{
			set {_dybid=value;}
			get {return _dybid;}
		}
		[DataMember]
		public decimal  SpecialValue
		{
			set {_tejbtmd=value;}
			get {return _tejbtmd;}
		}
		[DataMember]
		public string  Range
		{
			// Range is a string and is never compared with SpecialValue here. Checking the value
			// against it means parsing this text first.
			set {_tfw=value;}
			get {return _tfw;}
		}
		[DataMember]
		public string  Series
		{
			set {_xl=value;}
			get {return _xl;}
		}
		[DataMember]
		public string  Category
		{
			set {_xj=value;}
			get {return _xj;}
		}
		[DataMember]
		public string  Description
		{
			set {_tx=value;}
			get {return _tx;}
		}
		[DataMember]
		public string  Note
		{
			set {_td=value;}
			get {return _td;}
		}
		[DataMember]
		public string  Condition
		{
			set {_tj=value;}
			get {return _tj;}
		}
		[DataMember]
		public string  RecordSource
		{
			set {_jlys=value;}
			get {return _jlys;}
		}
		[DataMember]
		public string  jlysid
		{
			set {_jlysid=value;}
			get {return _jlysid;}
		}
		[DataMember]
		public string  UnitId
		{
			set {_dwid=value;}
			get {return _dwid;}
		}
		[DataMember]
		public byte  Status
		{
			set {_zt=value;}
			get {return _zt;}
		}
		[DataMember]
		public DateTime  last_modified
		{
			set {_last_modified=value;}
			get {return _last_modified;}
		}
		#endregion
	}
}
