/*
 * Holds one user link record as a plain data contract. Each private field backs one public
 * property marked [DataMember], so DataContractSerializer reads and writes the values by property
 * name. The getters and setters do no checks or conversion. Strings start empty, flags start false
 * and UpdateTime starts at the shared null-date default, so a newly constructed instance has no
 * null members.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// With no Name or Order set, each member is serialized under its property name in alphabetical
	/// order, e.g. DEPTID, DEPTNAME, DOCTORID, GENDER. Renaming a property therefore renames its
	/// element for every peer.
	/// </summary>
	[DataContract]
	public class T_HisUserLink
	{
		private string _DOCTORID = string.Empty;
		private string _OperatorId = string.Empty;
		private string _GENDER = string.Empty;
		private string _ORGID = string.Empty;
		private string _PAPER = string.Empty;
		private string _PAPERTYPE = string.Empty;
		private string _PHONE = string.Empty;
		private string _USERNAME = string.Empty;
		private string _USERCODE = string.Empty;
		/// <summary>
		/// IsDeleted and IsActive are independent flags that both start false; nothing here stops a
		/// record from being both deleted and active.
		/// </summary>
		private bool _IsDeleted = false;
		/// <summary>
		/// An unset time holds the shared null-date default, so a test for "no time" should compare
		/// against that default rather than a literal date.
		/// </summary>
		private DateTime _UpdateTime = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private bool _IsActive = false;
		private string _DEPTID = string.Empty;
		private string _DEPTNAME = string.Empty;

		/// <summary>
		/// DataContractSerializer does not run this constructor or the field initializers when
		/// deserializing, so members missing from incoming data arrive as null or default, not as
		/// empty strings.
		/// </summary>
		public T_HisUserLink()
		{}

		[DataMember]
		public string DOCTORID
		{
			get{ return _DOCTORID;}
			set{ _DOCTORID = value;}
		}
		[DataMember]
		public string OperatorId
		{
			get{ return _OperatorId;}
			set{ _OperatorId = value;}
		}
		[DataMember]
		public string GENDER
		{
			get{ return _GENDER;}
			set{ _GENDER = value;}
		}
		[DataMember]
		public string ORGID
		{
			get{ return _ORGID;}
			set{ _ORGID = value;}
		}
		[DataMember]
		public string PAPER
		{
			get{ return _PAPER;}
			set{ _PAPER = value;}
		}
		[DataMember]
		public string PAPERTYPE
		{
			get{ return _PAPERTYPE;}
			set{ _PAPERTYPE = value;}
		}
		[DataMember]
		public string PHONE
		{
			get{ return _PHONE;}
			set{ _PHONE = value;}
		}
		[DataMember]
		public string USERNAME
		{
			get{ return _USERNAME;}
			set{ _USERNAME = value;}
		}
		[DataMember]
		public string USERCODE
		{
			get{ return _USERCODE;}
			set{ _USERCODE = value;}
		}
		[DataMember]
		public bool IsDeleted
		{
			get{ return _IsDeleted;}
			set{ _IsDeleted = value;}
		}
		[DataMember]
		public DateTime UpdateTime
		{
			get{ return _UpdateTime;}
			set{ _UpdateTime = value;}
		}
		[DataMember]
		public bool IsActive
		{
			get{ return _IsActive;}
			set{ _IsActive = value;}
		}
		[DataMember]
		public string DEPTID
		{
			get{ return _DEPTID;}
			set{ _DEPTID = value;}
		}
		[DataMember]
		public string DEPTNAME
		{
			get{ return _DEPTNAME;}
			set{ _DEPTNAME = value;}
		}
	}
}
