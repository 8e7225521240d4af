/*
 * Holds one flat record of identifiers, request details, settlement details, contact fields and
 * referral flags as a serializable data contract. Each private field is wrapped by exactly one
 * [DataMember] get/set property, and those properties define what is serialized. The class does no
 * validation or derivation: setters store whatever they receive, null included, and related groups
 * such as the settlement fields are not kept consistent. Field initializers give empty strings,
 * false and the DefaultValue constants only on construction; DataContractSerializer skips them, so
 * members missing from its input arrive as null, false or zero.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class ReferralRecord2
    {
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _mkid = string.Empty;
        private string _jzkh = string.Empty;
        /// <summary>
        /// _patientid sits alongside _jzkh, _grid and _daid as four separate identifiers; none of
        /// them is derived from or checked against another.
        /// </summary>
        private string _patientid = string.Empty;
        private string _grid = string.Empty;
        private string _daid = string.Empty;
        private string _lxdh = string.Empty;

        private string _hyqk = string.Empty;
        private string _sq_ksmc = string.Empty;
        private string _sq_ksid = string.Empty;
        private string _sq_ys = string.Empty;
        private string _sq_ysid = string.Empty;
        private DateTime _sq_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _sq_yszd = string.Empty;
        private string _sq_wjqk = string.Empty;
        private string _sq_brly = string.Empty;
        /// <summary>
        /// _yjje is decimal, so an amount such as 1200.50 is kept exactly; it starts at
        /// DefaultValueForDecimal, and because nothing checks it, it can also be set negative.
        /// </summary>
        private decimal _yjje = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// _js and the _js_ fields below are independent: Settled can be true while SettlementDate
        /// still holds the null-date constant, so readers should check both.
        /// </summary>
        private bool _js = false;
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        private string _zyh = string.Empty;
        private string _js_ksmc = string.Empty;
        private string _js_ksid = string.Empty;
        private string _js_bcid = string.Empty;
        private string _js_bfh = string.Empty;
        private string _js_bch = string.Empty;
        /// <summary>
        /// _sq_rq and _js_rq both start at the null-date constant and are not ordered against each
        /// other, so the class accepts a settlement date earlier than the request date.
        /// </summary>
        private DateTime _js_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _js_jsys = string.Empty;
        private string _js_jsysid = string.Empty;
        private string _zffs = string.Empty;
        private string _lxr_xm = string.Empty;
        private string _lxr_gx = string.Empty;
        private string _lxr_lxdh = string.Empty;

        /// <summary>
        /// _zz and _zz_cy are two separate flags, so all four true/false combinations can be
        /// stored, including ReferredAtDischarge true with Referred false.
        /// </summary>
        private bool _zz = false;
        private bool _zz_cy = false;
        private DateTime _zz_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _zz_yy = string.Empty;
        private string _zz_ys = string.Empty;
        private string _zz_ysid = string.Empty;

        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;

        /// <summary>
        /// No setter here updates _last_modified; callers must assign last_modified themselves.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The property names, not the underscore field names, are the serialized member names,
        /// written alphabetically by DataContractSerializer; renaming one changes the contract.
        /// </summary>
        [DataMember]
        public string UserId { get => _yhid; set => _yhid = value; }
        [DataMember]
        public string RecordId { get => _sjid; set => _sjid = value; }
        [DataMember]
        public string ModuleId { get => _mkid; set => _mkid = value; }
        [DataMember]
        public string VisitCardNumber { get => _jzkh; set => _jzkh = value; }
        /// <summary>
        /// patientid, sq_ksid, sq_ysid, sq_brly, dybid, js_ksid, js_bcid, js_jsys, js_jsysid and
        /// zz_ysid keep lowercase names and are serialized exactly as spelled.
        /// </summary>
        [DataMember]
        public string patientid { get => _patientid; set => _patientid = value; }
        [DataMember]
        public string RegistrationId { get => _grid; set => _grid = value; }
        [DataMember]
        public string ArchiveId { get => _daid; set => _daid = value; }
        [DataMember]
        public string PhoneNumber { get => _lxdh; set => _lxdh = value; }
        [DataMember]
        public string MaritalStatus { get => _hyqk; set => _hyqk = value; }
        [DataMember]
        public string RequestDepartmentName { get => _sq_ksmc; set => _sq_ksmc = value; }
        [DataMember]
        public string sq_ksid { get => _sq_ksid; set => _sq_ksid = value; }
        [DataMember]
        public string RequestDoctor { get => _sq_ys; set => _sq_ys = value; }
        [DataMember]
        public string sq_ysid { get => _sq_ysid; set => _sq_ysid = value; }
        [DataMember]
        public DateTime RequestDate { get => _sq_rq; set => _sq_rq = value; }
        [DataMember]
        public string RequestDiagnosis { get => _sq_yszd; set => _sq_yszd = value; }
        [DataMember]
        public string RequestExamination { get => _sq_wjqk; set => _sq_wjqk = value; }
        [DataMember]
        public string sq_brly { get => _sq_brly; set => _sq_brly = value; }
        [DataMember]
        public decimal ExpectedAmount { get => _yjje; set => _yjje = value; }
        [DataMember]
        public bool Settled { get => _js; set => _js = value; }
        [DataMember]
        public string PrintTemplate { get => _dyb; set => _dyb = value; }
        [DataMember]
        public string dybid { get => _dybid; set => _dybid = value; }
        [DataMember]
        public string HospitalNumber { get => _zyh; set => _zyh = value; }
        [DataMember]
        public string SettlementDepartmentName { get => _js_ksmc; set => _js_ksmc = value; }
        [DataMember]
        public string js_ksid { get => _js_ksid; set => _js_ksid = value; }
        [DataMember]
        public string js_bcid { get => _js_bcid; set => _js_bcid = value; }
        [DataMember]
        public string SettlementWardNumber { get => _js_bfh; set => _js_bfh = value; }
        [DataMember]
        public string SettlementBedNumber { get => _js_bch; set => _js_bch = value; }
        [DataMember]
        public DateTime SettlementDate { get => _js_rq; set => _js_rq = value; }
        [DataMember]
        public string js_jsys { get => _js_jsys; set => _js_jsys = value; }
        [DataMember]
        public string js_jsysid { get => _js_jsysid; set => _js_jsysid = value; }
        [DataMember]
        public string PaymentMethod { get => _zffs; set => _zffs = value; }
        [DataMember]
        public string ContactName { get => _lxr_xm; set => _lxr_xm = value; }
        [DataMember]
        public string ContactRelation { get => _lxr_gx; set => _lxr_gx = value; }
        [DataMember]
        public string ContactPhoneNumber { get => _lxr_lxdh; set => _lxr_lxdh = value; }
        [DataMember]
        public bool Referred { get => _zz; set => _zz = value; }
        [DataMember]
        public bool ReferredAtDischarge { get => _zz_cy; set => _zz_cy = value; }
        [DataMember]
        public DateTime ReferralDate { get => _zz_rq; set => _zz_rq = value; }
        [DataMember]
        public string ReferralReason { get => _zz_yy; set => _zz_yy = value; }
        [DataMember]
        public string ReferringDoctor { get => _zz_ys; set => _zz_ys = value; }
        [DataMember]
        public string zz_ysid { get => _zz_ysid; set => _zz_ysid = value; }
        [DataMember]
        public string UnitId { get => _dwid; set => _dwid = value; }
        /// <summary>
        /// Status is a byte, so it holds 0 to 255, and an unchecked cast from a larger int wraps;
        /// for example, 256 becomes 0.
        /// </summary>
        [DataMember]
        public byte Status { get => _zt; set => _zt = value; }
        [DataMember]
        public DateTime last_modified { get => _last_modified; set => _last_modified = value; }
    }
}
