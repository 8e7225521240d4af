/*
 * Holds one review result as a serializable data object, with each private field exposed through a
 * [DataMember] property that stores and returns values unchanged. It carries the outcome, a flag
 * with reason and remark fields for a further step, and who filled in the review for which unit.
 * No logic links these members.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;

    [DataContract]
    public class ReviewResult
    {
        private string _yhid = string.Empty;
        private string _dyid = string.Empty;
        private string _daid = string.Empty;
        private string _dyjg = string.Empty;
        /// <summary>
        /// need_jyzd is not tied to the three reason fields below: clearing the flag leaves them as
        /// they were, and setting it does not require them to be filled.
        /// </summary>
        private bool _need_jyzd = false;
        private string _zz_jyzd_jcyy = string.Empty;
        private string _zz_jyzd_jcyyid = string.Empty;
        private string _zz_jyzd_sm = string.Empty;
        private string _dy_bz = string.Empty;
        /// <summary>
        /// The fill date starts from eroStandComm.DefaultValue.DefaultValueForNullDate because a
        /// DateTime cannot be null; code checking whether a date was entered must compare with that
        /// value.
        /// </summary>
        private DateTime _dy_tbrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The unit id and unit name are stored separately and are not kept in step.
        /// </summary>
        private string _dy_tbdwid = string.Empty;
        private string _dy_tbdwmc = string.Empty;
        private string _dy_tbr = string.Empty;
        private string _dy_tbrid = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// This constructor is not run during DataContractSerializer deserialization, so strings
        /// missing from incoming data arrive as null instead of empty.
        /// </summary>
        public ReviewResult()
        {
        }

        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string ReviewId
        {
            get { return _dyid; }
            set { _dyid = value; }
        }

        [DataMember]
        public string FileId
        {
            get { return _daid; }
            set { _daid = value; }
        }

        [DataMember]
        public string ReviewOutcome
        {
            get { return _dyjg; }
            set { _dyjg = value; }
        }

        /// <summary>
        /// The attribute gives no Name, so the serialized member is named need_jyzd exactly.
        /// </summary>
        [DataMember]
        public bool need_jyzd
        {
            get { return _need_jyzd; }
            set { _need_jyzd = value; }
        }

        [DataMember]
        public string VerificationReasonName
        {
            get { return _zz_jyzd_jcyy; }
            set { _zz_jyzd_jcyy = value; }
        }

        [DataMember]
        public string VerificationReasonId
        {
            get { return _zz_jyzd_jcyyid; }
            set { _zz_jyzd_jcyyid = value; }
        }

        [DataMember]
        public string VerificationRemark
        {
            get { return _zz_jyzd_sm; }
            set { _zz_jyzd_sm = value; }
        }

        [DataMember]
        public string ReviewRemark
        {
            get { return _dy_bz; }
            set { _dy_bz = value; }
        }

        [DataMember]
        public DateTime ReviewFillDate
        {
            get { return _dy_tbrq; }
            set { _dy_tbrq = value; }
        }

        [DataMember]
        public string ReviewUnitId
        {
            get { return _dy_tbdwid; }
            set { _dy_tbdwid = value; }
        }

        [DataMember]
        public string ReviewUnitName
        {
            get { return _dy_tbdwmc; }
            set { _dy_tbdwmc = value; }
        }

        [DataMember]
        public string ReviewerName
        {
            get { return _dy_tbr; }
            set { _dy_tbr = value; }
        }

        [DataMember]
        public string dy_tbrid
        {
            get { return _dy_tbrid; }
            set { _dy_tbrid = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// Every other setter leaves this unchanged; assign it when the record changes.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    }

}
