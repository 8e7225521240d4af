/*
 * Holds one prenatal check record as a plain data object that is passed around through data
 * contract serialization. All state lives in private fields that start with set values, and each
 * public property is a bare getter and setter over exactly one of those fields. No property
 * checks, converts or links to any other. Callers create the object with the parameterless
 * constructor and fill properties in any order. Keeping ids, dates and status consistent with each
 * other is left to the code that reads and writes these records.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// Only members marked DataMember are serialized, so the private fields travel only through
	/// their properties. No Name or Order is given, so each wire element is named exactly after its
	/// property, case included (patientid, tgjc_clid, last_modified). A DataContractSerializer
	/// writes these elements in alphabetical order. Renaming a property therefore changes both its
	/// element name and its position.
	/// </summary>
	[DataContract]
	public class PrenatalCheckRecord
	{
		/// <summary>
		/// Each string starts as String.Empty, each DateTime and byte starts at a DefaultValue
		/// constant, and each bool starts at false. A DataContractSerializer builds instances
		/// without running constructors or field initializers. So a member missing from incoming
		/// data is left as null, DateTime.MinValue, 0 or false instead.
		/// </summary>
		string _yhid=String.Empty;
		string _sjid=String.Empty;
		string _ycfid=String.Empty;
		string _patientid=String.Empty;
		string _ghid=String.Empty;
		string _tgjc_clid=String.Empty;
		bool _sz=false;
		byte _jccs=DefaultValue.DefaultValueForByte;
		DateTime _jcrq=DefaultValue.DefaultValueForNullDate;
		string _mzh=String.Empty;
		bool _free=false;
		string _yz=String.Empty;
		byte _yz2=DefaultValue.DefaultValueForByte;
		string _zjzz_td=String.Empty;
		string _zjzz_ft=String.Empty;
		string _zjzz_pfsy=String.Empty;
		string _ckjc_ydcx=String.Empty;
		string _ckjc_ydyy=String.Empty;
		string _zjzz_ty=String.Empty;
		string _zjzz_yh=String.Empty;
		string _zjzz_hxkn=String.Empty;
		string _zjzz_fr=String.Empty;
		string _zjzz_ex=String.Empty;
		string _zjzz_ot=String.Empty;
		string _zjzz_xj=String.Empty;
		string _zs=String.Empty;
		string _yszd=String.Empty;
		string _bjzd=String.Empty;
		DateTime _zdrq=DefaultValue.DefaultValueForNullDate;
		string _zdys=String.Empty;
		string _zdysid=String.Empty;
		string _zdksid=String.Empty;
		string _zdksmc=String.Empty;
		string _zdyyid=String.Empty;
		string _zdyy=String.Empty;
		DateTime _yyrq=DefaultValue.DefaultValueForNullDate;
		byte _yyrq_xqi=DefaultValue.DefaultValueForByte;
		string _yyrq_sjd=String.Empty;
		string _dwid=String.Empty;
		byte _zt=DefaultValue.DefaultValueForByte;
		DateTime _last_modified=DefaultValue.DefaultValueForNullDate;

		#region 构造函数...
		/// <summary>
		/// The constructor does nothing, so every starting value comes from the field initializers
		/// above. Setup added here would not run for deserialized instances.
		/// </summary>
		public PrenatalCheckRecord() {}
		#endregion
		#region [PrenatalCheckRecord] 属性(Property)...
		[DataMember]
		public string  UserId
		{
			// The setter stores whatever it is given, null included. Once a caller or the
			// serializer assigns the property, the String.Empty start value no longer holds.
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
		public string  patientid
		{
			set {_patientid=value;}
			get {return _patientid;}
		}
		[DataMember]
		public string  RegistrationId
		{
			set {_ghid=value;}
			get {return _ghid;}
		}
		[DataMember]
		public string  tgjc_clid
		{
			set {_tgjc_clid=value;}
			get {return _tgjc_clid;}
		}
		[DataMember]
		public bool  IsPositive
		{
			set {_sz=value;}
			get {return _sz;}
		}
		[DataMember]
		public byte  ExamCount
		{
			// ExamCount is a byte, so it holds 0 to 255. ExamCount++ in the default unchecked
			// context wraps 255 to 0 without any error.
			set {_jccs=value;}
			get {return _jccs;}
		}
		[DataMember]
		public DateTime  ExamDate
		{
			set {_jcrq=value;}
			get {return _jcrq;}
		}
		[DataMember]
		public string  OutpatientNumber
		{
			set {_mzh=value;}
			get {return _mzh;}
		}
		[DataMember]
		public bool  IsFree
		{
			set {_free=value;}
			get {return _free;}
		}
		[DataMember]
		public string  Order
		{
			set {_yz=value;}
			get {return _yz;}
		}
		[DataMember]
		public byte  OrderType
		{
			set {_yz2=value;}
			get {return _yz2;}
		}
		[DataMember]
		public string  DiagnosisTd
		{
			set {_zjzz_td=value;}
			get {return _zjzz_td;}
		}
		[DataMember]
		public string  DiagnosisFt
		{
			set {_zjzz_ft=value;}
			get {return _zjzz_ft;}
		}
		[DataMember]
		public string  DiagnosisPfsy
		{
			set {_zjzz_pfsy=value;}
			get {return _zjzz_pfsy;}
		}
		[DataMember]
		public string  ReferralQuery
		{
			set {_ckjc_ydcx=value;}
			get {return _ckjc_ydcx;}
		}
		[DataMember]
		public string  ReferralReason
		{
			set {_ckjc_ydyy=value;}
			get {return _ckjc_ydyy;}
		}
		[DataMember]
		public string  DiagnosisTy
		{
			set {_zjzz_ty=value;}
			get {return _zjzz_ty;}
		}
		[DataMember]
		public string  DiagnosisYh
		{
			set {_zjzz_yh=value;}
			get {return _zjzz_yh;}
		}
		[DataMember]
		public string  DiagnosisHxkn
		{
			set {_zjzz_hxkn=value;}
			get {return _zjzz_hxkn;}
		}
		[DataMember]
		public string  DiagnosisFr
		{
			set {_zjzz_fr=value;}
			get {return _zjzz_fr;}
		}
		[DataMember]
		public string  DiagnosisEx
		{
			set {_zjzz_ex=value;}
			get {return _zjzz_ex;}
		}
		[DataMember]
		public string  DiagnosisOt
		{
			set {_zjzz_ot=value;}
			get {return _zjzz_ot;}
		}
		[DataMember]
		public string  DiagnosisXj
		{
			set {_zjzz_xj=value;}
			get {return _zjzz_xj;}
		}
		[DataMember]
		public string  ChiefComplaint
		{
			set {_zs=value;}
			get {return _zs;}
		}
		[DataMember]
		public string  PhysicianDiagnosis
		{
			set {_yszd=value;}
			get {return _yszd;}
		}
		[DataMember]
		public string  ComorbidDiagnosis
		{
			set {_bjzd=value;}
			get {return _bjzd;}
		}
		[DataMember]
		public DateTime  DiagnosisDate
		{
			set {_zdrq=value;}
			get {return _zdrq;}
		}
		[DataMember]
		public string  DiagnosingDoctor
		{
			set {_zdys=value;}
			get {return _zdys;}
		}
		[DataMember]
		public string  DiagnosingDoctorId
		{
			set {_zdysid=value;}
			get {return _zdysid;}
		}
		[DataMember]
		public string  DepartmentId
		{
			set {_zdksid=value;}
			get {return _zdksid;}
		}
		[DataMember]
		public string  DepartmentName
		{
			set {_zdksmc=value;}
			get {return _zdksmc;}
		}
		[DataMember]
		public string  DiagnosingHospitalId
		{
			set {_zdyyid=value;}
			get {return _zdyyid;}
		}
		[DataMember]
		public string  DiagnosingHospital
		{
			set {_zdyy=value;}
			get {return _zdyy;}
		}
		[DataMember]
		public DateTime  AppointmentDate
		{
			set {_yyrq=value;}
			get {return _yyrq;}
		}
		[DataMember]
		public byte  AppointmentWeekday
		{
			// AppointmentWeekday is stored apart from AppointmentDate and is never derived from
			// it. Setting either one leaves the other unchanged.
			set {_yyrq_xqi=value;}
			get {return _yyrq_xqi;}
		}
		[DataMember]
		public string  AppointmentTimeSlot
		{
			set {_yyrq_sjd=value;}
			get {return _yyrq_sjd;}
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
