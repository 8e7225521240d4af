/*
 * Carries one record as the data contract "sj_dpsc_sfjl". It holds UserId, PaymentId and
 * ArchiveId, strings for method, result, result note and status, PaymentDate, two bool flags,
 * reason and collector pairs, AppointmentDate, UnitId, a byte Status and last_modified. Every
 * property is a bare field accessor, so no link is enforced between, for example, PaymentReason
 * and PaymentReasonId. Most wire names are set by DataMember Name, but sfysid and last_modified
 * take theirs from the property name.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    #region Entity

    [DataContract(Name = "sj_dpsc_sfjl", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class PaymentRecord
    {
        #region Local Variables

		/// <summary>
		/// The string fields start as string.Empty only on construction; a deserialized record
		/// missing one holds null there.
		/// </summary>
		private string _yhid = string.Empty;
		private string _sfid = string.Empty;
		private string _daid = string.Empty;
		private string _sffs = string.Empty;
		/// <summary>
		/// PaymentDate and AppointmentDate start at DefaultValue.DefaultValueForNullDate on
		/// construction, but a deserialized record missing them holds DateTime.MinValue. The two
		/// paths give different empty dates unless that constant equals DateTime.MinValue.
		/// </summary>
		private DateTime _sfrq = DefaultValue.DefaultValueForNullDate;
		private string _sfjg = string.Empty;
		private string _sfjg_sm = string.Empty;
		private string _sfqk = string.Empty;
		private string _jkzd = string.Empty;
		/// <summary>
		/// The two flags are set to false explicitly, which matches the CLR default. Unlike the
		/// string and date fields, they hold the same value whether the object came from new or
		/// from DataContractSerializer with the member absent.
		/// </summary>
		private bool _sf_hy = false;
		private bool _sf_rszz = false;
		private string _sfyy = string.Empty;
		private string _sfyyid = string.Empty;
		private string _sfys = string.Empty;
		private string _sfysid = string.Empty;
		private DateTime _yyrq = DefaultValue.DefaultValueForNullDate;
		private string _dwid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        #endregion

        #region Constructor

        public PaymentRecord()
        {
        }

        #endregion

        #region Property

		[DataMember(Name = "yhid")]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value; }
		}
		[DataMember(Name = "sfid")]
		public string PaymentId
		{
			get { return _sfid; }
			set { _sfid = value; }
		}
		[DataMember(Name = "daid")]
		public string ArchiveId
		{
			get { return _daid; }
			set { _daid = value; }
		}
		[DataMember(Name = "sffs")]
		public string PaymentMethod
		{
			get { return _sffs; }
			set { _sffs = value; }
		}
		[DataMember(Name = "sfrq")]
		public DateTime PaymentDate
		{
			get { return _sfrq; }
			set { _sfrq = value; }
		}
		[DataMember(Name = "sfjg")]
		public string PaymentResult
		{
			get { return _sfjg; }
			set { _sfjg = value; }
		}
		[DataMember(Name = "sfjg_sm")]
		public string PaymentResultNote
		{
			get { return _sfjg_sm; }
			set { _sfjg_sm = value; }
		}
		[DataMember(Name = "sfqk")]
		public string PaymentStatus
		{
			get { return _sfqk; }
			set { _sfqk = value; }
		}
		[DataMember(Name = "jkzd")]
		public string HealthCheckField
		{
			get { return _jkzd; }
			set { _jkzd = value; }
		}
		[DataMember(Name = "sf_hy")]
		public bool IsMember
		{
			get { return _sf_hy; }
			set { _sf_hy = value; }
		}
		[DataMember(Name = "sf_rszz")]
		public bool IsRegistered
		{
			get { return _sf_rszz; }
			set { _sf_rszz = value; }
		}
		[DataMember(Name = "sfyy")]
		public string PaymentReason
		{
			get { return _sfyy; }
			set { _sfyy = value; }
		}
		[DataMember(Name = "sfyyid")]
		public string PaymentReasonId
		{
			get { return _sfyyid; }
			set { _sfyyid = value; }
		}
		[DataMember(Name = "sfys")]
		public string PaymentCollector
		{
			get { return _sfys; }
			set { _sfys = value; }
		}
		/// <summary>
		/// Unlike its neighbours, this member has no Name, so its wire name is "sfysid" and
		/// renaming the property would change the serialized form.
		/// </summary>
		[DataMember()]
		public string sfysid
		{
			get { return _sfysid; }
			set { _sfysid = value; }
		}
		[DataMember(Name = "yyrq")]
		public DateTime AppointmentDate
		{
			get { return _yyrq; }
			set { _yyrq = value; }
		}
		[DataMember(Name = "dwid")]
		public string UnitId
		{
			get { return _dwid; }
			set { _dwid = value; }
		}
		/// <summary>
		/// Status is a byte whose codes are not defined in this class.
		/// </summary>
		[DataMember(Name = "zt")]
		public byte Status
		{
			get { return _zt; }
			set { _zt = value; }
		}
		[DataMember()]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}

        #endregion
    }

    #endregion
}
