/*
 * Holds one consultation entry as a data contract. It is keyed by ConsultationId and carries
 * ResidentId, the date, reason, opinion, doctors, status and unit. It also has a create, update
 * and delete audit trail. Properties are plain accessors over private fields, using the same
 * defaults as the other records here.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Name = "ConsultationRecord" fixes the serialized contract name, so the data carries
    /// ConsultationRecord and not the class name. The class can be renamed without affecting peers,
    /// but changing Name cannot.
    /// </summary>
    [DataContract(Name = "ConsultationRecord")]
    public class ConsultationRecord3
    {
		private string _hzid=string.Empty;
		private string _grid=string.Empty;
		private DateTime _hzrq=DefaultValue.DefaultValueForNullDate;
		private string _hzyy=string.Empty;
		private string _hzyj=string.Empty;
		private string _hzjgjys=string.Empty;
		private string _zrys=string.Empty;
		/// <summary>
		/// Status is a byte starting at DefaultValue.DefaultValueForByte, with no allowed set
		/// enforced.
		/// </summary>
		private Byte _zt=DefaultValue.DefaultValueForByte;
		private string _dwid=string.Empty;
		/// <summary>
		/// Unlike BasicCondition, the update stamp here carries both an operator id and a name.
		/// Each of the nine audit members is assigned separately.
		/// </summary>
		private DateTime _cjrq=DefaultValue.DefaultValueForNullDate;
		private string _cjczyid=string.Empty;
		private string _cjczyxm=string.Empty;
		private DateTime _gxrq=DefaultValue.DefaultValueForNullDate;
		private string _gxczyid=string.Empty;
		private string _gxczyxm=string.Empty;
		private DateTime _scrq=DefaultValue.DefaultValueForNullDate;
		private string _scczyid=string.Empty;
		private string _scczyxm=string.Empty;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		[DataMember()]
		public string ConsultationId
		{
			get{ return _hzid; }
			set{ _hzid=value; }
		}
		[DataMember()]
		public string ResidentId
		{
			get{ return _grid; }
			set{ _grid=value; }
		}
		[DataMember()]
		public DateTime ConsultationDate
		{
			get{ return _hzrq; }
			set{ _hzrq=value; }
		}
		[DataMember()]
		public string ConsultationReason
		{
			get{ return _hzyy; }
			set{ _hzyy=value; }
		}
		[DataMember()]
		public string ConsultationOpinion
		{
			get{ return _hzyj; }
			set{ _hzyj=value; }
		}
		[DataMember()]
		public string ConsultingDoctor
		{
			get{ return _hzjgjys; }
			set{ _hzjgjys=value; }
		}
		[DataMember()]
		public string ResponsibleDoctor
		{
			get{ return _zrys; }
			set{ _zrys=value; }
		}
		[DataMember()]
		public Byte Status
		{
			get{ return _zt; }
			set{ _zt=value; }
		}
		[DataMember()]
		public string UnitId
		{
			get{ return _dwid; }
			set{ _dwid=value; }
		}
		[DataMember()]
		public DateTime CreatedDate
		{
			get{ return _cjrq; }
			set{ _cjrq=value; }
		}
		[DataMember()]
		public string CreatedByOperatorId
		{
			get{ return _cjczyid; }
			set{ _cjczyid=value; }
		}
		[DataMember()]
		public string CreatedByOperatorName
		{
			get{ return _cjczyxm; }
			set{ _cjczyxm=value; }
		}
		[DataMember()]
		public DateTime UpdatedDate
		{
			get{ return _gxrq; }
			set{ _gxrq=value; }
		}
		[DataMember()]
		public string UpdatedByOperatorId
		{
			get{ return _gxczyid; }
			set{ _gxczyid=value; }
		}
		[DataMember()]
		public string UpdatedByOperatorName
		{
			get{ return _gxczyxm; }
			set{ _gxczyxm=value; }
		}
		[DataMember()]
		public DateTime DeletedDate
		{
			get{ return _scrq; }
			set{ _scrq=value; }
		}
		[DataMember()]
		public string DeletedByOperatorId
		{
			get{ return _scczyid; }
			set{ _scczyid=value; }
		}
		[DataMember()]
		public string DeletedByOperatorName
		{
			get{ return _scczyxm; }
			set{ _scczyxm=value; }
		}
		/// <summary>
		/// Serialized under the literal name last_modified; a new instance starts at the null-date
		/// value.
		/// </summary>
		[DataMember()]
		public DateTime last_modified
		{
			get{ return _last_modified; }
			set{ _last_modified=value; }
		}
	}
}
