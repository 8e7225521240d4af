/*
 * Carries one exam item code record as a WCF data contract, mapping thirteen private fields
 * one-to-one onto [DataMember] properties that store and return values unchanged.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    #region ExamItemCode
    [DataContract]
    public class ExamItemCode
    {
        #region 私有变量
        /// <summary>
        /// String fields start empty only for objects built with new; a deserialized instance that
        /// lacks a member gets null, because the serializer skips initializers.
        /// </summary>
        private string _yhid = String.Empty;
        private string _xmid = String.Empty;
        private string _dm = String.Empty;
        private string _dm_f = String.Empty;
        private string _mc = String.Empty;
        private string _ywsx = String.Empty;
        private string _pysx = String.Empty;
        /// <summary>
        /// Kept separately from _ty; nothing in the class relates the IsValid and IsStopped flags,
        /// so callers decide how the two combine.
        /// </summary>
        private bool _yz = false;
        private string _bz = String.Empty;
        private bool _ty = false;
        private string _dwid = String.Empty;
        /// <summary>
        /// Status is a byte, so only 0–255 fits, and its default comes from DefaultValue rather
        /// than a literal.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        #endregion

        #region 构造方法
        /// <summary>
        /// Empty; defaults come from the field initializers, which deserialization does not run.
        /// </summary>
        public ExamItemCode()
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
            get { return _xmid; }
            set { _xmid = value; }
        }
        [DataMember]
        public string Code
        {
            get { return _dm; }
            set { _dm = value; }
        }
        [DataMember]
        public string PinyinCode
        {
            get { return _dm_f; }
            set { _dm_f = value; }
        }
        [DataMember]
        public string Name
        {
            get { return _mc; }
            set { _mc = value; }
        }
        /// <summary>
        /// The two shortcut strings are independent of Code and Name and are not generated from
        /// them here.
        /// </summary>
        [DataMember]
        public string EnglishShortcut
        {
            get { return _ywsx; }
            set { _ywsx = value; }
        }
        [DataMember]
        public string PinyinShortcut
        {
            get { return _pysx; }
            set { _pysx = value; }
        }
        [DataMember]
        public bool IsValid
        {
            get { return _yz; }
            set { _yz = value; }
        }
        [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz = value; }
        }
        [DataMember]
        public bool IsStopped
        {
            get { return _ty; }
            set { _ty = value; }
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
        /// The lowercase name is the serialized member name, and it sorts after all capitalized
        /// members in the default ordinal order.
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
