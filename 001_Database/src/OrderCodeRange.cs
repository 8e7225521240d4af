/*
 * Carries one OrderCodeRange record as a WCF data contract, with eleven private fields mapped
 * one-to-one to [DataMember] properties that apply no checks. The fields include an integer range
 * given by RangeStart and RangeEnd.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    #region OrderCodeRange
    [DataContract]
    public class OrderCodeRange
    {
        #region 私有变量
        private string _yhid = String.Empty;
        private string _sjid = String.Empty;
        private string _yzid = String.Empty;
        /// <summary>
        /// ModuleId is a string here, while SystemBusinessAssignment stores its ModuleId as an int.
        /// </summary>
        private string _mkid = String.Empty;
        private string _mkmc = String.Empty;
        /// <summary>
        /// Unit is a separate member from UnitId, and the two are not linked.
        /// </summary>
        private string _unit = String.Empty;
        /// <summary>
        /// Each bound is stored as given, and nothing here orders them or checks that a value lies
        /// between them; a start of 10 and an end of 5 are kept unchanged.
        /// </summary>
        private int _qsz = DefaultValue.DefaultValueForInt;
        private int _zzz = DefaultValue.DefaultValueForInt;
        private string _dwid = String.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        #endregion

        #region 构造方法
        /// <summary>
        /// Empty; deserialization skips it, so missing strings come back null rather than empty.
        /// </summary>
        public OrderCodeRange()
        { }
        #endregion

        #region 公共属性
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string ItemId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        [DataMember]
        public string OrderId
        {
            get { return _yzid; }
            set { _yzid = value; }
        }
        [DataMember]
        public string ModuleId
        {
            get { return _mkid; }
            set { _mkid = value; }
        }
        [DataMember]
        public string ModuleName
        {
            get { return _mkmc; }
            set { _mkmc = value; }
        }
        [DataMember]
        public string Unit
        {
            get { return _unit; }
            set { _unit = value; }
        }
        [DataMember]
        public int RangeStart
        {
            get { return _qsz; }
            set { _qsz = value; }
        }
        [DataMember]
        public int RangeEnd
        {
            get { return _zzz; }
            set { _zzz = value; }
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
        /// The lowercase name is the serialized member name.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion
    }
    #endregion
}
