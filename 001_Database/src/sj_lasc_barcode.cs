/*
 * Holds one printed-code row as a data contract, tying a barCode string and its barCodeType to a
 * RegistrationId, together with who registered it, when, under which unit, and its status. Each
 * property wraps one field with no checks, and the defaults come from empty strings or
 * eroStandComm.DefaultValue.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class sj_lasc_barcode
    {
        private string _yhid = string.Empty; //用户ID
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        private string _sjid = string.Empty;
        [DataMember]
        public string RecordId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        private string _djid = string.Empty;//登记ID
        /// <summary>
        /// A plain string; any match to a registration exists only where callers compare IDs.
        /// </summary>
        [DataMember]
        public string RegistrationId
        {
            get { return _djid; }
            set { _djid = value; }
        }
        private string _barCode = string.Empty;//打印编号
        /// <summary>
        /// Stored as given, with no format, length or uniqueness check on barCode or barCodeType.
        /// </summary>
        [DataMember]
        public string barCode
        {
            get { return _barCode; }
            set { _barCode = value; }
        }
        private string _barCodeType = string.Empty;//打印编号类型
        [DataMember]
        public string barCodeType
        {
            get { return _barCodeType; }
            set { _barCodeType = value; }
        }
        private DateTime _djrq = eroStandComm.DefaultValue.DefaultValueForNullDate;//登记日期
        [DataMember]
        public DateTime RegistrationDate
        {
            get { return _djrq; }
            set { _djrq = value; }
        }
        private string _djr = string.Empty;//登记人
        [DataMember]
        public string Registrar
        {
            get { return _djr; }
            set { _djr = value; }
        }
        private string _djrid = string.Empty;//登记人ID
        /// <summary>
        /// djrid and Registrar are set separately, so a name change does not follow the ID.
        /// </summary>
        [DataMember]
        public string djrid
        {
            get { return _djrid; }
            set { _djrid = value; }
        }
        private string _dwid = string.Empty;//单位ID
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;//状态
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;//最后更新日期
        /// <summary>
        /// Serialized under the lowercase name last_modified, which payloads must match exactly.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
