/*
 * Holds one test result as a serializable data object whose private fields are exposed through
 * [DataMember] properties with plain getters and setters. It has the same shape as ReviewResult:
 * an outcome, a need_dy flag with reason and remark fields, and filler, unit and date details.
 * None of its members check or update each other.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;

    [DataContract]
    public class TestResult
    {
        private string _yhid = string.Empty;
        private string _csid = string.Empty;
        private string _daid = string.Empty;
        private string _csjg = string.Empty;
        /// <summary>
        /// need_dy and the review reason fields are independent; nothing clears the reason id or
        /// name when the flag is false.
        /// </summary>
        private bool _need_dy = false;
        private string _zz_dy_jcyy = string.Empty;
        private string _zz_dy_jcyyid = string.Empty;
        private string _zz_dy_sm = string.Empty;
        private string _cs_bz = string.Empty;
        /// <summary>
        /// A DateTime cannot be null, so "not filled in" is represented only by the
        /// eroStandComm.DefaultValue default assigned here.
        /// </summary>
        private DateTime _cs_tbrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cs_tbdwid = string.Empty;
        private string _cs_tbdwmc = string.Empty;
        /// <summary>
        /// The filler name and _cs_tbrid are separate strings; updating one leaves the other
        /// unchanged.
        /// </summary>
        private string _cs_tbr = string.Empty;
        private string _cs_tbrid = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// DataContractSerializer skips this constructor and the initializers, so a deserialized
        /// object may hold null strings where a newly constructed one holds empty strings.
        /// </summary>
        public TestResult()
        {
        }

        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string ResultId
        {
            get { return _csid; }
            set { _csid = value; }
        }

        [DataMember]
        public string FileId
        {
            get { return _daid; }
            set { _daid = value; }
        }

        [DataMember]
        public string Outcome
        {
            get { return _csjg; }
            set { _csjg = value; }
        }

        [DataMember]
        public bool need_dy
        {
            get { return _need_dy; }
            set { _need_dy = value; }
        }

        [DataMember]
        public string ReviewReasonName
        {
            get { return _zz_dy_jcyy; }
            set { _zz_dy_jcyy = value; }
        }

        [DataMember]
        public string ReviewReasonId
        {
            get { return _zz_dy_jcyyid; }
            set { _zz_dy_jcyyid = value; }
        }

        [DataMember]
        public string ReviewRemark
        {
            get { return _zz_dy_sm; }
            set { _zz_dy_sm = value; }
        }

        [DataMember]
        public string TestRemark
        {
            get { return _cs_bz; }
            set { _cs_bz = value; }
        }

        [DataMember]
        public DateTime FillDate
        {
            get { return _cs_tbrq; }
            set { _cs_tbrq = value; }
        }

        [DataMember]
        public string FillUnitId
        {
            get { return _cs_tbdwid; }
            set { _cs_tbdwid = value; }
        }

        [DataMember]
        public string FillUnitName
        {
            get { return _cs_tbdwmc; }
            set { _cs_tbdwmc = value; }
        }

        [DataMember]
        public string FillerName
        {
            get { return _cs_tbr; }
            set { _cs_tbr = value; }
        }

        /// <summary>
        /// Serialized under the member name cs_tbrid exactly as written.
        /// </summary>
        [DataMember]
        public string cs_tbrid
        {
            get { return _cs_tbrid; }
            set { _cs_tbrid = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// As a byte, State ranges only from 0 to 255.
        /// </summary>
        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// Callers must set this themselves; no setter refreshes it.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    }

}
