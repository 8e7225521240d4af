/*
 * Holds one charge entry (its date, cashier, payment method, item, institution, remarks and
 * status) plus created, updated and deleted stamps and unit and machine identifiers, as a plain
 * property bag. Each property just reads or writes its private field with no checks, so a setter
 * accepts whatever a caller passes, null included. The data contract attributes let a
 * DataContractSerializer carry the public properties across a service or storage boundary.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

using Database;

namespace Database
{
	/// <summary>
	/// With DataContract, only members marked DataMember are serialized; since none sets Name or
	/// Order, the property names are the wire names and members go out alphabetically, so renaming
	/// one changes the serialized form.
	/// </summary>
	[DataContract]
	public class ChargeRecord
	{
		/// <summary>
		/// DataContractSerializer does not run this constructor or the field initializers when it
		/// deserializes, so a member absent from the incoming data stays null or DateTime.MinValue
		/// rather than taking the defaults below.
		/// </summary>
		public ChargeRecord()
		{
		}

		/// <summary>
		/// Strings start empty rather than null, so a freshly built record can be read without null
		/// checks.
		/// </summary>
		private string _chargeId = string.Empty;
		private string _dybid = string.Empty;
		/// <summary>
		/// Unset dates take the shared sentinel from DefaultValue instead of a nullable DateTime,
		/// so code that tests for no date should compare against that same value.
		/// </summary>
		private DateTime _chargeDate = DefaultValue.DefaultValueForNullDate;
		private string _cashier = string.Empty;
		private string _paymentMethod = string.Empty;
		private string _customItemName = string.Empty;
		private string _chargeInstitution = string.Empty;
		private string _remarks = string.Empty;
		/// <summary>
		/// Status starts at the shared byte default, and nothing in this class interprets its
		/// values.
		/// </summary>
		private byte _status = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// Each audit stage keeps a date, a name and an id that are set independently, and nothing
		/// here keeps the three in step.
		/// </summary>
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		private string _createdByName = string.Empty;
		private string _createdById = string.Empty;
		private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
		private string _updatedByName = string.Empty;
		private string _updatedById = string.Empty;
		private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
		private string _deletedByName = string.Empty;
		private string _deletedById = string.Empty;
		private string _unitId = string.Empty;
		private string _createdMachineId = string.Empty;
		private string _machineId = string.Empty;
		/// <summary>
		/// Lower-case names like this and dybid are also the serialized names, so they must match
		/// on every side that reads the data.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		private string _createdUnitId = string.Empty;
		private string _createdUnitName = string.Empty;

		[DataMember]
		public string ChargeId
		{
			get { return _chargeId; }
			set { _chargeId = value; }
		}

		[DataMember]
		public string dybid
		{
			get { return _dybid; }
			set { _dybid = value; }
		}

		[DataMember]
		public DateTime ChargeDate
		{
			get { return _chargeDate; }
			set { _chargeDate = value; }
		}

		[DataMember]
		public string Cashier
		{
			get { return _cashier; }
			set { _cashier = value; }
		}

		[DataMember]
		public string PaymentMethod
		{
			get { return _paymentMethod; }
			set { _paymentMethod = value; }
		}

		[DataMember]
		public string CustomItemName
		{
			get { return _customItemName; }
			set { _customItemName = value; }
		}

		[DataMember]
		public string ChargeInstitution
		{
			get { return _chargeInstitution; }
			set { _chargeInstitution = value; }
		}

		[DataMember]
		public string Remarks
		{
			get { return _remarks; }
			set { _remarks = value; }
		}

		[DataMember]
		public byte Status
		{
			get { return _status; }
			set { _status = value; }
		}

		[DataMember]
		public DateTime CreatedDate
		{
			get { return _createdDate; }
			set { _createdDate = value; }
		}

		[DataMember]
		public string CreatedByName
		{
			get { return _createdByName; }
			set { _createdByName = value; }
		}

		[DataMember]
		public string CreatedById
		{
			get { return _createdById; }
			set { _createdById = value; }
		}

		[DataMember]
		public DateTime UpdatedDate
		{
			get { return _updatedDate; }
			set { _updatedDate = value; }
		}

		[DataMember]
		public string UpdatedByName
		{
			get { return _updatedByName; }
			set { _updatedByName = value; }
		}

		[DataMember]
		public string UpdatedById
		{
			get { return _updatedById; }
			set { _updatedById = value; }
		}

		[DataMember]
		public DateTime DeletedDate
		{
			get { return _deletedDate; }
			set { _deletedDate = value; }
		}

		[DataMember]
		public string DeletedByName
		{
			get { return _deletedByName; }
			set { _deletedByName = value; }
		}

		[DataMember]
		public string DeletedById
		{
			get { return _deletedById; }
			set { _deletedById = value; }
		}

		[DataMember]
		public string UnitId
		{
			get { return _unitId; }
			set { _unitId = value; }
		}

		[DataMember]
		public string CreatedMachineId
		{
			get { return _createdMachineId; }
			set { _createdMachineId = value; }
		}

		[DataMember]
		public string MachineId
		{
			get { return _machineId; }
			set { _machineId = value; }
		}

		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}

		[DataMember]
		public string CreatedUnitId
		{
			get { return _createdUnitId; }
			set { _createdUnitId = value; }
		}

		[DataMember]
		public string CreatedUnitName
		{
			get { return _createdUnitName; }
			set { _createdUnitName = value; }
		}
	}	
}
