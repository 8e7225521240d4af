/*
 * Holds one sj_lasc_sfdj record as a flat data contract of 34 private fields. Each field is
 * initialized to an empty string, the shared null-date sentinel or the byte default, and exposed
 * through one DataMember property that reads and writes it directly. No property validates,
 * converts or links values, so related pairs such as ExamInstitutionName and ExamInstitutionId can
 * disagree unless the caller keeps them in step. The property names are the member names that
 * appear when the record is serialized.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No DataMember sets Order, so the serializer sorts members alphabetically. Declaration order
    /// here, such as OtherRemark sitting between SecondDate and SecondMethod, has no effect on
    /// output.
    /// </summary>
    [DataContract]
    public class sj_lasc_sfdj
    {
        private string _yhid = string.Empty;
        private string _sfid = string.Empty;
        private string _djid = string.Empty;
        /// <summary>
        /// Six DateTime fields, from _sfrq through _last_modified, start at
        /// DefaultValue.DefaultValueForNullDate. A date left unset keeps that sentinel, so a check
        /// for an unset date compares against it.
        /// </summary>
        private DateTime _sfrq = DefaultValue.DefaultValueForNullDate;
        private string _sfr = string.Empty;
        private string _sfrid = string.Empty;
        private string _sfjgid = string.Empty;
        private string _sfjgmc = string.Empty;
        private string _sffs = string.Empty;
        private string _sfqk = string.Empty;
        private string _rxa_bljc = string.Empty;
        private string _rxa_bljcjgmc = string.Empty;
        /// <summary>
        /// _rxa_bljgjgid backs ExamInstitutionId, and _rxa_bljcjgmc above it backs
        /// ExamInstitutionName. The two are assigned independently.
        /// </summary>
        private string _rxa_bljgjgid = string.Empty;
        private string _rxa_blzdr = string.Empty;
        private string _rxa_blzdrid = string.Empty;
        private DateTime _rxa_bljcrq = DefaultValue.DefaultValueForNullDate;
        private string _rxa_jszl = string.Empty;
        private string _rxa_jszl_ff = string.Empty;
        private string _rxa_jszl_dwmc = string.Empty;
        private DateTime _rxa_jszl_rq = DefaultValue.DefaultValueForNullDate;
        private string _rxa_jszl_bz = string.Empty;
        private string _gja_jszl = string.Empty;
        private string _gja_jszl_dwmc = string.Empty;
        private DateTime _gja_jszl_rq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _qtzl_jszl_bz backs OtherRemark, though it is declared among the _gja_ fields; field
        /// position has no effect on the contract.
        /// </summary>
        private string _qtzl_jszl_bz = string.Empty;
        private string _gja_jszl_ff = string.Empty;
        private string _gja_jszl_bz = string.Empty;
        private string _qtzl_sfqk = string.Empty;
        private string _qtzl_jszl = string.Empty;
        private string _sfbz = string.Empty;
        private DateTime _xcsfrq = DefaultValue.DefaultValueForNullDate;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// DataContractSerializer rebuilds instances without calling this constructor or running
        /// the initializers. Members absent from a payload come back as null strings,
        /// DateTime.MinValue dates and a zero State, not the sentinels above.
        /// </summary>
        public sj_lasc_sfdj() {}

        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string ChargeId
        {
            get { return _sfid; }
            set { _sfid = value; }
        }

        [DataMember]
        public string RegisterId
        {
            get { return _djid; }
            set { _djid = value; }
        }

        [DataMember]
        public DateTime ChargeDate
        {
            get { return _sfrq; }
            set { _sfrq = value; }
        }

        [DataMember]
        public string ChargerName
        {
            get { return _sfr; }
            set { _sfr = value; }
        }

        /// <summary>
        /// sfrid keeps a lower-case property name, and that exact name becomes its serialized
        /// member name.
        /// </summary>
        [DataMember]
        public string sfrid
        {
            get { return _sfrid; }
            set { _sfrid = value; }
        }

        [DataMember]
        public string ChargeInstitutionId
        {
            get { return _sfjgid; }
            set { _sfjgid = value; }
        }

        [DataMember]
        public string ChargeInstitutionName
        {
            get { return _sfjgmc; }
            set { _sfjgmc = value; }
        }

        [DataMember]
        public string ChargeMethod
        {
            get { return _sffs; }
            set { _sffs = value; }
        }

        [DataMember]
        public string ChargeStatus
        {
            get { return _sfqk; }
            set { _sfqk = value; }
        }

        [DataMember]
        public string ExamCode
        {
            get { return _rxa_bljc; }
            set { _rxa_bljc = value; }
        }

        [DataMember]
        public string ExamInstitutionName
        {
            get { return _rxa_bljcjgmc; }
            set { _rxa_bljcjgmc = value; }
        }

        [DataMember]
        public string ExamInstitutionId
        {
            get { return _rxa_bljgjgid; }
            set { _rxa_bljgjgid = value; }
        }

        [DataMember]
        public string ExamRecorderName
        {
            get { return _rxa_blzdr; }
            set { _rxa_blzdr = value; }
        }

        /// <summary>
        /// rxa_blzdrid is named like its backing field rather than in the style of the neighbouring
        /// properties. Its name is still part of the contract, so renaming it breaks existing
        /// payloads.
        /// </summary>
        [DataMember]
        public string rxa_blzdrid
        {
            get { return _rxa_blzdrid; }
            set { _rxa_blzdrid = value; }
        }

        [DataMember]
        public DateTime ExamDate
        {
            get { return _rxa_bljcrq; }
            set { _rxa_bljcrq = value; }
        }

        [DataMember]
        public string ReferralCode
        {
            get { return _rxa_jszl; }
            set { _rxa_jszl = value; }
        }

        [DataMember]
        public string ReferralMethod
        {
            get { return _rxa_jszl_ff; }
            set { _rxa_jszl_ff = value; }
        }

        [DataMember]
        public string ReferralUnitName
        {
            get { return _rxa_jszl_dwmc; }
            set { _rxa_jszl_dwmc = value; }
        }

        /// <summary>
        /// ReferralDate is stored as given; nothing compares it with ExamDate or ChargeDate, so any
        /// ordering of these dates is accepted.
        /// </summary>
        [DataMember]
        public DateTime ReferralDate
        {
            get { return _rxa_jszl_rq; }
            set { _rxa_jszl_rq = value; }
        }

        [DataMember]
        public string ReferralRemark
        {
            get { return _rxa_jszl_bz; }
            set { _rxa_jszl_bz = value; }
        }

        [DataMember]
        public string SecondCode
        {
            get { return _gja_jszl; }
            set { _gja_jszl = value; }
        }

        [DataMember]
        public string SecondUnitName
        {
            get { return _gja_jszl_dwmc; }
            set { _gja_jszl_dwmc = value; }
        }

        [DataMember]
        public DateTime SecondDate
        {
            get { return _gja_jszl_rq; }
            set { _gja_jszl_rq = value; }
        }

        [DataMember]
        public string OtherRemark
        {
            get { return _qtzl_jszl_bz; }
            set { _qtzl_jszl_bz = value; }
        }

        [DataMember]
        public string SecondMethod
        {
            get { return _gja_jszl_ff; }
            set { _gja_jszl_ff = value; }
        }

        [DataMember]
        public string SecondRemark
        {
            get { return _gja_jszl_bz; }
            set { _gja_jszl_bz = value; }
        }

        /// <summary>
        /// OtherStatus, OtherCode and OtherRemark are separate members with no shared rule; setting
        /// one does not fill or clear the others.
        /// </summary>
        [DataMember]
        public string OtherStatus
        {
            get { return _qtzl_sfqk; }
            set { _qtzl_sfqk = value; }
        }

        [DataMember]
        public string OtherCode
        {
            get { return _qtzl_jszl; }
            set { _qtzl_jszl = value; }
        }

        [DataMember]
        public string ChargeRemark
        {
            get { return _sfbz; }
            set { _sfbz = value; }
        }

        /// <summary>
        /// NextChargeDate is a plain stored value. Nothing derives it from ChargeDate, so the
        /// caller must compute and assign it.
        /// </summary>
        [DataMember]
        public DateTime NextChargeDate
        {
            get { return _xcsfrq; }
            set { _xcsfrq = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// State is an unchecked byte, so any value from 0 to 255 round-trips unchanged.
        /// </summary>
        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// last_modified is not touched when other properties change; only an explicit assignment
        /// updates it.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
