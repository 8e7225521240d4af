/*
 * Holds one entry of a referral as a flat data contract. Each private field backs one public
 * [DataMember] property with a plain getter and setter, so DataContractSerializer reads and writes
 * the entry by property name. Strings start empty, decimals and bytes start at their shared
 * defaults, flags start false and last_modified starts at the null-date default. Values are stored
 * as given, without checks.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// With no Name or Order, the contract name is ReferralRecordEntry and members are written in
	/// alphabetical order, beginning with EntryId and FirstFollowUpCode.
	/// </summary>
	[DataContract]
	public class ReferralRecordEntry
	{
		private string _EntryId = string.Empty;
		/// <summary>
		/// This has the same name as ReferralRecord4.ReferralId, but neither class checks that an
		/// entry's value matches an existing record.
		/// </summary>
		private string _ReferralId = string.Empty;
		private string _PatientName = string.Empty;
		private string _Gender = string.Empty;
		/// <summary>
		/// Weight and Height are decimals with no unit or range check, so a zero or negative value
		/// is kept as set.
		/// </summary>
		private decimal _Weight = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private decimal _Height = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private string _ReturnCode = string.Empty;
		private byte _ReturnCodeType = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _ReturnRemark = string.Empty;
		/// <summary>
		/// This is a string, unlike the byte FirstFollowUpCode on ReferralRecord4, so it can hold a
		/// code such as "A1" that would not convert to a byte.
		/// </summary>
		private string _FirstFollowUpCode = string.Empty;
		private decimal _FirstFollowUpWeight = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private string _SecondFollowUpCode = string.Empty;
		private decimal _SecondFollowUpWeight = eroStandComm.DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// The specialist and therapy flags are independent and can both be true. Specialty is not
		/// cleared when IsSpecialistReferral is false.
		/// </summary>
		private bool _IsSpecialistReferral = false;
		private bool _IsTherapyReferral = false;
		private string _Specialty = string.Empty;
		private bool _IsPending = false;
		private byte _Status = eroStandComm.DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// Deserialization bypasses this constructor and the initializers, so members missing from
		/// the payload arrive as null or default.
		/// </summary>
		public ReferralRecordEntry()
		{}

		[DataMember]
		public string EntryId
		{
			get{ return _EntryId;}
			set{ _EntryId = value;}
		}
		[DataMember]
		public string ReferralId
		{
			get{ return _ReferralId;}
			set{ _ReferralId = value;}
		}
		[DataMember]
		public string PatientName
		{
			get{ return _PatientName;}
			set{ _PatientName = value;}
		}
		[DataMember]
		public string Gender
		{
			get{ return _Gender;}
			set{ _Gender = value;}
		}
		[DataMember]
		public decimal Weight
		{
			get{ return _Weight;}
			set{ _Weight = value;}
		}
		[DataMember]
		public decimal Height
		{
			get{ return _Height;}
			set{ _Height = value;}
		}
		[DataMember]
		public string ReturnCode
		{
			get{ return _ReturnCode;}
			set{ _ReturnCode = value;}
		}
		[DataMember]
		public byte ReturnCodeType
		{
			get{ return _ReturnCodeType;}
			set{ _ReturnCodeType = value;}
		}
		[DataMember]
		public string ReturnRemark
		{
			get{ return _ReturnRemark;}
			set{ _ReturnRemark = value;}
		}
		[DataMember]
		public string FirstFollowUpCode
		{
			get{ return _FirstFollowUpCode;}
			set{ _FirstFollowUpCode = value;}
		}
		[DataMember]
		public decimal FirstFollowUpWeight
		{
			get{ return _FirstFollowUpWeight;}
			set{ _FirstFollowUpWeight = value;}
		}
		[DataMember]
		public string SecondFollowUpCode
		{
			get{ return _SecondFollowUpCode;}
			set{ _SecondFollowUpCode = value;}
		}
		[DataMember]
		public decimal SecondFollowUpWeight
		{
			get{ return _SecondFollowUpWeight;}
			set{ _SecondFollowUpWeight = value;}
		}
		[DataMember]
		public bool IsSpecialistReferral
		{
			get{ return _IsSpecialistReferral;}
			set{ _IsSpecialistReferral = value;}
		}
		[DataMember]
		public bool IsTherapyReferral
		{
			get{ return _IsTherapyReferral;}
			set{ _IsTherapyReferral = value;}
		}
		[DataMember]
		public string Specialty
		{
			get{ return _Specialty;}
			set{ _Specialty = value;}
		}
		[DataMember]
		public bool IsPending
		{
			get{ return _IsPending;}
			set{ _IsPending = value;}
		}
		[DataMember]
		public byte Status
		{
			get{ return _Status;}
			set{ _Status = value;}
		}
		[DataMember]
		public DateTime last_modified
		{
			get{ return _last_modified;}
			set{ _last_modified = value;}
		}
	}
}
