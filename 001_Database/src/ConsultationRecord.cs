/*
 * Carries a flat record of strings, dates, flags and a status byte as a serializable data
 * contract. Each private field sits behind a get/set property marked [DataMember], so the property
 * names, not the field names, make up the serialized shape. The class holds no logic: every setter
 * stores what it is given, null included, and no member is derived from another. Starting values
 * are empty strings, false and the eroStandComm.DefaultValue constants, but DataContractSerializer
 * builds instances without running field initializers, so members absent from its input come back
 * as null, false or zero instead.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class ConsultationRecord
    {
        private string _yhid = string.Empty;
        private string _ycfid = string.Empty;
        /// <summary>
        /// On a freshly constructed object an unset date equals
        /// DefaultValue.DefaultValueForNullDate, which need not equal default(DateTime), so checks
        /// for no date should compare against that same constant.
        /// </summary>
        private DateTime _zdrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private bool _kfzl = false;

        /// <summary>
        /// The _kfzl_ fields that follow are independent of each other: setting the flag _kfzl_js
        /// does not fill _kfzl_jssj or the settler fields, so callers have to keep them consistent
        /// themselves.
        /// </summary>
        private string _kfzl_state = string.Empty;
        private DateTime _kfzl_kssj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _kfzl_zddwid = string.Empty;
        private string _kfzl_zddwmc = string.Empty;
        private string _kfzl_zdys = string.Empty;
        private string _kfzl_zdysid = string.Empty;
        private string _kfzl_zd_dyb = string.Empty;
        private string _kfzl_zd_dybid = string.Empty;
        private bool _kfzl_js = false;
        private DateTime _kfzl_jssj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _kfzl_jslx = string.Empty;
        private string _kfzl_jsr = string.Empty;
        private string _kfzl_jsrid = string.Empty;
        private string _kfzl_js_sm = string.Empty;
        private string _kfzl_bzsm = string.Empty;

        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;

        /// <summary>
        /// No setter in this class touches _last_modified; it changes only when a caller assigns
        /// last_modified.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// With no Name or Order on DataMember, DataContractSerializer writes each member under its
        /// property name in alphabetical order, so renaming a property changes the wire format.
        /// </summary>
        [DataMember]
        public string UserId { get => _yhid; set => _yhid = value; }
        [DataMember]
        public string PrescriptionId { get => _ycfid; set => _ycfid = value; }
        [DataMember]
        public DateTime CreatedDate { get => _zdrq; set => _zdrq = value; }
        [DataMember]
        public bool ConsultationRequested { get => _kfzl; set => _kfzl = value; }
        /// <summary>
        /// kfzl_state and kfzl_zd_dybid are serialized under exactly these lowercase names, and the
        /// other side must match them literally.
        /// </summary>
        [DataMember]
        public string kfzl_state { get => _kfzl_state; set => _kfzl_state = value; }
        [DataMember]
        public DateTime ConsultationStartTime { get => _kfzl_kssj; set => _kfzl_kssj = value; }
        [DataMember]
        public string ConsultationRequestUnitId { get => _kfzl_zddwid; set => _kfzl_zddwid = value; }
        [DataMember]
        public string ConsultationRequestUnitName { get => _kfzl_zddwmc; set => _kfzl_zddwmc = value; }
        [DataMember]
        public string ConsultationRequestDoctor { get => _kfzl_zdys; set => _kfzl_zdys = value; }
        [DataMember]
        public string ConsultationRequestDoctorId { get => _kfzl_zdysid; set => _kfzl_zdysid = value; }
        [DataMember]
        public string ConsultationPrintTemplate { get => _kfzl_zd_dyb; set => _kfzl_zd_dyb = value; }
        [DataMember]
        public string kfzl_zd_dybid { get => _kfzl_zd_dybid; set => _kfzl_zd_dybid = value; }
        [DataMember]
        public bool ConsultationSettled { get => _kfzl_js; set => _kfzl_js = value; }
        [DataMember]
        public DateTime ConsultationSettledTime { get => _kfzl_jssj; set => _kfzl_jssj = value; }
        [DataMember]
        public string ConsultationSettlementType { get => _kfzl_jslx; set => _kfzl_jslx = value; }
        [DataMember]
        public string ConsultationSettledBy { get => _kfzl_jsr; set => _kfzl_jsr = value; }
        [DataMember]
        public string ConsultationSettledById { get => _kfzl_jsrid; set => _kfzl_jsrid = value; }
        [DataMember]
        public string ConsultationSettlementNote { get => _kfzl_js_sm; set => _kfzl_js_sm = value; }
        [DataMember]
        public string ConsultationRemarks { get => _kfzl_bzsm; set => _kfzl_bzsm = value; }
        [DataMember]
        public string UnitId { get => _dwid; set => _dwid = value; }
        [DataMember]
        public byte Status { get => _zt; set => _zt = value; }
        [DataMember]
        public DateTime last_modified { get => _last_modified; set => _last_modified = value; }
    }
}
