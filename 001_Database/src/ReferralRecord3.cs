/*
 * Carries one referral entry as a data contract serialized under the name ReferralRecord. It
 * groups the referral-out side (source unit, doctor, date, reason, history), the receiving side, a
 * consultation block, a cancellation block, and create and delete audit values. Every [DataMember]
 * property reads and writes exactly one field with no checks. Each stage's flag, date, doctor and
 * doctor id are separate fields, so the class enforces no order between referral, receipt,
 * consultation and cancellation, and callers set every field of a stage themselves.
 */
namespace Database
{
    using eroStandComm;
    using System;
    using System.Runtime.Serialization;

    /// <summary>
    /// Name fixes the contract name at ReferralRecord, so the class name can change without
    /// changing serialized data, but this string cannot.
    /// </summary>
    [DataContract(Name = "ReferralRecord")]
    public class ReferralRecord3
    {
        /// <summary>
        /// _hz and _zf are set to false explicitly and _jz is not, but all three start false. A
        /// deserialized object missing any of them also holds false.
        /// </summary>
        private bool _hz = false;
        private string _hzys = string.Empty;
        /// <summary>
        /// The doctor-id fields _hzys_ryid, _zfys_ryid and _jzys_ryid are exposed through
        /// properties with the same lower-case names, which are also their serialized member names.
        /// </summary>
        private string _hzys_ryid = string.Empty;
        private string _hzys_lxdh = string.Empty;
        /// <summary>
        /// Dates start at DefaultValue.DefaultValueForNullDate, so an unset consult, cancel,
        /// receipt, referral-out, create or delete date holds that constant rather than a null.
        /// </summary>
        private DateTime _hzrq = DefaultValue.DefaultValueForNullDate;
        private string _hz_zdjg = string.Empty;
        private string _hz_jcjg = string.Empty;
        private string _hz_zlfa = string.Empty;
        private string _hz_zrdw = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private byte _nl = DefaultValue.DefaultValueForByte;
        private string _zfdw = string.Empty;
        private bool _zf = false;
        private DateTime _zfrq = DefaultValue.DefaultValueForNullDate;
        private string _zfys = string.Empty;
        private string _zfys_ryid = string.Empty;
        private string _zfyy = string.Empty;
        /// <summary>
        /// Status is a raw byte kept apart from the three flags; setting IsCancelled, IsReceived or
        /// IsConsulted leaves it unchanged.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _zzid = string.Empty;
        private DateTime _jzrq = DefaultValue.DefaultValueForNullDate;
        private bool _jz;
        private string _jzys = string.Empty;
        private string _jzys_ryid = string.Empty;
        private string _zcys_lxdh = string.Empty;
        private string _zrksmc = string.Empty;
        private DateTime _zcrq = DefaultValue.DefaultValueForNullDate;
        private string _cbyx = string.Empty;
        private string _zcyy = string.Empty;
        private string _zljg = string.Empty;
        private string _jws = string.Empty;
        private string _zcdwid = string.Empty;
        private string _zcdwmc = string.Empty;
        private string _zcys = string.Empty;
        private string _zrdwid = string.Empty;
        private string _zrdwmc = string.Empty;
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        private string _grid = string.Empty;
        private string _bah = string.Empty;

        /// <summary>
        /// IsConsulted does not stamp ConsultDate or fill the other consult fields, and a set date
        /// does not imply the flag either, so readers should not assume the two agree.
        /// </summary>
        [DataMember]
        public bool IsConsulted
        {
            get
            {
                return this._hz;
            }
            set
            {
                this._hz = value;
            }
        }

        /// <summary>
        /// Consult doctor name, id and phone are three separate strings, and no format is enforced
        /// on the phone.
        /// </summary>
        [DataMember]
        public string ConsultDoctor
        {
            get
            {
                return this._hzys;
            }
            set
            {
                this._hzys = value;
            }
        }

        [DataMember]
        public string hzys_ryid
        {
            get
            {
                return this._hzys_ryid;
            }
            set
            {
                this._hzys_ryid = value;
            }
        }

        [DataMember]
        public string ConsultDoctorPhone
        {
            get
            {
                return this._hzys_lxdh;
            }
            set
            {
                this._hzys_lxdh = value;
            }
        }

