/*
 * A serializable record of one asset log entry, holding who acted, when, on which asset, areas and
 * acceptor, plus a status, a byte state and a last-modified time. Each private field sits behind a
 * get/set property marked as a data member, with no checks and no logic tying fields together.
 * Callers build it with the empty constructor and fill properties one by one, and the
 * data-contract serializer moves it as a plain message.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// With the data-contract model, only members marked DataMember are serialized, so the private
    /// backing fields never appear on the wire. With no Order set, members are written in
    /// alphabetical order.
    /// </summary>
    [DataContract]
    public class AssetLogRecord
    {
        public AssetLogRecord() { }

        /// <summary>
        /// These initializers run only when the object is built with new. The data-contract
        /// serializer skips constructors and initializers, so a deserialized record missing a
        /// member keeps null or default(DateTime) instead.
        /// </summary>
        private string _logId = string.Empty;
        private string _operatorId = string.Empty;
        private string _operatorName = string.Empty;
        /// <summary>
        /// Dates start at the shared null-date value from eroStandComm.DefaultValue. Code testing
        /// for "no date" should compare against that value.
        /// </summary>
        private DateTime _date = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _logRemark = string.Empty;
        private string _userId = string.Empty;
        private string _assetRecordId = string.Empty;
        private string _entityId = string.Empty;
        private string _printSheet = string.Empty;
        private string _assetArrivalAreaId = string.Empty;
        private string _assetAreaId = string.Empty;
        private string _assetAreaReturnName = string.Empty;
        private DateTime _assetDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _assetReason = string.Empty;
        private string _assetAcceptor = string.Empty;
        private string _assetAcceptorId = string.Empty;
        private string _unitId = string.Empty;
        /// <summary>
        /// State starts at the shared byte default rather than a literal. Any value from 0 to 255
        /// is accepted later without checking.
        /// </summary>
        private byte _state = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string LogId
        {
            set { _logId = value; }
            get { return _logId; }
        }

        [DataMember]
        public string OperatorId
        {
            set { _operatorId = value; }
            get { return _operatorId; }
        }

        [DataMember]
        public string OperatorName
        {
            set { _operatorName = value; }
            get { return _operatorName; }
        }

        [DataMember]
        public DateTime Date
        {
            set { _date = value; }
            get { return _date; }
        }

        /// <summary>
        /// The serialized member name is the property name exactly, lower case included. Renaming
        /// this or last_modified changes the contract seen by peers.
        /// </summary>
        [DataMember]
        public string status
        {
            set { _status = value; }
            get { return _status; }
        }

        [DataMember]
        public string LogRemark
        {
            set { _logRemark = value; }
            get { return _logRemark; }
        }

        [DataMember]
        public string UserId
        {
            set { _userId = value; }
            get { return _userId; }
        }

        [DataMember]
        public string AssetRecordId
        {
            set { _assetRecordId = value; }
            get { return _assetRecordId; }
        }

        [DataMember]
        public string EntityId
        {
            set { _entityId = value; }
            get { return _entityId; }
        }

        [DataMember]
        public string PrintSheet
        {
            set { _printSheet = value; }
            get { return _printSheet; }
        }

        [DataMember]
        public string AssetArrivalAreaId
        {
            set { _assetArrivalAreaId = value; }
            get { return _assetArrivalAreaId; }
        }

        [DataMember]
        public string AssetAreaId
        {
            set { _assetAreaId = value; }
            get { return _assetAreaId; }
        }

        [DataMember]
        public string AssetAreaReturnName
        {
            set { _assetAreaReturnName = value; }
            get { return _assetAreaReturnName; }
        }

        [DataMember]
        public DateTime AssetDate
        {
            set { _assetDate = value; }
            get { return _assetDate; }
        }

        [DataMember]
        public string AssetReason
        {
            set { _assetReason = value; }
            get { return _assetReason; }
        }

        [DataMember]
        public string AssetAcceptor
        {
            set { _assetAcceptor = value; }
            get { return _assetAcceptor; }
        }

        [DataMember]
        public string AssetAcceptorId
        {
            set { _assetAcceptorId = value; }
            get { return _assetAcceptorId; }
        }

        [DataMember]
        public string UnitId
        {
            set { _unitId = value; }
            get { return _unitId; }
        }

        [DataMember]
        public byte State
        {
            set { _state = value; }
            get { return _state; }
        }

        /// <summary>
        /// Nothing in this class updates this timestamp when other properties change. The caller
        /// must set it explicitly.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }

    }
}
