/*
 * Defines three serializable records for a nursing workflow: a prescription, a plan and a running
 * nursing record. Each is a flat set of private fields exposed through public get/set properties
 * marked [DataMember]. Fields start at string.Empty, false, or a constant from DefaultValue.
 * Properties do no validation, conversion or cross-field checks, so whatever a caller assigns is
 * stored and returned unchanged. The classes share no state and do not reference one another,
 * though all three repeat the identifying properties UserId, CheckId, GroupId and UnitId and the
 * bookkeeping properties Status and last_modified.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	#region NursingPrescription
	/// <summary>
	/// NursingPrescription:接收器械护理处方表
	/// </summary>
	[DataContract]
	public class NursingPrescription
	{
        /// <summary>
        /// Each field backs exactly one property in the Model region, and nothing else in the class
        /// reads or writes it. The string.Empty initializers only apply to objects built with the
        /// constructor. DataContractSerializer skips constructors and field initializers when it
        /// deserializes, so a member missing from an incoming payload comes back as null or
        /// default(T), not string.Empty.
        /// </summary>
        private string _yhid = string.Empty;
        private string _cfid = string.Empty;
        private string _ckid = string.Empty;
        private string _grid = string.Empty;
        /// <summary>
        /// Both prescription times start at DefaultValue.DefaultValueForNullDate rather than being
        /// nullable. Code that needs to know whether a time was ever set must compare against that
        /// same constant.
        /// </summary>
        private DateTime _cfsj = DefaultValue.DefaultValueForNullDate;
        private DateTime _cfsj_xc = DefaultValue.DefaultValueForNullDate;
        private string _cfsd = string.Empty;
        private string _cflb = string.Empty;
        private string _cftm = string.Empty;
        private string _ldr = string.Empty;
        private string _ldrid = string.Empty;
        private string _zcr = string.Empty;
        private string _zcrid = string.Empty;
        private string _cyr = string.Empty;
        private string _cyrid = string.Empty;
        private string _zyh = string.Empty;
        private string _bfh = string.Empty;
        private string _bch = string.Empty;
        private string _bqdj = string.Empty;
        private string _hljb = string.Empty;
        private string _dqbq = string.Empty;
        private string _zlgc = string.Empty;
        /// <summary>
        /// The five measurement fields are decimal and start at
        /// DefaultValue.DefaultValueForDecimal. That constant, not any particular number, is what
        /// an unset reading looks like to callers.
        /// </summary>
        private decimal _tw = DefaultValue.DefaultValueForDecimal;
        private decimal _hx = DefaultValue.DefaultValueForDecimal;
        private decimal _xy1 = DefaultValue.DefaultValueForDecimal;
        private decimal _xy2 = DefaultValue.DefaultValueForDecimal;
        private decimal _mb = DefaultValue.DefaultValueForDecimal;
        private string _hlwt = string.Empty;
        private string _hlcs = string.Empty;
        private string _hlmb = string.Empty;
        private string _hlxg = string.Empty;
        private string _bcsm = string.Empty;
        private string _hszdp = string.Empty;
        private string _bzsm = string.Empty;
        private string _lrr = string.Empty;
        private string _lrrid = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// _zt is a byte, so Status can hold only 0 to 255. Assigning a wider integer to Status
        /// needs an explicit cast, which wraps silently in an unchecked context, for example
        /// (byte)300 gives 44.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Stamped only when a caller assigns last_modified; no setter in this class touches it, so
        /// it does not track edits to the other properties by itself.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// default constructor
		/// </summary>
		public NursingPrescription()
		{}
		#region Model
		/// <summary>
		/// Every property in this region is a plain pass-through, and the setter stores the value
		/// as given, including null. [DataMember] without a Name makes the property name the
		/// serialized member name. Renaming a property therefore changes the wire format and stops
		/// older payloads from populating it.
		/// </summary>
		[DataMember] public string UserId
		{
			set{ _yhid=value;}
			get{return _yhid;}
		}
		[DataMember] public string PrescriptionId
		{
			set{ _cfid=value;}
			get{return _cfid;}
		}
		[DataMember] public string CheckId
		{
			set{ _ckid=value;}
			get{return _ckid;}
		}
		[DataMember] public string GroupId
		{
			set{ _grid=value;}
			get{return _grid;}
		}
        [DataMember] public DateTime PrescriptionTime
        {
            set { _cfsj = value; }
            get { return _cfsj; }
        }
        /// <summary>
        /// PrescriptionContinueTime is stored apart from PrescriptionTime. Nothing here requires it
        /// to be set, or to fall after PrescriptionTime.
        /// </summary>
        [DataMember] public DateTime PrescriptionContinueTime
        {
            set { _cfsj_xc = value; }
            get { return _cfsj_xc; }
        }
		[DataMember] public string PrescriptionPeriod
		{
			set{ _cfsd=value;}
			get{return _cfsd;}
		}
		[DataMember] public string PrescriptionCategory
		{
			set{ _cflb=value;}
			get{return _cflb;}
		}
		[DataMember] public string PrescriptionTitle
		{
			set{ _cftm=value;}
			get{return _cftm;}
		}
		[DataMember] public string LeaderName
		{
			set{ _ldr=value;}
			get{return _ldr;}
		}
		/// <summary>
		/// ldrid, zcrid, cyrid and lrrid keep their field-style names, and these exact spellings
		/// are what the serializer writes and expects.
		/// </summary>
		[DataMember] public string ldrid
		{
			set{ _ldrid=value;}
			get{return _ldrid;}
		}
		[DataMember] public string ChiefName
		{
			set{ _zcr=value;}
			get{return _zcr;}
		}
		[DataMember] public string zcrid
		{
			set{ _zcrid=value;}
			get{return _zcrid;}
		}
		[DataMember] public string MemberName
		{
			set{ _cyr=value;}
			get{return _cyr;}
		}
		[DataMember] public string cyrid
		{
			set{ _cyrid=value;}
			get{return _cyrid;}
		}
		[DataMember] public string HospitalNumber
		{
			set{ _zyh=value;}
			get{return _zyh;}
		}
		/// <summary>
		/// WardNumber and BedNumber are free text with no format check, so numeric-looking values
		/// such as leading zeros are kept exactly as assigned.
		/// </summary>
		[DataMember] public string WardNumber
		{
			set{ _bfh=value;}
			get{return _bfh;}
		}
		[DataMember] public string BedNumber
		{
			set{ _bch=value;}
			get{return _bch;}
		}
		[DataMember] public string ConditionLevel
		{
			set{ _bqdj=value;}
			get{return _bqdj;}
		}
		[DataMember] public string NursingLevel
		{
			set{ _hljb=value;}
			get{return _hljb;}
		}
		[DataMember] public string CurrentWard
		{
			set{ _dqbq=value;}
			get{return _dqbq;}
		}
		[DataMember] public string TreatmentProcess
		{
			set{ _zlgc=value;}
			get{return _zlgc;}
		}
		/// <summary>
		/// The vital-sign properties return decimal with no unit handling or range check. Any
		/// decimal is accepted, including zero and negative values.
		/// </summary>
		[DataMember] public decimal Temperature
		{
			set{ _tw=value;}
			get{return _tw;}
		}
		[DataMember] public decimal Respiration
		{
			set{ _hx=value;}
			get{return _hx;}
		}
		/// <summary>
		/// BloodPressureHigh and BloodPressureLow are stored independently, and nothing enforces
		/// that the high value exceeds the low one.
		/// </summary>
		[DataMember] public decimal BloodPressureHigh
		{
			set{ _xy1=value;}
			get{return _xy1;}
		}
		[DataMember] public decimal BloodPressureLow
		{
			set{ _xy2=value;}
			get{return _xy2;}
		}
		[DataMember] public decimal Pulse
		{
			set{ _mb=value;}
			get{return _mb;}
		}
		[DataMember] public string NursingProblem
		{
			set{ _hlwt=value;}
			get{return _hlwt;}
		}
		[DataMember] public string NursingMeasure
		{
			set{ _hlcs=value;}
			get{return _hlcs;}
		}
		[DataMember] public string NursingGoal
		{
			set{ _hlmb=value;}
			get{return _hlmb;}
		}
		[DataMember] public string NursingEffect
		{
			set{ _hlxg=value;}
			get{return _hlxg;}
		}
		[DataMember] public string Supplement
		{
			set{ _bcsm=value;}
			get{return _bcsm;}
		}
		[DataMember] public string NurseSignature
		{
			set{ _hszdp=value;}
			get{return _hszdp;}
		}
		[DataMember] public string Remark
		{
			set{ _bzsm=value;}
			get{return _bzsm;}
		}
		[DataMember] public string RecorderName
		{
			set{ _lrr=value;}
			get{return _lrr;}
		}
		[DataMember] public string lrrid
		{
			set{ _lrrid=value;}
			get{return _lrrid;}
		}
		[DataMember] public string UnitId
		{
			set{ _dwid=value;}
			get{return _dwid;}
		}
		/// <summary>
		/// Status stores any byte it is given; no list of allowed codes is checked here.
		/// </summary>
		[DataMember] public byte Status
		{
			set{ _zt=value;}
			get{return _zt;}
		}
		/// <summary>
		/// The lower-case name makes last_modified the serialized member name, matching the field
		/// rather than the Pascal-case style of the other properties.
		/// </summary>
		[DataMember] public DateTime last_modified
		{
			set{ _last_modified=value;}
			get{return _last_modified;}
		}
		#endregion Model

	}
	#endregion

    /// <summary>
    /// A serializable plan built the same way as NursingPrescription: defaulted private fields
    /// exposed through pass-through [DataMember] properties. PlanId is its own key, alongside the
    /// shared UserId, CheckId, GroupId and UnitId. Unlike the other two classes, it also carries a
    /// stop flag with stop details.
    /// </summary>
    [DataContract]
    public class NursingPlan
    {
        /// <summary>
        /// String fields start empty and date fields start at DefaultValue.DefaultValueForNullDate.
        /// As with the other classes, deserialization bypasses these initializers.
        /// </summary>
        private string _yhid = string.Empty;
        private string _jhid = string.Empty;
        private string _ckid = string.Empty;
        private string _grid = string.Empty;
        private string _zdid = string.Empty;
        /// <summary>
        /// _jhrq and _jhrq_zz back PlanDate and PlanEndDate. They are set independently, so an end
        /// date earlier than the start date is stored without complaint.
        /// </summary>
        private DateTime _jhrq = DefaultValue.DefaultValueForNullDate;
        private string _jhr = string.Empty;
        private string _jhrid = string.Empty;
        private DateTime _jhrq_zz = DefaultValue.DefaultValueForNullDate;
        private string _hlwt = string.Empty;
        private string _hlmb = string.Empty;
        private string _hlcs = string.Empty;
        private string _hljb = string.Empty;
        private string _hlpj = string.Empty;
        /// <summary>
        /// The six _pgdj fields hold assessment results as strings. Any numeric comparison or
        /// arithmetic on them must parse them first, and empty strings must be handled.
        /// </summary>
        private string _bi_pgdj = string.Empty;
        private string _dd_pgdj = string.Empty;
        private string _yc_pgdj = string.Empty;
        private string _tt_pgdj = string.Empty;
        private string _vte_pgdj = string.Empty;
        private string _dg_pgdj = string.Empty;
        private string _bqdj = string.Empty;
        private string _zrhs = string.Empty;
        private string _zrhsid = string.Empty;
        private string _zkhs = string.Empty;
        private string _zkhsid = string.Empty;
        /// <summary>
        /// _ty is the only bool in these classes and starts false, so a new plan reads as not
        /// stopped. Changing it neither sets nor clears the related stop date, reason or doctor
        /// fields.
        /// </summary>
        private bool _ty = false;
        private DateTime _ty_rq = DefaultValue.DefaultValueForNullDate;
        private string _ty_yy = string.Empty;
        private string _ty_ys = string.Empty;
        private string _ty_ysid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
		/// default constructor
		/// </summary>
		public NursingPlan()
		{}
        #region Model
        /// <summary>
        /// The attribute sits on its own line here, but each property is still a plain
        /// pass-through. With no Order given on [DataMember], DataContractSerializer writes members
        /// in alphabetical order regardless of their order in this file.
        /// </summary>
        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        [DataMember]
        public string PlanId
        {
            set { _jhid = value; }
            get { return _jhid; }
        }
        [DataMember]
        public string CheckId
        {
            set { _ckid = value; }
            get { return _ckid; }
        }
        [DataMember]
        public string GroupId
        {
            set { _grid = value; }
            get { return _grid; }
        }
        /// <summary>
        /// CreatorId is backed by _zdid, a field separate from _jhrid, which backs the planner
        /// identifier.
        /// </summary>
        [DataMember]
        public string CreatorId
        {
            set { _zdid = value; }
            get { return _zdid; }
        }
        [DataMember]
        public DateTime PlanDate
        {
            set { _jhrq = value; }
            get { return _jhrq; }
        }
        [DataMember]
        public string PlannerName
        {
            set { _jhr = value; }
            get { return _jhr; }
        }
        [DataMember]
        public string jhrid
        {
            set { _jhrid = value; }
            get { return _jhrid; }
        }
        [DataMember]
        public DateTime PlanEndDate
        {
            set { _jhrq_zz = value; }
            get { return _jhrq_zz; }
        }
        [DataMember]
        public string NursingProblem
        {
            set { _hlwt = value; }
            get { return _hlwt; }
        }
        [DataMember]
        public string NursingGoal
        {
            set { _hlmb = value; }
            get { return _hlmb; }
        }
        [DataMember]
        public string NursingMeasure
        {
            set { _hlcs = value; }
            get { return _hlcs; }
        }
        [DataMember]
        public string NursingLevel
        {
            set { _hljb = value; }
            get { return _hljb; }
        }
        [DataMember]
        public string NursingEvaluation
        {
            set { _hlpj = value; }
            get { return _hlpj; }
        }
        [DataMember]
        public string BiAssessment
        {
            set { _bi_pgdj = value; }
            get { return _bi_pgdj; }
        }
        [DataMember]
        public string DdAssessment
        {
            set { _dd_pgdj = value; }
            get { return _dd_pgdj; }
        }
        [DataMember]
        public string YcAssessment
        {
            set { _yc_pgdj = value; }
            get { return _yc_pgdj; }
        }
        [DataMember]
        public string TtAssessment
        {
            set { _tt_pgdj = value; }
            get { return _tt_pgdj; }
        }
        [DataMember]
        public string VteAssessment
        {
            set { _vte_pgdj = value; }
            get { return _vte_pgdj; }
        }
        [DataMember]
        public string DgAssessment
        {
            set { _dg_pgdj = value; }
            get { return _dg_pgdj; }
        }
        [DataMember]
        public string ConditionLevel
        {
            set { _bqdj = value; }
            get { return _bqdj; }
        }
        /// <summary>
        /// TransferInName and TransferOutName each pair with an Id property. The name and the id
        /// are stored separately, and nothing keeps a pair consistent.
        /// </summary>
        [DataMember]
        public string TransferInName
        {
            set { _zrhs = value; }
            get { return _zrhs; }
        }
        [DataMember]
        public string TransferInId
        {
            set { _zrhsid = value; }
            get { return _zrhsid; }
        }
        [DataMember]
        public string TransferOutName
        {
            set { _zkhs = value; }
            get { return _zkhs; }
        }
        [DataMember]
        public string TransferOutId
        {
            set { _zkhsid = value; }
            get { return _zkhsid; }
        }
        /// <summary>
        /// Stopped, StopDate, StopReason, StopDoctorName and ty_ysid are five independent values.
        /// Callers must set them together to describe a stop, and clear them together if a plan
        /// resumes.
        /// </summary>
        [DataMember]
        public bool Stopped
        {
            set { _ty = value; }
            get { return _ty; }
        }
        [DataMember]
        public DateTime StopDate
        {
            set { _ty_rq = value; }
            get { return _ty_rq; }
        }
        [DataMember]
        public string StopReason
        {
            set { _ty_yy = value; }
            get { return _ty_yy; }
        }
        [DataMember]
        public string StopDoctorName
        {
            set { _ty_ys = value; }
            get { return _ty_ys; }
        }
        /// <summary>
        /// ty_ysid keeps its field-style name on the wire, like jhrid above.
        /// </summary>
        [DataMember]
        public string ty_ysid
        {
            set { _ty_ysid = value; }
            get { return _ty_ysid; }
        }
        /// <summary>
        /// Status is a byte starting at DefaultValue.DefaultValueForByte, and no allowed values are
        /// enforced.
        /// </summary>
        [DataMember]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }
        [DataMember]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// last_modified changes only when assigned, never as a side effect of the other setters.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model
    }

    /// <summary>
    /// A serializable nursing record entry following the same pattern, keyed by RecordId. It mixes
    /// decimal, int, string and DateTime members. Some measurements here use a different numeric
    /// type than the matching member in NursingPrescription, so mapping between the two needs
    /// explicit conversions.
    /// </summary>
    [DataContract]
    public class NursingRecord
    {
        /// <summary>
        /// Fields start at string.Empty or a DefaultValue constant. The int fields use
        /// DefaultValue.DefaultValueForInt, so an unset count is that constant rather than
        /// necessarily zero.
        /// </summary>
        private string _yhid = string.Empty;
        private string _hlid = string.Empty;
        private string _ckid = string.Empty;
        private string _grid = string.Empty;
        private string _ksmc = string.Empty;
        private string _ksid = string.Empty;
        private string _hlsd = string.Empty;
        /// <summary>
        /// _hlsj and _hlsj_xc back two separately stored times, NursingTime and
        /// NursingContinueTime, with no ordering rule between them.
        /// </summary>
        private DateTime _hlsj = DefaultValue.DefaultValueForNullDate;
        private DateTime _hlsj_xc = DefaultValue.DefaultValueForNullDate;
        private string _hlhs = string.Empty;
        private string _hlhsid = string.Empty;
        private string _zyh = string.Empty;
        private string _bfh = string.Empty;
        private string _bch = string.Empty;
        private string _yz = string.Empty;
        /// <summary>
        /// _yz2 is an int paired with the string _yz_dw, so the count and its unit travel as two
        /// values that must be read together.
        /// </summary>
        private int _yz2 = DefaultValue.DefaultValueForInt;
        private string _yz_dw = string.Empty;
        private string _sz = string.Empty;
        private string _bq = string.Empty;
        /// <summary>
        /// Temperature, pulse, blood pressure and oxygen saturation are decimal, but _tz_hx is an
        /// int. NursingPrescription stores its respiration as decimal, so copying across needs a
        /// cast that drops the fraction, for example (int)18.7m gives 18.
        /// </summary>
        private decimal _tz_tw = DefaultValue.DefaultValueForDecimal;
        private decimal _tz_mb = DefaultValue.DefaultValueForDecimal;
        private int _tz_hx = DefaultValue.DefaultValueForInt;
        private decimal _xy1 = DefaultValue.DefaultValueForDecimal;
        private decimal _xy2 = DefaultValue.DefaultValueForDecimal;
        private decimal _spo = DefaultValue.DefaultValueForDecimal;
        private string _qx = string.Empty;
        private string _smqk = string.Empty;
        /// <summary>
        /// _syds, _gscxsj and _ttpf are ints, so fractional values cannot be stored in them.
        /// </summary>
        private int _syds = DefaultValue.DefaultValueForInt;
        private string _gs = string.Empty;
        private int _gscxsj = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// _gsjxsj is a string while _gscxsj is an int. The two tube-related values back
        /// TubeRemovalTime and TubeInsertTime and cannot be compared or subtracted without parsing
        /// first.
        /// </summary>
        private string _gsjxsj = string.Empty;
        private decimal _gkkd = DefaultValue.DefaultValueForDecimal;
        private int _ttpf = DefaultValue.DefaultValueForInt;
        private string _tm = string.Empty;
        /// <summary>
        /// _tm_pmsj is the only date among the observation fields and shares the
        /// DefaultValue.DefaultValueForNullDate sentinel used for unset times.
        /// </summary>
        private DateTime _tm_pmsj = DefaultValue.DefaultValueForNullDate;
        private string _ys_xz = string.Empty;
        private string _ys_l = string.Empty;
        private string _zgss = string.Empty;
        private string _gg = string.Empty;
        private string _skqk = string.Empty;
        private string _hycx = string.Empty;
        private string _ydcx = string.Empty;
        private string _pq = string.Empty;
        private string _fz = string.Empty;
        private string _rf_rz = string.Empty;
        private string _rf_rfzt = string.Empty;
        private string _el = string.Empty;
        private string _el_liang = string.Empty;
        private string _hdqk = string.Empty;
        private string _jsqk = string.Empty;
        private string _hlzd = string.Empty;
        private string _hlxg = string.Empty;
        /// <summary>
        /// The eight _mrwy_ fields are all strings, including those exposed as MorseTotalScore and
        /// MorseSixItemScore. No total is computed from the item values here, so any sum must be
        /// parsed and added by the caller.
        /// </summary>
        private string _mrwy_pfjc = string.Empty;
        private string _mrwy_zsx = string.Empty;
        private string _mrwy_myts = string.Empty;
        private string _mrwy_axbr = string.Empty;
        private string _mrwy_cmrwy = string.Empty;
        private string _mrwy_wnpnznf = string.Empty;
        private string _mrwy_przszq = string.Empty;
        private string _mrwy_znsfzq = string.Empty;
        private string _bzsm = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
		/// default constructor
		/// </summary>
		public NursingRecord()
		{}
        #region Model
        /// <summary>
        /// Properties repeat the pass-through pattern. A null assigned through any string setter is
        /// stored and later returned as null.
        /// </summary>
        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        [DataMember]
        public string RecordId
        {
            set { _hlid = value; }
            get { return _hlid; }
        }
        [DataMember]
        public string CheckId
        {
            set { _ckid = value; }
            get { return _ckid; }
        }
        [DataMember]
        public string GroupId
        {
            set { _grid = value; }
            get { return _grid; }
        }
        [DataMember]
        public string DepartmentName
        {
            set { _ksmc = value; }
            get { return _ksmc; }
        }
        [DataMember]
        public string DepartmentId
        {
            set { _ksid = value; }
            get { return _ksid; }
        }
        [DataMember]
        public string NursingPeriod
        {
            set { _hlsd = value; }
            get { return _hlsd; }
        }
        /// <summary>
        /// NursingTime and NursingContinueTime serialize as separate DateTime members. Their Kind
        /// is whatever the caller assigned, since no conversion to local or UTC time happens here.
        /// </summary>
        [DataMember]
        public DateTime NursingTime
        {
            set { _hlsj = value; }
            get { return _hlsj; }
        }
        [DataMember]
        public DateTime NursingContinueTime
        {
            set { _hlsj_xc = value; }
            get { return _hlsj_xc; }
        }
        [DataMember]
        public string NurseName
        {
            set { _hlhs = value; }
            get { return _hlhs; }
        }
        [DataMember]
        public string NurseId
        {
            set { _hlhsid = value; }
            get { return _hlhsid; }
        }
        [DataMember]
        public string HospitalNumber
        {
            set { _zyh = value; }
            get { return _zyh; }
        }
        [DataMember]
        public string WardNumber
        {
            set { _bfh = value; }
            get { return _bfh; }
        }
        [DataMember]
        public string BedNumber
        {
            set { _bch = value; }
            get { return _bch; }
        }
        [DataMember]
        public string DoctorOrder
        {
            set { _yz = value; }
            get { return _yz; }
        }
        /// <summary>
        /// OrderCount is an int. Assigning it from a decimal source needs an explicit cast that
        /// truncates, for example (int)2.9m gives 2.
        /// </summary>
        [DataMember]
        public int OrderCount
        {
            set { _yz2 = value; }
            get { return _yz2; }
        }
        [DataMember]
        public string OrderUnit
        {
            set { _yz_dw = value; }
            get { return _yz_dw; }
        }
        [DataMember]
        public string Consciousness
        {
            set { _sz = value; }
            get { return _sz; }
        }
        [DataMember]
        public string Condition
        {
            set { _bq = value; }
            get { return _bq; }
        }
        [DataMember]
        public decimal BodyTemperature
        {
            set { _tz_tw = value; }
            get { return _tz_tw; }
        }
        [DataMember]
        public decimal Pulse
        {
            set { _tz_mb = value; }
            get { return _tz_mb; }
        }
        /// <summary>
        /// RespirationRate is an int, unlike the decimal Pulse and BodyTemperature beside it, so
        /// rates with a fraction cannot be recorded here.
        /// </summary>
        [DataMember]
        public int RespirationRate
        {
            set { _tz_hx = value; }
            get { return _tz_hx; }
        }
        [DataMember]
        public decimal BloodPressureHigh
        {
            set { _xy1 = value; }
            get { return _xy1; }
        }
        [DataMember]
        public decimal BloodPressureLow
        {
            set { _xy2 = value; }
            get { return _xy2; }
        }
        [DataMember]
        public decimal OxygenSaturation
        {
            set { _spo = value; }
            get { return _spo; }
        }
        [DataMember]
        public string Emotion
        {
            set { _qx = value; }
            get { return _qx; }
        }
        [DataMember]
        public string SleepState
        {
            set { _smqk = value; }
            get { return _smqk; }
        }
        [DataMember]
        public int DailyIntake
        {
            set { _syds = value; }
            get { return _syds; }
        }
        [DataMember]
        public string TubeState
        {
            set { _gs = value; }
            get { return _gs; }
        }
        /// <summary>
        /// TubeInsertTime returns an int while TubeRemovalTime returns a string. Code that handles
        /// both must treat them as different types.
        /// </summary>
        [DataMember]
        public int TubeInsertTime
        {
            set { _gscxsj = value; }
            get { return _gscxsj; }
        }
        [DataMember]
        public string TubeRemovalTime
        {
            set { _gsjxsj = value; }
            get { return _gsjxsj; }
        }
        [DataMember]
        public decimal BloodSugar
        {
            set { _gkkd = value; }
            get { return _gkkd; }
        }
        /// <summary>
        /// PressureScore stores any int, including negatives, with no scale check.
        /// </summary>
        [DataMember]
        public int PressureScore
        {
            set { _ttpf = value; }
            get { return _ttpf; }
        }
        [DataMember]
        public string Title
        {
            set { _tm = value; }
            get { return _tm; }
        }
        [DataMember]
        public DateTime TimeAssessment
        {
            set { _tm_pmsj = value; }
            get { return _tm_pmsj; }
        }
        [DataMember]
        public string ResponseCondition
        {
            set { _ys_xz = value; }
            get { return _ys_xz; }
        }
        [DataMember]
        public string ResponseLevel
        {
            set { _ys_l = value; }
            get { return _ys_l; }
        }
        [DataMember]
        public string Surgery
        {
            set { _zgss = value; }
            get { return _zgss; }
        }
        [DataMember]
        public string Note
        {
            set { _gg = value; }
            get { return _gg; }
        }
        [DataMember]
        public string SkinCondition
        {
            set { _skqk = value; }
            get { return _skqk; }
        }
        [DataMember]
        public string LabResult
        {
            set { _hycx = value; }
            get { return _hycx; }
        }
        [DataMember]
        public string MovementState
        {
            set { _ydcx = value; }
            get { return _ydcx; }
        }
        [DataMember]
        public string Wound
        {
            set { _pq = value; }
            get { return _pq; }
        }
        [DataMember]
        public string Complication
        {
            set { _fz = value; }
            get { return _fz; }
        }
        [DataMember]
        public string DrainageRecord
        {
            set { _rf_rz = value; }
            get { return _rf_rz; }
        }
        [DataMember]
        public string DrainageStatus
        {
            set { _rf_rfzt = value; }
            get { return _rf_rfzt; }
        }
        [DataMember]
        public string Drink
        {
            set { _el = value; }
            get { return _el; }
        }
        /// <summary>
        /// el_liang keeps its field-style name as both property name and serialized name, next to
        /// the Pascal-case Drink.
        /// </summary>
        [DataMember]
        public string el_liang
        {
            set { _el_liang = value; }
            get { return _el_liang; }
        }
        [DataMember]
        public string ActivityState
        {
            set { _hdqk = value; }
            get { return _hdqk; }
        }
        [DataMember]
        public string DietState
        {
            set { _jsqk = value; }
            get { return _jsqk; }
        }
        [DataMember]
        public string NursingDiagnosis
        {
            set { _hlzd = value; }
            get { return _hlzd; }
        }
        [DataMember]
        public string NursingEffect
        {
            set { _hlxg = value; }
            get { return _hlxg; }
        }
        [DataMember]
        public string MorseFallHistory
        {
            set { _mrwy_pfjc = value; }
            get { return _mrwy_pfjc; }
        }
        [DataMember]
        public string MorseSecondaryDiagnosis
        {
            set { _mrwy_zsx = value; }
            get { return _mrwy_zsx; }
        }
        /// <summary>
        /// mrwy_myts and mrwy_axbr keep field-style names, so these two Morse items serialize under
        /// different naming than the other six.
        /// </summary>
        [DataMember]
        public string mrwy_myts
        {
            set { _mrwy_myts = value; }
            get { return _mrwy_myts; }
        }
        [DataMember]
        public string mrwy_axbr
        {
            set { _mrwy_axbr = value; }
            get { return _mrwy_axbr; }
        }
        [DataMember]
        public string MorseGait
        {
            set { _mrwy_cmrwy = value; }
            get { return _mrwy_cmrwy; }
        }
        [DataMember]
        public string MorseMentalState
        {
            set { _mrwy_wnpnznf = value; }
            get { return _mrwy_wnpnznf; }
        }
        /// <summary>
        /// MorseTotalScore is stored as text and is never derived from the item properties here. It
        /// can disagree with them if callers do not keep it in step.
        /// </summary>
        [DataMember]
        public string MorseTotalScore
        {
            set { _mrwy_przszq = value; }
            get { return _mrwy_przszq; }
        }
        [DataMember]
        public string MorseSixItemScore
        {
            set { _mrwy_znsfzq = value; }
            get { return _mrwy_znsfzq; }
        }
        [DataMember]
        public string Remark
        {
            set { _bzsm = value; }
            get { return _bzsm; }
        }
        [DataMember]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// Status is a byte with any value accepted, matching the other two classes.
        /// </summary>
        [DataMember]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// last_modified is set only by callers. Serializers and other code that rely on it must
        /// assign it whenever the record changes.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model
    }
}
