/*
 * Holds one physical-exam record as a flat, serializable data object. It stores wedding ages for a
 * person and spouse, body measurements and an instrument reading, each with a parallel "prior"
 * copy, plus a past history. Each [DataMember] property only reads or writes its own field, so
 * current and prior values are independent, and nothing is calculated or validated. The
 * measurements are kept as text, so any parsing, units or arithmetic happen outside this class.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class PhysicalExamRecord2
    {
        private string _userId = string.Empty;
        private string _recordId = string.Empty;
        private string _fileId = string.Empty;
        /// <summary>
        /// The four wedding ages are bytes, holding 0 to 255. Each starts from
        /// DefaultValue.DefaultValueForByte, and the current and prior values are stored apart.
        /// </summary>
        private byte _weddingAge = DefaultValue.DefaultValueForByte;
        private byte _priorWeddingAge = DefaultValue.DefaultValueForByte;
        private byte _spouseWeddingAge = DefaultValue.DefaultValueForByte;
        private byte _priorSpouseWeddingAge = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Height, weight and girth are strings, so the class accepts any text. For example, "170"
        /// and "170.0" are different values to any code that compares these strings directly.
        /// </summary>
        private string _height = string.Empty;
        private string _weight = string.Empty;
        /// <summary>
        /// Stored as given, not computed from _height and _weight. Changing Height or Weight leaves
        /// BodyMassIndex unchanged.
        /// </summary>
        private string _bodyMassIndex = string.Empty;
        private string _girth = string.Empty;
        /// <summary>
        /// The instrument result and its code are separate strings. Nothing here checks that they
        /// belong together.
        /// </summary>
        private string _instrumentResult = string.Empty;
        private string _instrumentCode = string.Empty;
        /// <summary>
        /// The Prior* measurement fields mirror the current ones one for one. No setter copies a
        /// current value into its prior field.
        /// </summary>
        private string _priorHeight = string.Empty;
        private string _priorWeight = string.Empty;
        private string _priorBodyMassIndex = string.Empty;
        private string _priorGirth = string.Empty;
        private string _priorInstrumentResult = string.Empty;
        private string _priorInstrumentCode = string.Empty;
        /// <summary>
        /// Free text for past history, with no format rule.
        /// </summary>
        private string _pastHistory = string.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// DataContractSerializer does not run this constructor or the initializers, so absent
        /// members deserialize as null, 0 or DateTime.MinValue.
        /// </summary>
        public PhysicalExamRecord2()
        {
        }
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        [DataMember]
        public string RecordId
        {
            get { return _recordId; }
            set { _recordId = value; }
        }
        [DataMember]
        public string FileId
        {
            get { return _fileId; }
            set { _fileId = value; }
        }
        [DataMember]
        public byte WeddingAge
        {
            get { return _weddingAge; }
            set { _weddingAge = value; }
        }
        [DataMember]
        public byte PriorWeddingAge
        {
            get { return _priorWeddingAge; }
            set { _priorWeddingAge = value; }
        }
        [DataMember]
        public byte SpouseWeddingAge
        {
            get { return _spouseWeddingAge; }
            set { _spouseWeddingAge = value; }
        }
        [DataMember]
        public byte PriorSpouseWeddingAge
        {
            get { return _priorSpouseWeddingAge; }
            set { _priorSpouseWeddingAge = value; }
        }
        [DataMember]
        public string Height
        {
            get { return _height; }
            set { _height = value; }
        }
        [DataMember]
        public string Weight
        {
            get { return _weight; }
            set { _weight = value; }
        }
        [DataMember]
        public string BodyMassIndex
        {
            get { return _bodyMassIndex; }
            set { _bodyMassIndex = value; }
        }
        [DataMember]
        public string Girth
        {
            get { return _girth; }
            set { _girth = value; }
        }
        [DataMember]
        public string InstrumentResult
        {
            get { return _instrumentResult; }
            set { _instrumentResult = value; }
        }
        [DataMember]
        public string InstrumentCode
        {
            get { return _instrumentCode; }
            set { _instrumentCode = value; }
        }
        [DataMember]
        public string PriorHeight
        {
            get { return _priorHeight; }
            set { _priorHeight = value; }
        }
        [DataMember]
        public string PriorWeight
        {
            get { return _priorWeight; }
            set { _priorWeight = value; }
        }
        [DataMember]
        public string PriorBodyMassIndex
        {
            get { return _priorBodyMassIndex; }
            set { _priorBodyMassIndex = value; }
        }
        [DataMember]
        public string PriorGirth
        {
            get { return _priorGirth; }
            set { _priorGirth = value; }
        }
        [DataMember]
        public string PriorInstrumentResult
        {
            get { return _priorInstrumentResult; }
            set { _priorInstrumentResult = value; }
        }
        [DataMember]
        public string PriorInstrumentCode
        {
            get { return _priorInstrumentCode; }
            set { _priorInstrumentCode = value; }
        }
        [DataMember]
        public string PastHistory
        {
            get { return _pastHistory; }
            set { _pastHistory = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            // No other setter updates last_modified. Callers must set it after editing.
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