        [DataMember]
        public DateTime ConsultDate
        {
            get
            {
                return this._hzrq;
            }
            set
            {
                this._hzrq = value;
            }
        }

        [DataMember]
        public string ConsultDiagnosis
        {
            get
            {
                return this._hz_zdjg;
            }
            set
            {
                this._hz_zdjg = value;
            }
        }

        [DataMember]
        public string ConsultExamResult
        {
            get
            {
                return this._hz_jcjg;
            }
            set
            {
                this._hz_jcjg = value;
            }
        }

        [DataMember]
        public string ConsultTreatmentPlan
        {
            get
            {
                return this._hz_zlfa;
            }
            set
            {
                this._hz_zlfa = value;
            }
        }
        /// <summary>
        /// ConsultTargetUnit is free text, unlike the target and source units below, which keep an
        /// id and a name.
        /// </summary>
        [DataMember]
        public string ConsultTargetUnit
        {
            get
            {
                return this._hz_zrdw;
            }
            set
            {
                this._hz_zrdw = value;
            }
        }

        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return this._last_modified;
            }
            set
            {
                this._last_modified = value;
            }
        }

        /// <summary>
        /// Age is a byte, so it ranges from 0 to 255, and it is stored rather than worked out from
        /// any date here.
        /// </summary>
        [DataMember]
        public byte Age
        {
            get
            {
                return this._nl;
            }
            set
            {
                this._nl = value;
            }
        }

        /// <summary>
        /// CancelUnit, IsCancelled, CancelDate, CancelDoctor, zfys_ryid and CancelReason form the
        /// cancellation block. Each is set on its own, so cancelling means filling them one by one.
        /// </summary>
        [DataMember]
        public string CancelUnit
        {
            get
            {
                return this._zfdw;
            }
            set
            {
                this._zfdw = value;
            }
        }

        [DataMember]
        public bool IsCancelled
        {
            get
            {
                return this._zf;
            }
            set
            {
                this._zf = value;
            }
        }

        [DataMember]
        public DateTime CancelDate
        {
            get
            {
                return this._zfrq;
            }
            set
            {
                this._zfrq = value;
            }
        }

        [DataMember]
        public string CancelDoctor
        {
            get
            {
                return this._zfys;
            }
            set
            {
                this._zfys = value;
            }
        }

        /// <summary>
        /// zfys_ryid keeps its field-style name as both the property name and the serialized member
        /// name, so respelling it changes the wire format.
        /// </summary>
        [DataMember]
        public string zfys_ryid
        {
            get
            {
                return this._zfys_ryid;
            }
            set
            {
                this._zfys_ryid = value;
            }
        }

        [DataMember]
        public string CancelReason
        {
            get
            {
                return this._zfyy;
            }
            set
            {
                this._zfyy = value;
            }
        }

        [DataMember]
        public byte Status
        {
            get
            {
                return this._zt;
            }
            set
            {
                this._zt = value;
            }
        }

        /// <summary>
        /// ReferralId is a plain string; no uniqueness or format is checked here.
        /// </summary>
        [DataMember]
        public string ReferralId
        {
            get
            {
                return this._zzid;
            }
            set
            {
                this._zzid = value;
            }
        }

        [DataMember]
        public DateTime ReceivedDate
        {
            get
            {
                return this._jzrq;
            }
            set
            {
                this._jzrq = value;
            }
        }

        /// <summary>
        /// IsReceived is independent of ReceivedDate, ReceivingDoctor and jzys_ryid; setting one
        /// does not set the others.
        /// </summary>
        [DataMember]
        public bool IsReceived
        {
            get
            {
                return this._jz;
            }
            set
            {
                this._jz = value;
            }
        }

        [DataMember]
        public string ReceivingDoctor
        {
            get
            {
                return this._jzys;
            }
            set
            {
                this._jzys = value;
            }
        }

        [DataMember]
        public string jzys_ryid
        {
            get
            {
                return this._jzys_ryid;
            }
            set
            {
                this._jzys_ryid = value;
            }
        }

        /// <summary>
        /// SourceDoctorPhone is a free string with no format check, kept apart from SourceDoctor
        /// further down.
        /// </summary>
        [DataMember]
        public string SourceDoctorPhone
        {
            get
            {
                return this._zcys_lxdh;
            }
            set
            {
                this._zcys_lxdh = value;
            }
        }

        [DataMember]
        public string TargetDepartmentName
        {
            get
            {
                return this._zrksmc;
            }
            set
            {
                this._zrksmc = value;
            }
        }

        /// <summary>
        /// ReferralOutDate is stored as given and is not compared with ReceivedDate, so the two
        /// dates can be in any order.
        /// </summary>
        [DataMember]
        public DateTime ReferralOutDate
        {
            get
            {
                return this._zcrq;
            }
            set
            {
                this._zcrq = value;
            }
        }

        /// <summary>
        /// InsuranceCategory, ReferralReason, TreatmentInstitution and MedicalHistory are free text
        /// with no length limit or format here.
        /// </summary>
        [DataMember]
        public string InsuranceCategory
        {
            get
            {
                return this._cbyx;
            }
            set
            {
                this._cbyx = value;
            }
        }

        [DataMember]
        public string ReferralReason
        {
            get
            {
                return this._zcyy;
            }
            set
            {
                this._zcyy = value;
            }
        }

        [DataMember]
        public string TreatmentInstitution
        {
            get
            {
                return this._zljg;
            }
            set
            {
                this._zljg = value;
            }
        }

        [DataMember]
        public string MedicalHistory
        {
            get
            {
                return this._jws;
            }
            set
            {
                this._jws = value;
            }
        }

        /// <summary>
        /// Source and target units each keep an id and a name in separate fields, and nothing keeps
        /// a name in step with its id.
        /// </summary>
        [DataMember]
        public string SourceUnitId
        {
            get
            {
                return this._zcdwid;
            }
            set
            {
                this._zcdwid = value;
            }
        }

        [DataMember]
        public string SourceUnitName
        {
            get
            {
                return this._zcdwmc;
            }
            set
            {
                this._zcdwmc = value;
            }
        }

        [DataMember]
        public string SourceDoctor
        {
            get
            {
                return this._zcys;
            }
            set
            {
                this._zcys = value;
            }
        }

        [DataMember]
        public string TargetUnitId
        {
            get
            {
                return this._zrdwid;
            }
            set
            {
                this._zrdwid = value;
            }
        }

        [DataMember]
        public string TargetUnitName
        {
            get
            {
                return this._zrdwmc;
            }
            set
            {
                this._zrdwmc = value;
            }
        }

        /// <summary>
        /// Create and delete each keep a date, an operator id and an operator name. No setter
        /// touches another field, so recording a delete means setting all three.
        /// </summary>
        [DataMember]
        public DateTime CreatedDate
        {
            get
            {
                return this._cjrq;
            }
            set
            {
                this._cjrq = value;
            }
        }

        [DataMember]
        public string CreatedById
        {
            get
            {
                return this._cjczyid;
            }
            set
            {
                this._cjczyid = value;
            }
        }

        [DataMember]
        public string CreatedByName
        {
            get
            {
                return this._cjczyxm;
            }
            set
            {
                this._cjczyxm = value;
            }
        }

        /// <summary>
        /// DeletedDate only records the delete time; the object stays usable and serializable, and
        /// Status does not change with it.
        /// </summary>
        [DataMember]
        public DateTime DeletedDate
        {
            get
            {
                return this._scrq;
            }
            set
            {
                this._scrq = value;
            }
        }

        [DataMember]
        public string DeletedById
        {
            get
            {
                return this._scczyid;
            }
            set
            {
                this._scczyid = value;
            }
        }

        [DataMember]
        public string DeletedByName
        {
            get
            {
                return this._scczyxm;
            }
            set
            {
                this._scczyxm = value;
            }
        }

        /// <summary>
        /// PersonId has the same name as on ElderlyAssessmentRecord and PhysicalExamRecord3 but is
        /// a separate value, and nothing here links a referral to those records.
        /// </summary>
        [DataMember]
        public string PersonId
        {
            get
            {
                return this._grid;
            }
            set
            {
                this._grid = value;
            }
        }

        /// <summary>
        /// FileNumber here backs _bah, while on PhysicalExamRecord3 the same property name backs
        /// _dabh; the serialized member name is FileNumber in both.
        /// </summary>
        [DataMember]
        public string FileNumber
        {
            get
            {
                return this._bah;
            }
            set
            {
                this._bah = value;
            }
        }
    }
}
