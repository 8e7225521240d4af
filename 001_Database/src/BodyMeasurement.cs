/*
 * Holds one set of body measurements and related notes as a serializable data contract. Each
 * public property reads and writes one private field and does no other work. Every property
 * carries [DataMember], so a data contract serializer writes and reads the whole set under the
 * property names as written. Identifier and text fields start as empty strings, and numeric and
 * date fields start from shared defaults in eroStandComm.DefaultValue, so a new instance needs no
 * setup before it is filled or sent.
 */
using System;
using System.Runtime.Serialization;


namespace Database
{
	/// <summary>
	/// Because the class is marked [DataContract], only members with [DataMember] take part in
	/// serialization, so a new field that has no attributed property is never sent.
	/// </summary>
	[DataContract]
	public class BodyMeasurement{ 

        /// <summary>
        /// Strings start empty, not null, so a property read on a freshly built object never gives
        /// null; the setters do no check, so null can still be stored later.
        /// </summary>
        private string _yhid = string.Empty;
        private string _clid = string.Empty;
        private string _ghid = string.Empty;
        private string _ycfid = string.Empty;
        private string _datatype = string.Empty;
        /// <summary>
        /// When DataContractSerializer reads an object it skips constructors and field
        /// initializers, so a member missing from the input ends up as the type's default
        /// (DateTime.MinValue, 0 or null) rather than these eroStandComm values.
        /// </summary>
        private DateTime _clrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private decimal _tgjc_sc = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _tgjc_tz = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// BodyMassIndex is stored as given and is not worked out from Height and Weight; nothing
        /// here links the three, so a caller that changes either input has to set this value again.
        /// </summary>
        private decimal _tgjc_bmi = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _tgjc_tzzz = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _tgjc_mbtz = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _tgjc_xy1 = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _tgjc_xy2 = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private int _tgjc_xl = eroStandComm.DefaultValue.DefaultValueForInt;
        private decimal _tgjc_tw = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _tgjc_fz = string.Empty;
        private string _tgjc_fz_sm = string.Empty;
        private decimal _tgjc_gg = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _tgjc_fw = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _tgjc_tx = string.Empty;
        private string _tgjc_td = string.Empty;
        private string _clyy = string.Empty;
        private string _clyyid = string.Empty;
        private string _clys = string.Empty;
        private string _clysid = string.Empty;
        /// <summary>
        /// Status is a byte, so it holds only 0 to 255 and an int must be cast to assign it; for
        /// example, (byte)300 wraps to 44 in an unchecked context.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;



        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string ProcessId
        {
            get { return _clid; }
            set { _clid = value; }
        }
        [DataMember]
        public string RegistrationId
        {
            get { return _ghid; }
            set { _ghid = value; }
        }
        [DataMember]
        public string ExamId
        {
            get { return _ycfid; }
            set { _ycfid = value; }
        }
        /// <summary>
        /// The property name is also the serialized member name, since [DataMember] sets no Name;
        /// renaming datatype, even only its case, changes what is written and what incoming data is
        /// matched against.
        /// </summary>
        [DataMember]
        public string datatype
        {
            get { return _datatype; }
            set { _datatype = value; }
        }
        [DataMember]
        public DateTime ProcessDate
        {
            get { return _clrq; }
            set { _clrq = value; }
        }
        [DataMember]
        public decimal Height
        {
            get { return _tgjc_sc; }
            set { _tgjc_sc = value; }
        }
        [DataMember]
        public decimal Weight
        {
            get { return _tgjc_tz; }
            set { _tgjc_tz = value; }
        }
        [DataMember]
        public decimal BodyMassIndex
        {
            get { return _tgjc_bmi; }
            set { _tgjc_bmi = value; }
        }
        [DataMember]
        public decimal BodyFatRate
        {
            get { return _tgjc_tzzz; }
            set { _tgjc_tzzz = value; }
        }
        [DataMember]
        public decimal TargetWeight
        {
            get { return _tgjc_mbtz; }
            set { _tgjc_mbtz = value; }
        }
        [DataMember]
        public decimal SystolicPressure
        {
            get { return _tgjc_xy1; }
            set { _tgjc_xy1 = value; }
        }
        [DataMember]
        public decimal DiastolicPressure
        {
            get { return _tgjc_xy2; }
            set { _tgjc_xy2 = value; }
        }
        [DataMember]
        public int HeartRate
        {
            get { return _tgjc_xl; }
            set { _tgjc_xl = value; }
        }
        [DataMember]
        public decimal Temperature
        {
            get { return _tgjc_tw; }
            set { _tgjc_tw = value; }
        }
        [DataMember]
        public string Finding
        {
            get { return _tgjc_fz; }
            set { _tgjc_fz = value; }
        }
        [DataMember]
        public string FindingNote
        {
            get { return _tgjc_fz_sm; }
            set { _tgjc_fz_sm = value; }
        }
        [DataMember]
        public decimal Waist
        {
            get { return _tgjc_gg; }
            set { _tgjc_gg = value; }
        }
        [DataMember]
        public decimal Hip
        {
            get { return _tgjc_fw; }
            set { _tgjc_fw = value; }
        }
        [DataMember]
        public string Symptoms
        {
            get { return _tgjc_tx; }
            set { _tgjc_tx = value; }
        }
        [DataMember]
        public string Diagnosis
        {
            get { return _tgjc_td; }
            set { _tgjc_td = value; }
        }
        [DataMember]
        public string ProcessReason
        {
            get { return _clyy; }
            set { _clyy = value; }
        }
        [DataMember]
        public string clyyid
        {
            get { return _clyyid; }
            set { _clyyid = value; }
        }
        [DataMember]
        public string Processor
        {
            get { return _clys; }
            set { _clys = value; }
        }
        [DataMember]
        public string clysid
        {
            get { return _clysid; }
            set { _clysid = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// last_modified is only a stored value: no setter here updates it, so any code that
        /// changes a record must set it itself.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        



	}
}
