/*
 * Holds one registration record as a plain data contract. Each private field backs one public
 * [DataMember] property with a plain getter and setter, and DataContractSerializer copies these
 * properties in and out by name. Strings start empty, IsActive starts false and UpdateTime starts
 * at the shared null-date default. A value that is set is stored exactly as given, with no
 * validation.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// Members are written under their property names in alphabetical order because no Order is
	/// given, so CARDNO comes before CARDTYPECODE and DEPARTCODE.
	/// </summary>
	[DataContract]
	public class T_RegInfo
	{
		private string _RegInfoId = string.Empty;
		private string _CARDNO = string.Empty;
		private string _CARDTYPECODE = string.Empty;
		private string _DEPARTCODE = string.Empty;
		private string _DEPARTMENT = string.Empty;
		private string _DOCTORNAME = string.Empty;
		private string _PATIENTID = string.Empty;
		private string _PATIENTNAME = string.Empty;
		private string _REGISTERNO = string.Empty;
		/// <summary>
		/// The registration time is kept as a string, so no parsing or format check happens here,
		/// and it is not tied to UpdateTime, which is a real DateTime.
		/// </summary>
		private string _REGISTERTIME = string.Empty;
		private bool _IsActive = false;
		private string _OutpatientNumber = string.Empty;
		/// <summary>
		/// Starts at the shared null-date default until a caller sets it; nothing updates it
		/// automatically when other properties change.
		/// </summary>
		private DateTime _UpdateTime = eroStandComm.DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// Deserialization skips this constructor and the initializers above, so fields absent from
		/// the payload come back null or default instead of empty.
		/// </summary>
		public T_RegInfo()
		{}

		[DataMember]
		public string RegInfoId
		{
			get{ return _RegInfoId;}
			set{ _RegInfoId = value;}
		}
		[DataMember]
		public string CARDNO
		{
			get{ return _CARDNO;}
			set{ _CARDNO = value;}
		}
		[DataMember]
		public string CARDTYPECODE
		{
			get{ return _CARDTYPECODE;}
			set{ _CARDTYPECODE = value;}
		}
		[DataMember]
		public string DEPARTCODE
		{
			get{ return _DEPARTCODE;}
			set{ _DEPARTCODE = value;}
		}
		[DataMember]
		public string DEPARTMENT
		{
			get{ return _DEPARTMENT;}
			set{ _DEPARTMENT = value;}
		}
		[DataMember]
		public string DOCTORNAME
		{
			get{ return _DOCTORNAME;}
			set{ _DOCTORNAME = value;}
		}
		[DataMember]
		public string PATIENTID
		{
			get{ return _PATIENTID;}
			set{ _PATIENTID = value;}
		}
		[DataMember]
		public string PATIENTNAME
		{
			get{ return _PATIENTNAME;}
			set{ _PATIENTNAME = value;}
		}
		[DataMember]
		public string REGISTERNO
		{
			get{ return _REGISTERNO;}
			set{ _REGISTERNO = value;}
		}
		[DataMember]
		public string REGISTERTIME
		{
			get{ return _REGISTERTIME;}
			set{ _REGISTERTIME = value;}
		}
		[DataMember]
		public bool IsActive
		{
			get{ return _IsActive;}
			set{ _IsActive = value;}
		}
		[DataMember]
		public string OutpatientNumber
		{
			get{ return _OutpatientNumber;}
			set{ _OutpatientNumber = value;}
		}
		[DataMember]
		public DateTime UpdateTime
		{
			get{ return _UpdateTime;}
			set{ _UpdateTime = value;}
		}
	}
}
