/*
 * Holds one epidemic registration record as a serializable data contract. It covers the person and
 * phone number, the registration date, age and place, abnormal and contact markers, who registered
 * the record and where, the observation reason, and two lifecycle stages (management and its
 * release), plus a completion flag. Every property is a simple get and set over one private field
 * marked [DataMember], and no property updates another, so the stages stay consistent only if
 * callers set the related flags, dates and names together. Strings start empty, dates and bytes
 * start from eroStandComm defaults, and the three bools start false.
 */
using System;
using System.Runtime.Serialization;


namespace Database
{
	[DataContract]
	public class EpidemicRecord2{ 

        private string _yhid = string.Empty;
        private string _yqid = string.Empty;
        private string _grid = string.Empty;
        private string _lxdh = string.Empty;
        private DateTime _djrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// RegistrationAge is a byte, so ages above 255 cannot be stored and an int must be cast to
        /// assign it.
        /// </summary>
        private byte _djnl = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _mcyj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _ycq = string.Empty;
        /// <summary>
        /// RegistrationPlace (a string) and RegistrationPlaceCode (a byte) are kept in separate
        /// fields with no mapping between them; setting the code does not fill in the text.
        /// </summary>
        private string _djyz = string.Empty;
        private byte _djyz2 = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Abnormal and ContactLevel are bytes, not bools, so each can hold any value from 0 to
        /// 255; this class gives no meaning to particular values.
        /// </summary>
        private byte _yc = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _cc = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _djr = string.Empty;
        private string _djrid = string.Empty;
        private string _djjgmc = string.Empty;
        private string _djjgid = string.Empty;
        private string _yxjdyy = string.Empty;
        private string _yxjdyyid = string.Empty;
        private string _yxjdyy_wdyy = string.Empty;
        /// <summary>
        /// _gl, _gl_zz and _wcbj have no initializer, so they start false as the bool default;
        /// unlike the other fields, they take no value from eroStandComm.
        /// </summary>
        private bool _gl;
        /// <summary>
        /// ManagementDate keeps its default date when IsManaged is set to true; the two are
        /// separate fields, and the caller must set both.
        /// </summary>
        private DateTime _gl_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _gldw = string.Empty;
        private string _gldwid = string.Empty;
        private string _glys = string.Empty;
        private string _glysid = string.Empty;
        private bool _gl_zz;
        /// <summary>
        /// The release fields work the same way for IsReleased: setting it to true neither stamps
        /// ReleaseDate nor requires IsManaged to be true first.
        /// </summary>
        private DateTime _gl_zz_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _gl_zz_yy = string.Empty;
        private string _gl_zz_zzr = string.Empty;
        private string _gl_zz_zzrid = string.Empty;
        private bool _wcbj;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;



        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string RecordId
        {
            get { return _yqid; }
            set { _yqid = value; }
        }
        [DataMember]
        public string PersonId
        {
            get { return _grid; }
            set { _grid = value; }
        }
        [DataMember]
        public string PhoneNumber
        {
            get { return _lxdh; }
            set { _lxdh = value; }
        }
        [DataMember]
        public DateTime RegistrationDate
        {
            get { return _djrq; }
            set { _djrq = value; }
        }
        [DataMember]
        public byte RegistrationAge
        {
            get { return _djnl; }
            set { _djnl = value; }
        }
        [DataMember]
        public DateTime LastPeriodDate
        {
            get { return _mcyj; }
            set { _mcyj = value; }
        }
        [DataMember]
        public string EpidemicArea
        {
            get { return _ycq; }
            set { _ycq = value; }
        }
        [DataMember]
        public string RegistrationPlace
        {
            get { return _djyz; }
            set { _djyz = value; }
        }
        [DataMember]
        public byte RegistrationPlaceCode
        {
            get { return _djyz2; }
            set { _djyz2 = value; }
        }
        [DataMember]
        public byte Abnormal
        {
            get { return _yc; }
            set { _yc = value; }
        }
        [DataMember]
        public byte ContactLevel
        {
            get { return _cc; }
            set { _cc = value; }
        }
        [DataMember]
        public string Registrar
        {
            get { return _djr; }
            set { _djr = value; }
        }
        [DataMember]
        public string djrid
        {
            get { return _djrid; }
            set { _djrid = value; }
        }
        [DataMember]
        public string RegistrarOrgName
        {
            get { return _djjgmc; }
            set { _djjgmc = value; }
        }
        [DataMember]
        public string RegistrarOrgId
        {
            get { return _djjgid; }
            set { _djjgid = value; }
        }
        [DataMember]
        public string ObservationReason
        {
            get { return _yxjdyy; }
            set { _yxjdyy = value; }
        }
        [DataMember]
        public string ObservationReasonId
        {
            get { return _yxjdyyid; }
            set { _yxjdyyid = value; }
        }
        [DataMember]
        public string ObservationReasonOther
        {
            get { return _yxjdyy_wdyy; }
            set { _yxjdyy_wdyy = value; }
        }
        [DataMember]
        public bool IsManaged
        {
            get { return _gl; }
            set { _gl = value; }
        }
        [DataMember]
        public DateTime ManagementDate
        {
            get { return _gl_rq; }
            set { _gl_rq = value; }
        }
        [DataMember]
        public string ManagingUnit
        {
            get { return _gldw; }
            set { _gldw = value; }
        }
        [DataMember]
        public string gldwid
        {
            get { return _gldwid; }
            set { _gldwid = value; }
        }
        [DataMember]
        public string ManagingDoctor
        {
            get { return _glys; }
            set { _glys = value; }
        }
        [DataMember]
        public string glysid
        {
            get { return _glysid; }
            set { _glysid = value; }
        }
        [DataMember]
        public bool IsReleased
        {
            get { return _gl_zz; }
            set { _gl_zz = value; }
        }
        [DataMember]
        public DateTime ReleaseDate
        {
            get { return _gl_zz_rq; }
            set { _gl_zz_rq = value; }
        }
        [DataMember]
        public string ReleaseReason
        {
            get { return _gl_zz_yy; }
            set { _gl_zz_yy = value; }
        }
        [DataMember]
        public string ReleasedBy
        {
            get { return _gl_zz_zzr; }
            set { _gl_zz_zzr = value; }
        }
        /// <summary>
        /// gl_zz_zzrid, like djrid, gldwid and glysid, is serialized under its name as written, so
        /// renaming it changes the data contract.
        /// </summary>
        [DataMember]
        public string gl_zz_zzrid
        {
            get { return _gl_zz_zzrid; }
            set { _gl_zz_zzrid = value; }
        }
        /// <summary>
        /// IsCompleted is read and written on its own; nothing here sets it from the management or
        /// release state.
        /// </summary>
        [DataMember]
        public bool IsCompleted
        {
            get { return _wcbj; }
            set { _wcbj = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// No setter touches last_modified, so edits made through these properties leave it
        /// unchanged unless it is set explicitly.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        



	}
}
