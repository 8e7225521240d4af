/*
 * Holds one audit-log entry for a scoring record as a DataContract object, with a private field
 * per value behind a public get/set property marked [DataMember] and no logic. After the log
 * header (LogId through UserId) come ScoreId and EncounterId, a byte ScoreTime, six byte score
 * values, and the rater's name and pfrid. State is declared before UnitId here, unlike the other
 * audit-log classes. With no Order set, the serialized order is alphabetical either way.
 */
using System;

namespace Database
{
    using System.Runtime.Serialization;

    [DataContract]
    public class ScoringAuditLog
    {
        /// <summary>
        /// Strings start empty and dates start at
        /// eroStandComm.DefaultValue.DefaultValueForNullDate. DataContractSerializer does not run
        /// these initializers, so deserialized members left out of the payload are null or
        /// default(DateTime).
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _pfid = string.Empty;
        private string _etid = string.Empty;
        /// <summary>
        /// ScoreTime and all six score values are bytes, so each holds 0–255 and none can be
        /// negative. A caller converting from int must cast, and an unchecked cast wraps, e.g.
        /// (byte)260 is 4.
        /// </summary>
        private byte _pfsj = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _xl = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _hx = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _fy = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _zl = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _pf = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// TotalScore is stored, not computed, and the class never sums ExposureScore,
        /// ContactScore, ViolationScore, TreatmentScore and RatingScore. If a caller stores the sum
        /// of parts 2, 2, 1, 2 and 2, TotalScore is 9. A sum above 255 cannot be held without
        /// wrapping.
        /// </summary>
        private byte _zf = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Rater and pfrid are kept independently, and nothing checks that the name matches the id.
        /// </summary>
        private string _pfr = string.Empty;
        private string _pfrid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// 构造
        /// </summary>
        public ScoringAuditLog()
        { }
        #region Model
        [DataMember]
        public string LogId
        {
            set { _rzid = value; }
            get { return _rzid; }
        }
        [DataMember]
        public string OperatorId
        {
            set { _czyid = value; }
            get { return _czyid; }
        }
        [DataMember]
        public string OperatorName
        {
            set { _czyxm = value; }
            get { return _czyxm; }
        }
        [DataMember]
        public DateTime LogDate
        {
            set { _rq = value; }
            get { return _rq; }
        }
        [DataMember]
        public string status
        {
            set { _status = value; }
            get { return _status; }
        }
        [DataMember]
        public string LogRemark
        {
            set { _rzbz = value; }
            get { return _rzbz; }
        }
        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        [DataMember]
        public string ScoreId
        {
            set { _pfid = value; }
            get { return _pfid; }
        }
        [DataMember]
        public string EncounterId
        {
            set { _etid = value; }
            get { return _etid; }
        }
        [DataMember]
        public byte ScoreTime
        {
            set { _pfsj = value; }
            get { return _pfsj; }
        }
        [DataMember]
        public byte ExposureScore
        {
            set { _xl = value; }
            get { return _xl; }
        }
        [DataMember]
        public byte ContactScore
        {
            set { _hx = value; }
            get { return _hx; }
        }
        [DataMember]
        public byte ViolationScore
        {
            set { _fy = value; }
            get { return _fy; }
        }
        [DataMember]
        public byte TreatmentScore
        {
            set { _zl = value; }
            get { return _zl; }
        }
        [DataMember]
        public byte RatingScore
        {
            set { _pf = value; }
            get { return _pf; }
        }
        [DataMember]
        public byte TotalScore
        {
            set { _zf = value; }
            get { return _zf; }
        }
        [DataMember]
        public string Rater
        {
            set { _pfr = value; }
            get { return _pfr; }
        }
        [DataMember]
        public string pfrid
        {
            set { _pfrid = value; }
            get { return _pfrid; }
        }
        [DataMember]
        public byte State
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
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model

    }
}
