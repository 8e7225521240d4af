/*
 * Holds one certificate stock entry as a serializable data object, with each private field exposed
 * through a [DataMember] property that has a plain getter and setter. A certificate's identity is
 * split across a string prefix, an int number and a string suffix. No code here joins those three
 * parts or checks the withdrawal fields against the withdrawal flag.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;

    [DataContract]
    public class CertificateStockLedger
    {
        private string _yhid = string.Empty;
        private string _kcid = string.Empty;
        private string _qz = string.Empty;
        /// <summary>
        /// The number is an int, so leading zeros do not survive: a number written as 007 is stored
        /// and serialized as 7, and any padding must be restored wherever the prefix, number and
        /// suffix are combined.
        /// </summary>
        private int _zmbh = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _hz = string.Empty;
        private string _kcdwid = string.Empty;
        private string _kczt = string.Empty;
        private DateTime _rk_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The withdrawal flag, method and date are independent fields; setting Withdrawn to true
        /// leaves WithdrawalDate at its default until a caller assigns it.
        /// </summary>
        private bool _ck = false;
        private string _ck_fs = string.Empty;
        private DateTime _ck_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// As a non-nullable DateTime, ValidUntil cannot express no expiry except through a chosen
        /// value, such as the eroStandComm.DefaultValue default it starts with.
        /// </summary>
        private DateTime _yxq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _ksid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        public CertificateStockLedger()
        {
        }

        /// <summary>
        /// Contract member names come from the property names, so renaming a property here changes
        /// what is serialized.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string StockId
        {
            get { return _kcid; }
            set { _kcid = value; }
        }

        [DataMember]
        public string Prefix
        {
            get { return _qz; }
            set { _qz = value; }
        }

        [DataMember]
        public int CertificateNumber
        {
            get { return _zmbh; }
            set { _zmbh = value; }
        }

        [DataMember]
        public string Suffix
        {
            get { return _hz; }
            set { _hz = value; }
        }

        [DataMember]
        public string StockUnitId
        {
            get { return _kcdwid; }
            set { _kcdwid = value; }
        }

        [DataMember]
        public string StockState
        {
            get { return _kczt; }
            set { _kczt = value; }
        }

        [DataMember]
        public DateTime EntryDate
        {
            get { return _rk_rq; }
            set { _rk_rq = value; }
        }

        [DataMember]
        public bool Withdrawn
        {
            get { return _ck; }
            set { _ck = value; }
        }

        [DataMember]
        public string WithdrawalMethod
        {
            get { return _ck_fs; }
            set { _ck_fs = value; }
        }

        [DataMember]
        public DateTime WithdrawalDate
        {
            get { return _ck_rq; }
            set { _ck_rq = value; }
        }

        [DataMember]
        public DateTime ValidUntil
        {
            get { return _yxq; }
            set { _yxq = value; }
        }

        [DataMember]
        public string DepartmentId
        {
            get { return _ksid; }
            set { _ksid = value; }
        }

        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// No setter refreshes this timestamp; callers must assign it explicitly.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    }

}
