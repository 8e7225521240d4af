/*
 * Holds one row of an item list for print settings: item and parent ids, a row number, a key
 * value, an item name and a decimal pair mleft and MarginTop. It sits between the same leading
 * operator and log fields and the trailing StateFlag and last_modified that every class in these
 * files carries. All members are plain get/set properties marked [DataMember], so the object only
 * moves values between callers and the serializer.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class rz_dm_xtgl_printparame_local_mx
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _xmid = string.Empty;
        /// <summary>
        /// _sjid backs ParentId; nothing here checks that it names an existing ItemId or differs
        /// from this row's own ItemId, so dangling or self-referencing parents are stored as given.
        /// </summary>
        private string _sjid = string.Empty;
        /// <summary>
        /// rownumber accepts any int, including zero, negatives and values repeated across rows.
        /// </summary>
        private int _rownumber = DefaultValue.DefaultValueForInt;
        private string _keyvalue = string.Empty;
        private string _mc = string.Empty;
        /// <summary>
        /// _mleft and _mtop are decimal, unlike the int offsets in the other print classes, so a
        /// fractional offset such as 2.5 survives a round trip unrounded.
        /// </summary>
        private decimal _mleft = DefaultValue.DefaultValueForDecimal;
        private decimal _mtop = DefaultValue.DefaultValueForDecimal;
        private string _bzsm = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// No DataMember sets Order, so the serializer writes members alphabetically by name rather
        /// than in the declaration order shown here.
        /// </summary>
        [DataMember]
        public string LogId
        {
            get { return _rzid; }
            set { _rzid = value; }
        }
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }
        [DataMember]
        public DateTime LogDate
        {
            get { return _rq; }
            set { _rq = value; }
        }
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }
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
        public string ParentId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        [DataMember]
        public int rownumber
        {
            get { return _rownumber; }
            set { _rownumber = value; }
        }
        [DataMember]
        public string keyvalue
        {
            get { return _keyvalue; }
            set { _keyvalue = value; }
        }
        [DataMember]
        public string ItemName
        {
            get { return _mc; }
            set { _mc = value; }
        }
        [DataMember]
        public decimal mleft
        {
            get { return _mleft; }
            set { _mleft = value; }
        }
        [DataMember]
        public decimal MarginTop
        {
            get { return _mtop; }
            set { _mtop = value; }
        }
        [DataMember]
        public string Description
        {
            get { return _bzsm; }
            set { _bzsm = value; }
        }
        [DataMember]
        public byte StateFlag
        {
            get { return _zt; }
            set { _zt = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
