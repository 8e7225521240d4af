/*
 * Holds one row of per-area assessment results as a plain data-contract object. The row carries
 * identifiers, a sequence number and a metric byte, then a text value, a positive flag and a byte
 * grade for each of five areas, plus a status byte. Every property is a bare get/set over its
 * private field, so nothing validates, links or derives values, and callers may set members in any
 * order. DataContractSerializer copies each DataMember using its property name.
 */
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
	[DataContract]
	public class AssessmentDetail2
	{
		/// <summary>
		/// Strings start empty rather than null only when built with new. A setter given null
		/// stores null. DataContractSerializer skips field initializers on deserialization, so a
		/// member missing from the payload comes back null.
		/// </summary>
		private string _userId = string.Empty;
		private string _recordId = string.Empty;
		private string _batchId = string.Empty;
		/// <summary>
		/// Byte fields start at the shared DefaultValueForByte constant and hold 0 to 255. A
		/// deserialized object missing the member gets 0 instead, because initializers do not run.
		/// </summary>
		private byte _sequenceNo = DefaultValue.DefaultValueForByte;
		private byte _metric1 = DefaultValue.DefaultValueForByte;
		private string _dental = string.Empty;
		/// <summary>
		/// new bool() is false, so each Positive flag starts false.
		/// </summary>
		private bool _dentalPositive = new bool();
		private byte _dentalGrade = DefaultValue.DefaultValueForByte;
		private string _address = string.Empty;
		private bool _addressPositive = new bool();
		private byte _addressGrade = DefaultValue.DefaultValueForByte;
		private string _sleep = string.Empty;
		private bool _sleepPositive = new bool();
		private byte _sleepGrade = DefaultValue.DefaultValueForByte;
		private string _diet = string.Empty;
		private bool _dietPositive = new bool();
		private byte _dietGrade = DefaultValue.DefaultValueForByte;
		private string _lifestyle = string.Empty;
		private bool _lifestylePositive = new bool();
		private byte _lifestyleGrade = DefaultValue.DefaultValueForByte;
		private byte _status = DefaultValue.DefaultValueForByte;
		
		public AssessmentDetail2() {
		}
		
		/// <summary>
		/// Without an explicit Name, each DataMember uses the property name as its element name, so
		/// renaming a property changes the wire format that both ends must agree on.
		/// </summary>
		[DataMember]
		public string UserId {
			get {
				return _userId;
			}
			set {
				_userId = value;
			}
		}
		
		[DataMember]
		public string RecordId {
			get {
				return _recordId;
			}
			set {
				_recordId = value;
			}
		}
		
		[DataMember]
		public string BatchId {
			get {
				return _batchId;
			}
			set {
				_batchId = value;
			}
		}
		
		[DataMember]
		public byte SequenceNo {
			get {
				return _sequenceNo;
			}
			set {
				_sequenceNo = value;
			}
		}
		
		[DataMember]
		public byte Metric1 {
			get {
				return _metric1;
			}
			set {
				_metric1 = value;
			}
		}
		
		/// <summary>
		/// Dental, DentalPositive and DentalGrade are separate members, and setting one leaves the
		/// other two unchanged. The Address, Sleep, Diet and Lifestyle trios below behave the same
		/// way, so a grade can disagree with its flag or text.
		/// </summary>
		[DataMember]
		public string Dental {
			get {
				return _dental;
			}
			set {
				_dental = value;
			}
		}
		
		[DataMember]
		public bool DentalPositive {
			get {
				return _dentalPositive;
			}
			set {
				_dentalPositive = value;
			}
		}
		
		[DataMember]
		public byte DentalGrade {
			get {
				return _dentalGrade;
			}
			set {
				_dentalGrade = value;
			}
		}
		
		[DataMember]
		public string Address {
			get {
				return _address;
			}
			set {
				_address = value;
			}
		}
		
		[DataMember]
		public bool AddressPositive {
			get {
				return _addressPositive;
			}
			set {
				_addressPositive = value;
			}
		}
		
		[DataMember]
		public byte AddressGrade {
			get {
				return _addressGrade;
			}
			set {
				_addressGrade = value;
			}
		}
		
		[DataMember]
		public string Sleep {
			get {
				return _sleep;
			}
			set {
				_sleep = value;
			}
		}
		
		[DataMember]
		public bool SleepPositive {
			get {
				return _sleepPositive;
			}
			set {
				_sleepPositive = value;
			}
		}
		
		[DataMember]
		public byte SleepGrade {
			get {
				return _sleepGrade;
			}
			set {
				_sleepGrade = value;
			}
		}
		
		[DataMember]
		public string Diet {
			get {
				return _diet;
			}
			set {
				_diet = value;
			}
		}
		
		[DataMember]
		public bool DietPositive {
			get {
				return _dietPositive;
			}
			set {
				_dietPositive = value;
			}
		}
		
		[DataMember]
		public byte DietGrade {
			get {
				return _dietGrade;
			}
			set {
				_dietGrade = value;
			}
		}
		
		[DataMember]
		public string Lifestyle {
			get {
				return _lifestyle;
			}
			set {
				_lifestyle = value;
			}
		}
		
		[DataMember]
		public bool LifestylePositive {
			get {
				return _lifestylePositive;
			}
			set {
				_lifestylePositive = value;
			}
		}
		
		[DataMember]
		public byte LifestyleGrade {
			get {
				return _lifestyleGrade;
			}
			set {
				_lifestyleGrade = value;
			}
		}
		
		[DataMember]
		public byte Status {
			get {
				return _status;
			}
			set {
				_status = value;
			}
		}
	}
}
