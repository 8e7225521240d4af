/*
 * Carries one SystemBusinessAssignment record as a WCF data contract, with ten private fields
 * mapped one-to-one to [DataMember] properties that store and return values with no validation.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    #region SystemBusinessAssignment
    [DataContract]
    public class SystemBusinessAssignment
    {
        #region 私有变量
        private string _yhid = String.Empty;
        private string _sjid = String.Empty;
        /// <summary>
        /// ModuleId is an int here, unlike the string ModuleId in AutoEntryCode and OrderCodeRange,
        /// so moving values between them needs conversion.
        /// </summary>
        private int _mkid = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// AppQuery is held as an opaque string; nothing here parses or runs it.
        /// </summary>
        private string _yycx = String.Empty;
        private string _lb = String.Empty;
        private string _dyb = String.Empty;
        private string _dybid = String.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = String.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        #endregion

        #region 构造方法
        /// <summary>
        /// Empty body; DataContractSerializer does not call it, so the field defaults apply only to
        /// instances created with new.
        /// </summary>
        public SystemBusinessAssignment()
        {

        }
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
        public int ModuleId
        {
            get { return _mkid; }
            set { _mkid = value; }
        }
        [DataMember]
        public string AppQuery
        {
            get { return _yycx; }
            set { _yycx = value; }
        }
        [DataMember]
        public string Category
        {
            get { return _lb; }
            set { _lb = value; }
        }
        [DataMember]
        public string PrintTable
        {
            get { return _dyb; }
            set { _dyb = value; }
        }
        /// <summary>
        /// dybid keeps its lowercase name on the wire and, in ordinal order, sorts after the
        /// capitalized members and just before last_modified.
        /// </summary>
        [DataMember]
        public string dybid
        {
            get { return _dybid; }
            set { _dybid = value; }
        }
        [DataMember]
        public byte Status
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
