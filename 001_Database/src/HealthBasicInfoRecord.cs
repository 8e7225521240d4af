/*
 * Holds one basic health-information record as a data-contract object made of private fields and
 * pass-through [DataMember] properties. Body measurements are whole-number ints, except
 * BodyMassIndex, which is a decimal. Symptom, lifestyle and history entries are plain strings with
 * no format enforced. Every value is stored exactly as assigned: nothing is derived, range-checked
 * or cross-checked. The identifying fields and the UnitId, State and last_modified fields follow
 * the same pattern as the other record classes in this namespace.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;	
using eroStandComm ;

namespace Database
{
	/// <summary>
	/// Only [DataMember] properties are serialized, each under its exact property name. Renaming
	/// one, including the lowercase status and last_modified, breaks the agreement with whatever
	/// reads the serialized form.
	/// </summary>
	[DataContract]
	
	
	public class HealthBasicInfoRecord
	{
		/// <summary>
		/// The defaults come from the field initializers, not from this empty constructor.
		/// DataContractSerializer skips both when it deserializes, so omitted members arrive as
		/// null, 0 or DateTime.MinValue.
		/// </summary>
		public HealthBasicInfoRecord()
		{}
		#region Model
		private string _rzid=string.Empty;
		private string _czyid=string.Empty;
		private string _czyxm=string.Empty;
		private DateTime _rq=DefaultValue.DefaultValueForNullDate;
		private string _status=string.Empty;
		private string _rzbz=string.Empty;
		private string _yhid=string.Empty;
		private string _daid=string.Empty;
		private string _grid=string.Empty;
		/// <summary>
		/// Int measurements default to DefaultValue.DefaultValueForInt. Because int cannot be null,
		/// that constant is the only marker of a value that was never entered.
		/// </summary>
		private int _tgjc_sc=DefaultValue.DefaultValueForInt;
		private int _tgjc_tz=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// BodyMassIndex is stored, not calculated. Setting PhysicalHeight to 170 and
		/// PhysicalWeight to 65 leaves it at DefaultValue.DefaultValueForDecimal until it is
		/// assigned, and changing either one later does not update it.
		/// </summary>
		private decimal _tgjc_bmi=DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// The two blood-pressure ints are checked neither against each other nor against any
		/// range. For example, systolic 70 with diastolic 90 is kept as given.
		/// </summary>
		private int _tgjc_xy1=DefaultValue.DefaultValueForInt;
		private int _tgjc_xy2=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// These history and lifestyle strings accept any text, including null, which overwrites
		/// the string.Empty default.
		/// </summary>
		private string _ms=string.Empty;
		private string _fl=string.Empty;
		private string _nl=string.Empty;
		private string _ty=string.Empty;
		private string _xj=string.Empty;
		private string _pf=string.Empty;
		private string _gm=string.Empty;
		private string _sz=string.Empty;
		private string _pz=string.Empty;
		private string _fyqk=string.Empty;
		private string _gjx=string.Empty;
		private string _yys=string.Empty;
		private string _jzs=string.Empty;
		private string _dwid=string.Empty;
		/// <summary>
		/// As a byte, State accepts only 0 through 255.
		/// </summary>
		private byte _zt=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// No setter updates _last_modified as a side effect. Callers that need it current must
		/// assign last_modified themselves.
		/// </summary>
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string RecordId
		{
			set{ _rzid=value;}
			get{return _rzid;}
		}
		[DataMember]
		public string OperatorId
		{
			set{ _czyid=value;}
			get{return _czyid;}
		}
		[DataMember]
		public string OperatorName
		{
			set{ _czyxm=value;}
			get{return _czyxm;}
		}
		[DataMember]
		public DateTime RecordDate
		{
			set{ _rq=value;}
			get{return _rq;}
		}
		[DataMember]
		public string status
		{
			set{ _status=value;}
			get{return _status;}
		}
		[DataMember]
		public string RecordRemark
		{
			set{ _rzbz=value;}
			get{return _rzbz;}
		}
		[DataMember]
		public string UserId
		{
			set{ _yhid=value;}
			get{return _yhid;}
		}
		[DataMember]
		public string ArchiveId
		{
			set{ _daid=value;}
			get{return _daid;}
		}
		[DataMember]
		public string ItemId
		{
			set{ _grid=value;}
			get{return _grid;}
		}
		[DataMember]
		public int PhysicalHeight
		{
			set{ _tgjc_sc=value;}
			get{return _tgjc_sc;}
		}
		[DataMember]
		public int PhysicalWeight
		{
			set{ _tgjc_tz=value;}
			get{return _tgjc_tz;}
		}
		[DataMember]
		public decimal BodyMassIndex
		{
			set{ _tgjc_bmi=value;}
			get{return _tgjc_bmi;}
		}
		[DataMember]
		public int BloodPressureSystolic
		{
			set{ _tgjc_xy1=value;}
			get{return _tgjc_xy1;}
		}
		[DataMember]
		public int BloodPressureDiastolic
		{
			set{ _tgjc_xy2=value;}
			get{return _tgjc_xy2;}
		}
		[DataMember]
		public string Symptoms
		{
			set{ _ms=value;}
			get{return _ms;}
		}
		[DataMember]
		public string Exercise
		{
			set{ _fl=value;}
			get{return _fl;}
		}
		[DataMember]
		public string Nutrition
		{
			set{ _nl=value;}
			get{return _nl;}
		}
		[DataMember]
		public string Tobacco
		{
			set{ _ty=value;}
			get{return _ty;}
		}
		[DataMember]
		public string Alcohol
		{
			set{ _xj=value;}
			get{return _xj;}
		}
		[DataMember]
		public string Rating
		{
			set{ _pf=value;}
			get{return _pf;}
		}
		[DataMember]
		public string PastIllness
		{
			set{ _gm=value;}
			get{return _gm;}
		}
		[DataMember]
		public string FamilyHistory
		{
			set{ _sz=value;}
			get{return _sz;}
		}
		[DataMember]
		public string Allergy
		{
			set{ _pz=value;}
			get{return _pz;}
		}
		[DataMember]
		public string MedicationUse
		{
			set{ _fyqk=value;}
			get{return _fyqk;}
		}
		[DataMember]
		public string Surgery
		{
			set{ _gjx=value;}
			get{return _gjx;}
		}
		[DataMember]
		public string Vaccination
		{
			set{ _yys=value;}
			get{return _yys;}
		}
		[DataMember]
		public string Residence
		{
			set{ _jzs=value;}
			get{return _jzs;}
		}
		[DataMember]
		public string UnitId
		{
			set{ _dwid=value;}
			get{return _dwid;}
		}
		[DataMember]
		public byte State
		{
			set{ _zt=value;}
			get{return _zt;}
		}
		[DataMember]
		public DateTime last_modified
		{
			set{ _last_modified=value;}
			get{return _last_modified;}
		}
		#endregion Model

	}
}
