/*
 * Carries one OrderCodeDetail record as a WCF data contract, with seventeen private fields mapped
 * one-to-one to [DataMember] properties that use plain get/set and no validation. Each instance
 * holds both an ItemId and an OrderId, but nothing here checks that they refer to existing
 * records.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    #region OrderCodeDetail
    [DataContract]
    public class OrderCodeDetail
    {
        #region 私有变量
        private string _yhid = String.Empty;
        private string _xmid = String.Empty;
        private string _yzid = String.Empty;
        /// <summary>
        /// SequenceNo is an int here, wider than the byte SequenceNo in AutoEntryCode. Copying this
        /// value into that one needs a narrowing cast, so 300 would wrap to 44.
        /// </summary>
        private int _xh = DefaultValue.DefaultValueForInt;
        private string _xmmc = String.Empty;
        private string _dyb = String.Empty;
        private string _dybid = String.Empty;
        /// <summary>
        /// Quantity is a signed int with no bound check, so zero or negative values are stored as
        /// given.
        /// </summary>
        private int _sl = DefaultValue.DefaultValueForInt;
        private string _dw = String.Empty;
        /// <summary>
        /// The outpatient and inpatient department id and name pairs are four independent strings;
        /// changing an id does not update its name.
        /// </summary>
        private string _mz_sfksid = String.Empty;
        private string _mz_sfksmc = String.Empty;
        private string _zy_sfksid = String.Empty;
        private string _zy_sfksmc = String.Empty;
        private string _bz = String.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = String.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        #endregion

        #region 构造方法
        /// <summary>
        /// Empty; deserialization bypasses it and the initializers, so absent members arrive as
        /// null or zero.
        /// </summary>
        public OrderCodeDetail()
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
        public string OrderId
        {
            get { return _yzid; }
            set { _yzid = value; }
        }
        [DataMember]
        public int SequenceNo
        {
            get { return _xh; }
            set { _xh = value; }
        }
        [DataMember]
        public string ItemName
        {
            get { return _xmmc; }
            set { _xmmc = value; }
        }
        [DataMember]
        public string PrintTable
        {
            get { return _dyb; }
            set { _dyb = value; }
        }
        [DataMember]
        public string dybid
        {
            get { return _dybid; }
            set { _dybid = value; }
        }
        [DataMember]
        public int Quantity
        {
            get { return _sl; }
            set { _sl = value; }
        }
        [DataMember]
        public string Unit
        {
            get { return _dw; }
            set { _dw = value; }
        }
        /// <summary>
        /// The lowercase names mz_sfksid and zy_sfksid are the serialized member names, and they
        /// sort after every capitalized member in ordinal order.
        /// </summary>
        [DataMember]
        public string mz_sfksid
        {
            get { return _mz_sfksid; }
            set { _mz_sfksid = value; }
        }
        [DataMember]
        public string OutpatientDeptName
        {
            get { return _mz_sfksmc; }
            set { _mz_sfksmc = value; }
        }
        [DataMember]
        public string zy_sfksid
        {
            get { return _zy_sfksid; }
            set { _zy_sfksid = value; }
        }
        [DataMember]
        public string InpatientDeptName
        {
            get { return _zy_sfksmc; }
            set { _zy_sfksmc = value; }
        }
        [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz = value; }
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
        /// <summary>
        /// last_modified starts at the DefaultValue null-date value because DateTime cannot be
        /// null.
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
