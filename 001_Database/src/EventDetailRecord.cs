/*
 * Carries one detail record as a plain data contract. Each private field below is read and written
 * through exactly one public property whose getter and setter just return or assign it, with no
 * validation, conversion or side effects. Only the properties carry DataMember, so a
 * DataContractSerializer reads and writes the record through the property names while the fields
 * hold the values. A freshly constructed object has empty strings, false for the flag, and bytes
 * and dates taken from DefaultValue. Properties can be set in any order, and nothing links one
 * property to another.
 */
using eroStandComm;
using System;
using System.ComponentModel;

namespace Database
{
    /// <summary>
    /// DataContractSerializer builds instances without calling the constructor or running field
    /// initialisers. Any member missing from incoming data therefore leaves its field at the CLR
    /// default (null for strings, 0 for bytes, DateTime.MinValue, false), not at the starting
    /// values assigned below.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]                  //这个要加，只要包含字段，都要加这个声明，字段都要加datamember
    public class EventDetailRecord
    {

        /// <summary>
        /// Strings start as string.Empty, so a new record has no null text. Every setter stores
        /// whatever it receives, so a caller assigning null leaves that property null.
        /// </summary>
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _etid = string.Empty;
        private string _ywlb = string.Empty;
        private string _mqxm = string.Empty;
        /// <summary>
        /// Byte fields such as this one and _zt hold only 0 to 255. A caller converting a larger
        /// int with an unchecked cast stores the low eight bits, for example 300 becomes 44.
        /// </summary>
        private byte _mqnl = DefaultValue.DefaultValueForByte;
        private string _zyblh = string.Empty;
        private string _zych = string.Empty;
        private string _jhrqm = string.Empty;
        private string _jhrgx = string.Empty;
        /// <summary>
        /// Date fields start at DefaultValue.DefaultValueForNullDate instead of default(DateTime),
        /// so code that checks whether a date was ever filled in should compare against that same
        /// constant.
        /// </summary>
        private DateTime _qzrq = DefaultValue.DefaultValueForNullDate;
        private string _sznl = string.Empty;
        private string _qsfs = string.Empty;
        private string _sfty = string.Empty;
        private string _gzr = string.Empty;
        private string _gzfs = string.Empty;
        private string _gzzt = string.Empty;
        private DateTime _gzrq = DefaultValue.DefaultValueForNullDate;
        private string _gzdwid = string.Empty;
        private string _gzdwmc = string.Empty;
        /// <summary>
        /// _dy and _dyrq are independent. Setting IsPrinted does not stamp PrintDate, so the caller
        /// must assign both for them to stay consistent.
        /// </summary>
        private bool _dy = false;
        private DateTime _dyrq = DefaultValue.DefaultValueForNullDate;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        private string _cjczyxm = string.Empty;
        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        private string _gxczyxm = string.Empty;
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        private string _scczyxm = string.Empty;
        private string _scjqid = string.Empty;



        //字段定义结束
        //以下为方法了
        #region  构造函数
        public EventDetailRecord() { }
        #endregion

        #region   属性
            /// <summary>
            /// DataMember is placed on the property, so the serialized name is the property name.
            /// Renaming UserId or any other property changes the serialized form unless a Name is
            /// given on the attribute.
            /// </summary>
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserId {
            get { return _yhid; }
            set { _yhid = value; }
        }
            /// <summary>
            /// No DataMember sets an Order, so DataContractSerializer writes members in
            /// alphabetical order of their names, not in the order they are declared in this class.
            /// </summary>
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string EventId {
            get { return _sjid; }
            set { _sjid = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string EntityId {
            get { return _etid; }
            set { _etid = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string BusinessType {
            get { return _ywlb; }
            set { _ywlb = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string ItemName {
            get { return _mqxm; }
            set { _mqxm = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte ItemAge {
            get { return _mqnl; }
            set { _mqnl = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string HospitalCaseNo {
            get { return _zyblh; }
            set { _zyblh = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string HospitalNo {
            get { return _zych; }
            set { _zych = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string GuardianSignature {
            get { return _jhrqm; }
            set { _jhrqm = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string GuardianRelation {
            get { return _jhrgx; }
            set { _jhrgx = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime SignDate {
            get { return _qzrq; }
            set { _qzrq = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string SignLevel {
            get { return _sznl; }
            set { _sznl = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string SignMethod {
            get { return _qsfs; }
            set { _qsfs = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string IsSuspended {
            get { return _sfty; }
            set { _sfty = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string WorkerName {
            get { return _gzr; }
            set { _gzr = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string WorkMethod {
            get { return _gzfs; }
            set { _gzfs = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string WorkStatus {
            get { return _gzzt; }
            set { _gzzt = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime WorkDate {
            get { return _gzrq; }
            set { _gzrq = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string WorkUnitId {
            get { return _gzdwid; }
            set { _gzdwid = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string WorkUnitName {
            get { return _gzdwmc; }
            set { _gzdwmc = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsPrinted {
            get { return _dy; }
            set { _dy = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime PrintDate {
            get { return _dyrq; }
            set { _dyrq = value; }
        }
            /// <summary>
            /// State is a byte, so it serializes as a number from 0 to 255 and starts at
            /// DefaultValue.DefaultValueForByte like ItemAge.
            /// </summary>
            [System.Runtime.Serialization.DataMemberAttribute()]
        public byte State {
            get { return _zt; }
            set { _zt = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId {
            get { return _dwid; }
            set { _dwid = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime CreateDate {
            get { return _cjrq; }
            set { _cjrq = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatorName {
            get { return _cjczyxm; }
            set { _cjczyxm = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime UpdateDate {
            get { return _gxrq; }
            set { _gxrq = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string UpdaterName {
            get { return _gxczyxm; }
            set { _gxczyxm = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime DeleteDate {
            get { return _scrq; }
            set { _scrq = value; }
        }
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string DeleterName {
            get { return _scczyxm; }
            set { _scczyxm = value; }
        }
            /// <summary>
            /// DeleteDate, DeleterName and DeleteMachineId are ordinary values. Setting them
            /// changes no other property and does not flag the record in any way inside this class.
            /// </summary>
            [System.Runtime.Serialization.DataMemberAttribute()]
        public string DeleteMachineId {
            get { return _scjqid; }
            set { _scjqid = value; }
        }
        #endregion


    }
}
