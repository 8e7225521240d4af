/*
 * Carries one record's values as plain get/set properties for DataContract serialization, and has
 * no other behaviour. Each public property is a DataMember, so the serializer writes it under its
 * exact property name, while the underscored private fields are only storage. Fields start at
 * string.Empty, false or eroStandComm.DefaultValue members when the constructor runs, and no
 * setter checks its value or updates another field.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	/// <summary>
	/// With no Name or Namespace given, the contract name is the class name and its namespace
	/// derives from Database, so renaming or moving the class changes what peers must match.
	/// </summary>
	[DataContract]
	public class ApplicationFormLog
	{
		
		/// <summary>
		/// Initializers run only through the constructor; DataContractSerializer creates objects
		/// without calling it, so a string member missing from incoming data comes back null, not
		/// string.Empty.
		/// </summary>
		private string _rzid=string.Empty;
		private string _czyid=string.Empty;
		private string _czyxm=string.Empty;
		/// <summary>
		/// Date fields start from DefaultValue.DefaultValueForNullDate, so code that tests whether
		/// a date was ever set should compare against that member.
		/// </summary>
		private DateTime _rq=DefaultValue.DefaultValueForNullDate;
		private string _status=string.Empty;
		private string _rzbz=string.Empty;
		private string _yhid=string.Empty;
		private string _sqdh=string.Empty;
		private string _grid=string.Empty;
		private string _dyb=string.Empty;
		private string _dybid=string.Empty;
		private string _daid=string.Empty;
		private string _mkid=string.Empty;
		private string _ksid=string.Empty;
		private string _ksmc=string.Empty;
		private DateTime _sqrq=DefaultValue.DefaultValueForNullDate;
		private string _sqdlx=string.Empty;
		private string _sqdmc=string.Empty;
		private string _sqddm=string.Empty;
		private string _sqr=string.Empty;
		private string _sqrid=string.Empty;
		private string _sqyy=string.Empty;
		private string _sqyyid=string.Empty;
		private string _barcode=string.Empty;
		private string _otherkeys=string.Empty;
		private bool _finish=false;
		private DateTime _finish_time=DefaultValue.DefaultValueForNullDate;
		private string _bz=string.Empty;
		private string _dwid=string.Empty;
		private byte _zt=DefaultValue.DefaultValueForByte;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
        public ApplicationFormLog() { }
		
		[DataMember]
		public string LogId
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
		public DateTime LogDate
		{
			set{ _rq=value;}
			get{return _rq;}
		}
		
		
		/// <summary>
		/// The serialized name is the lowercase status and matching is case-sensitive, so data
		/// carrying Status would not fill this property.
		/// </summary>
		[DataMember]
		public string status
		{
			set{ _status=value;}
			get{return _status;}
		}
		
		
		[DataMember]
		public string LogRemark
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
		public string FormNumber
		{
			set{ _sqdh=value;}
			get{return _sqdh;}
		}
		
		
		[DataMember]
		public string RecordGroupId
		{
			set{ _grid=value;}
			get{return _grid;}
		}
		
		
		[DataMember]
		public string PrintTemplate
		{
			set{ _dyb=value;}
			get{return _dyb;}
		}
		
		
		[DataMember]
		public string dybid
		{
			set{ _dybid=value;}
			get{return _dybid;}
		}
		
		
		[DataMember]
		public string ArchiveId
		{
			set{ _daid=value;}
			get{return _daid;}
		}
		
		
		[DataMember]
		public string ModuleId
		{
			set{ _mkid=value;}
			get{return _mkid;}
		}
		
		
		[DataMember]
		public string DepartmentId
		{
			set{ _ksid=value;}
			get{return _ksid;}
		}
		
		
		[DataMember]
		public string DepartmentName
		{
			set{ _ksmc=value;}
			get{return _ksmc;}
		}
		
		
		[DataMember]
		public DateTime FormDate
		{
			set{ _sqrq=value;}
			get{return _sqrq;}
		}
		
		
		[DataMember]
		public string FormType
		{
			set{ _sqdlx=value;}
			get{return _sqdlx;}
		}
		
		
		[DataMember]
		public string FormName
		{
			set{ _sqdmc=value;}
			get{return _sqdmc;}
		}
		
		
		[DataMember]
		public string FormCode
		{
			set{ _sqddm=value;}
			get{return _sqddm;}
		}
		
		
		[DataMember]
		public string Applicant
		{
			set{ _sqr=value;}
			get{return _sqr;}
		}
		
		
		[DataMember]
		public string sqrid
		{
			set{ _sqrid=value;}
			get{return _sqrid;}
		}
		
		
		[DataMember]
		public string ApplyReason
		{
			set{ _sqyy=value;}
			get{return _sqyy;}
		}
		
		
		[DataMember]
		public string ApplyReasonId
		{
			set{ _sqyyid=value;}
			get{return _sqyyid;}
		}
		
		
		[DataMember]
		public string barcode
		{
			set{ _barcode=value;}
			get{return _barcode;}
		}


        [DataMember]
        public string otherkeys
        {
            set { _otherkeys = value; }
            get { return _otherkeys; }
        }


        /// <summary>
        /// Setting finish leaves finish_time untouched; a caller marking completion must set the
        /// time too, and clearing the flag keeps any earlier time.
        /// </summary>
        [DataMember]
		public bool finish
		{
			set{ _finish=value;}
			get{return _finish;}
		}
		
		
		[DataMember]
		public DateTime finish_time
		{
			set{ _finish_time=value;}
			get{return _finish_time;}
		}
		
		
		[DataMember]
		public string Remark
		{
			set{ _bz=value;}
			get{return _bz;}
		}
		
		
		[DataMember]
		public string UnitId
		{
			set{ _dwid=value;}
			get{return _dwid;}
		}
		
		
		/// <summary>
		/// As a byte this holds 0 to 255; an int such as 300 needs an explicit cast and, in an
		/// unchecked context, wraps to 44.
		/// </summary>
		[DataMember]
		public byte RecordState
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
    }
}
