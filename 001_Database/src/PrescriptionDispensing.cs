/*
 * Holds one flat record of identifiers, charge details, numeric values, free-text findings,
 * referral and follow-up fields as a serializable data contract. Each private field is exposed by
 * one [DataMember] get/set property, and those property names form the serialized member names.
 * Nothing is validated or derived: setters store values as given, null included, and related
 * fields are not kept in step. DataContractSerializer does not run the field initializers below,
 * so members missing from its input deserialize as null, false or zero rather than empty strings
 * or DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class PrescriptionDispensing
    {
        private string _yhid = string.Empty;
        private string _fsid = string.Empty;
        private string _grid = string.Empty;
        private string _ckid = string.Empty;
        private string _ycfid = string.Empty;
        private DateTime _sfrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _sfsd = string.Empty;
        private string _sffs = string.Empty;
        private bool _cksf = false;
        /// <summary>
        /// _tw is decimal, so a value such as 36.5 keeps its exact decimal digits instead of binary
        /// rounding; it starts at the shared DefaultValueForDecimal constant.
        /// </summary>
        private decimal _tw = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// _xy1 and _xy2 are separate ints with no check between them; nothing stops the first from
        /// being smaller than the second or either being negative.
        /// </summary>
        private int _xy1 = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _xy2 = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// _mb is a byte limited to 0 to 255; an int assigned through an unchecked cast wraps, for
        /// example (byte)300 becomes 44, while a checked cast throws OverflowException.
        /// </summary>
        private byte _mb = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _rt = string.Empty;
        private string _rz = string.Empty;
        private string _rfhz = string.Empty;
        private string _rf = string.Empty;
        private string _rf_ycqk = string.Empty;
        /// <summary>
        /// _gg is also a byte rather than a string like its neighbours, so it only holds values 0
        /// to 255.
        /// </summary>
        private byte _gg = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _zgfj = string.Empty;
        private string _zgfj_ycqk = string.Empty;
        private string _hysk = string.Empty;
        private string _fbsk = string.Empty;
        private string _gjsk = string.Empty;
        private string _skbzsm = string.Empty;
        /// <summary>
        /// The five _el fields are independent strings; filling one neither clears nor sets the
        /// others.
        /// </summary>
        private string _el = string.Empty;
        private string _el_s = string.Empty;
        private string _el_liang = string.Empty;
        private string _el_x = string.Empty;
        private string _el_ycqk = string.Empty;
        private string _db = string.Empty;
        private string _xb = string.Empty;
        private string _xlqk = string.Empty;
        private string _jkqk = string.Empty;
        private string _bqzd = string.Empty;
        private string _yszd = string.Empty;

        /// <summary>
        /// The _zz flag and the _zz_ detail fields are set separately, so Referred can be false
        /// while the reason, unit and department fields still hold text.
        /// </summary>
        private bool _zz = false;
        private string _zz_yy = string.Empty;
        private string _zz_jgmc = string.Empty;
        private string _zz_jgid = string.Empty;
        private string _zz_ksmc = string.Empty;
        private string _zz_ksid = string.Empty;
        private string _bzsm = string.Empty;

        private string _fsyyid = string.Empty;
        private string _fsyy = string.Empty;
        private string _fsys = string.Empty;
        private string _fsysid = string.Empty;
        /// <summary>
        /// _yyrq and _yyrq_xqi are not linked; assigning AppointmentDate leaves AppointmentWeekday
        /// as it was, so a caller changing one must update the other.
        /// </summary>
        private DateTime _yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _yyrq_xqi = string.Empty;
        private bool _ch42 = false;

        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;

        /// <summary>
        /// The class never sets _last_modified itself; it stays at the null-date constant until a
        /// caller assigns last_modified.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Serialized member names are these property names, ordered alphabetically by
        /// DataContractSerializer because no Order is given; renaming a property breaks
        /// compatibility with stored or exchanged data.
        /// </summary>
        [DataMember]
        public string UserId { get => _yhid; set => _yhid = value; }
        [DataMember]
        public string ChargeId { get => _fsid; set => _fsid = value; }
        [DataMember]
        public string RegistrationId { get => _grid; set => _grid = value; }
        [DataMember]
        public string WarehouseId { get => _ckid; set => _ckid = value; }
        [DataMember]
        public string PrescriptionId { get => _ycfid; set => _ycfid = value; }
        [DataMember]
        public DateTime ChargeDate { get => _sfrq; set => _sfrq = value; }
        [DataMember]
        public string ChargeShift { get => _sfsd; set => _sfsd = value; }
        [DataMember]
        public string ChargeMethod { get => _sffs; set => _sffs = value; }
        [DataMember]
        public bool IsChecked { get => _cksf; set => _cksf = value; }
        [DataMember]
        public decimal BodyTemperature { get => _tw; set => _tw = value; }
        [DataMember]
        public int SystolicPressure { get => _xy1; set => _xy1 = value; }
        [DataMember]
        public int DiastolicPressure { get => _xy2; set => _xy2 = value; }
        /// <summary>
        /// PulseRate returns the stored byte unchanged; a caller assigning from an int must cast,
        /// and that cast is where out-of-range values wrap or throw.
        /// </summary>
        [DataMember]
        public byte PulseRate { get => _mb; set => _mb = value; }
        [DataMember]
        public string RespiratoryRate { get => _rt; set => _rt = value; }
        [DataMember]
        public string HeartRhythm { get => _rz; set => _rz = value; }
        [DataMember]
        public string RefillSummary { get => _rfhz; set => _rfhz = value; }
        [DataMember]
        public string Refill { get => _rf; set => _rf = value; }
        [DataMember]
        public string RefillAbnormality { get => _rf_ycqk; set => _rf_ycqk = value; }
        [DataMember]
        public byte Specification { get => _gg; set => _gg = value; }
        [DataMember]
        public string SubjectiveNotes { get => _zgfj; set => _zgfj = value; }
        [DataMember]
        public string SubjectiveAbnormality { get => _zgfj_ycqk; set => _zgfj_ycqk = value; }
        [DataMember]
        public string BreathSounds { get => _hysk; set => _hysk = value; }
        [DataMember]
        public string AbdomenFindings { get => _fbsk; set => _fbsk = value; }
        [DataMember]
        public string BoneFindings { get => _gjsk; set => _gjsk = value; }
        [DataMember]
        public string ExamNote { get => _skbzsm; set => _skbzsm = value; }
        [DataMember]
        public string EarFindings { get => _el; set => _el = value; }
        [DataMember]
        public string LeftEarFindings { get => _el_s; set => _el_s = value; }
        /// <summary>
        /// el_liang, zz_jgid, zz_ksid and fsysid keep lowercase names, and those exact strings are
        /// the serialized member names.
        /// </summary>
        [DataMember]
        public string el_liang { get => _el_liang; set => _el_liang = value; }
        [DataMember]
        public string RightEarFindings { get => _el_x; set => _el_x = value; }
        [DataMember]
        public string EarAbnormality { get => _el_ycqk; set => _el_ycqk = value; }
        [DataMember]
        public string Dermatology { get => _db; set => _db = value; }
        [DataMember]
        public string ChestFindings { get => _xb; set => _xb = value; }
        [DataMember]
        public string PsychologicalState { get => _xlqk; set => _xlqk = value; }
        [DataMember]
        public string HealthCondition { get => _jkqk; set => _jkqk = value; }
        [DataMember]
        public string ClinicalDiagnosis { get => _bqzd; set => _bqzd = value; }
        [DataMember]
        public string PhysicianDiagnosis { get => _yszd; set => _yszd = value; }
        [DataMember]
        public bool Referred { get => _zz; set => _zz = value; }
        [DataMember]
        public string ReferralReason { get => _zz_yy; set => _zz_yy = value; }
        [DataMember]
        public string ReferralUnitName { get => _zz_jgmc; set => _zz_jgmc = value; }
        [DataMember]
        public string zz_jgid { get => _zz_jgid; set => _zz_jgid = value; }
        [DataMember]
        public string ReferralDepartmentName { get => _zz_ksmc; set => _zz_ksmc = value; }
        [DataMember]
        public string zz_ksid { get => _zz_ksid; set => _zz_ksid = value; }
        [DataMember]
        public string Remarks { get => _bzsm; set => _bzsm = value; }
        [DataMember]
        public string FollowUpReasonId { get => _fsyyid; set => _fsyyid = value; }
        [DataMember]
        public string FollowUpReason { get => _fsyy; set => _fsyy = value; }
        [DataMember]
        public string FollowUpDoctor { get => _fsys; set => _fsys = value; }
        [DataMember]
        public string fsysid { get => _fsysid; set => _fsysid = value; }
        [DataMember]
        public DateTime AppointmentDate { get => _yyrq; set => _yyrq = value; }
        [DataMember]
        public string AppointmentWeekday { get => _yyrq_xqi; set => _yyrq_xqi = value; }
        [DataMember]
        public bool IsMarkedForReview { get => _ch42; set => _ch42 = value; }
        [DataMember]
        public string UnitId { get => _dwid; set => _dwid = value; }
        /// <summary>
        /// Status is a raw byte with no enumeration or range check, so any value from 0 to 255 is
        /// stored as given.
        /// </summary>
        [DataMember]
        public byte Status { get => _zt; set => _zt = value; }
        [DataMember]
        public DateTime last_modified { get => _last_modified; set => _last_modified = value; }
    }
}
