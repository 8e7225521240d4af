/*
 * Holds one prescription header row for the data contract: each [DataMember] property reads or
 * writes one private field, with no validation and no derived values. Besides the clinical text,
 * it keeps created, updated and deleted stamps as separate date, id and name triples, plus print
 * template and module fields. Defaults are empty strings, false and eroStandComm DefaultValue
 * constants, and setters may run in any order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 数据库sj_fybj_cfd表的数据模型
	/// </summary>
	[DataContract]
	public class Prescription
	{
		/// <summary>
		/// Under [DataContract] these private fields are not serialized directly. The property
		/// names are the wire names, so cfdid and dybid go out in exactly that form, and renaming a
		/// property changes the contract.
		/// </summary>
		private string _cfdid = string.Empty;
		private string _ycfid = string.Empty;
		private string _cfdh = string.Empty;
		private string _mzh = string.Empty;
		private DateTime _rq = DefaultValue.DefaultValueForNullDate;
		private string _jcsd = string.Empty;
		private string _lczd = string.Empty;
		private string _zdys = string.Empty;
		private string _shys = string.Empty;
		private string _tpys = string.Empty;
		private string _hdys = string.Empty;
		private string _fyys = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private string _dwid = string.Empty;
		private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
		private string _cjczyid = string.Empty;
		private string _cjczyxm = string.Empty;
		private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
		private string _gxczyid = string.Empty;
		private string _gxczyxm = string.Empty;
		private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
		private string _scczyid = string.Empty;
		private string _scczyxm = string.Empty;
		private string _zz = string.Empty;
		private string _nl = string.Empty;
		private string _ks = string.Empty;
		private string _kslb = string.Empty;
		private string _jzyy = string.Empty;
		private string _fzxm = string.Empty;
		private string _yz = string.Empty;
		private string _dyb = string.Empty;
		private string _dybid = string.Empty;
		private string _dyywmc = string.Empty;
		private bool _sy_ysc = false;
		private string _mkid = string.Empty;
		private string _mkmc = string.Empty;

		public Prescription()
		{
		}
		/// <summary>
		/// PrescriptionItem has a cfdid property of the same type. Nothing in either class checks
		/// that an item's value matches a header.
		/// </summary>
		[DataMember]
		public string cfdid
		{
			set{ _cfdid = value;}
			get{return _cfdid;}
		}
		[DataMember]
		public string VisitId
		{
			set{ _ycfid = value;}
			get{return _ycfid;}
		}
		[DataMember]
		public string PrescriptionNo
		{
			set{ _cfdh = value;}
			get{return _cfdh;}
		}
		[DataMember]
		public string OutpatientNo
		{
			set{ _mzh = value;}
			get{return _mzh;}
		}
		[DataMember]
		public DateTime PrescriptionDate
		{
			set{ _rq = value;}
			get{return _rq;}
		}
		[DataMember]
		public string ExamLocation
		{
			set{ _jcsd = value;}
			get{return _jcsd;}
		}
		[DataMember]
		public string ClinicalDiagnosis
		{
			set{ _lczd = value;}
			get{return _lczd;}
		}
		/// <summary>
		/// These doctor and pharmacist values are plain strings with no id property beside them,
		/// unlike the created, updated and deleted pairs.
		/// </summary>
		[DataMember]
		public string DiagnosingDoctor
		{
			set{ _zdys = value;}
			get{return _zdys;}
		}
		[DataMember]
		public string ReviewingDoctor
		{
			set{ _shys = value;}
			get{return _shys;}
		}
		[DataMember]
		public string PrescribingDoctor
		{
			set{ _tpys = value;}
			get{return _tpys;}
		}
		[DataMember]
		public string CheckingPharmacist
		{
			set{ _hdys = value;}
			get{return _hdys;}
		}
		[DataMember]
		public string DispensingPharmacist
		{
			set{ _fyys = value;}
			get{return _fyys;}
		}
		[DataMember]
		public byte Status
		{
			set{ _zt = value;}
			get{return _zt;}
		}
		[DataMember]
		public string UnitId
		{
			set{ _dwid = value;}
			get{return _dwid;}
		}
		[DataMember]
		public DateTime CreatedDate
		{
			set{ _cjrq = value;}
			get{return _cjrq;}
		}
		[DataMember]
		public string CreatedById
		{
			set{ _cjczyid = value;}
			get{return _cjczyid;}
		}
		[DataMember]
		public string CreatedByName
		{
			set{ _cjczyxm = value;}
			get{return _cjczyxm;}
		}
		[DataMember]
		public DateTime UpdatedDate
		{
			set{ _gxrq = value;}
			get{return _gxrq;}
		}
		[DataMember]
		public string UpdatedById
		{
			set{ _gxczyid = value;}
			get{return _gxczyid;}
		}
		[DataMember]
		public string UpdatedByName
		{
			set{ _gxczyxm = value;}
			get{return _gxczyxm;}
		}
		/// <summary>
		/// Setting DeletedDate or the deleter fields does not change Status. Each of these values
		/// is only what the caller writes into it.
		/// </summary>
		[DataMember]
		public DateTime DeletedDate
		{
			set{ _scrq = value;}
			get{return _scrq;}
		}
		[DataMember]
		public string DeletedById
		{
			set{ _scczyid = value;}
			get{return _scczyid;}
		}
		[DataMember]
		public string DeletedByName
		{
			set{ _scczyxm = value;}
			get{return _scczyxm;}
		}
		[DataMember]
		public string Symptoms
		{
			set{ _zz = value;}
			get{return _zz;}
		}
		/// <summary>
		/// Kept as a string, so any text is stored as given and is never parsed or range-checked.
		/// </summary>
		[DataMember]
		public string PatientAge
		{
			set{ _nl = value;}
			get{return _nl;}
		}
		[DataMember]
		public string Department
		{
			set{ _ks = value;}
			get{return _ks;}
		}
		[DataMember]
		public string DepartmentCategory
		{
			set{ _kslb = value;}
			get{return _kslb;}
		}
		[DataMember]
		public string VisitReason
		{
			set{ _jzyy = value;}
			get{return _jzyy;}
		}
		[DataMember]
		public string AuxiliaryExam
		{
			set{ _fzxm = value;}
			get{return _fzxm;}
		}
		[DataMember]
		public string Instructions
		{
			set{ _yz = value;}
			get{return _yz;}
		}
		[DataMember]
		public string PrintTemplate
		{
			set{ _dyb = value;}
			get{return _dyb;}
		}
		/// <summary>
		/// Stored apart from PrintTemplate and PrintTemplateName. Changing this id does not refresh
		/// either of them.
		/// </summary>
		[DataMember]
		public string dybid
		{
			set{ _dybid = value;}
			get{return _dybid;}
		}
		[DataMember]
		public string PrintTemplateName
		{
			set{ _dyywmc = value;}
			get{return _dyywmc;}
		}
		/// <summary>
		/// Starts false and changes only when a caller sets it. No other property touches it.
		/// </summary>
		[DataMember]
		public bool IsUploaded
		{
			set{ _sy_ysc = value;}
			get{return _sy_ysc;}
		}
		[DataMember]
		public string ModuleId
		{
			set{ _mkid = value;}
			get{return _mkid;}
		}
		[DataMember]
		public string ModuleName
		{
			set{ _mkmc = value;}
			get{return _mkmc;}
		}
	}
}
