/*
 * Holds one special inspection log entry as a data contract. Its private fields start at defaults
 * and are exposed through public [DataMember] properties, with no checks and no derived values. It
 * shares the log, operator, user, task, print-template, unit, state and last-modified columns with
 * the other two record classes. It adds a single decimal, SpecialLimit, and several short text
 * columns.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;
    using eroStandComm;

    /// <summary>SpecialInspectionRecord</summary>
    [DataContract]
    public class SpecialInspectionRecord
    {
        /// <summary>
        /// As in the other record classes, the log id starts as String.Empty, so a new record
        /// returns empty text rather than null.
        /// </summary>
        private string _rzid = String.Empty;///<summary>rzid</summary>
        private string _czyid = String.Empty;///<summary>操作员id</summary>
        private string _czyxm = String.Empty;///<summary>操作员姓名</summary>
        /// <summary>
        /// LogDate starts at DefaultValue.DefaultValueForNullDate, the same unset marker used by
        /// the other record classes.
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;///<summary>rq</summary>
        private string _status = String.Empty;///<summary>status</summary>
        private string _rzbz = String.Empty;///<summary>rzbz</summary>
        private string _yhid = String.Empty;///<summary>yhid</summary>
        /// <summary>
        /// _sjid backs DataId and _ycfid backs TaskId. Both are plain string ids.
        /// </summary>
        private string _sjid = String.Empty;///<summary>sjid</summary>
        private string _ycfid = String.Empty;///<summary>ycfid</summary>
        /// <summary>
        /// The print template name and id are stored side by side. The id serializes under its
        /// lowercase property name dybid.
        /// </summary>
        private string _dyb = String.Empty;///<summary>dyb</summary>
        private string _dybid = String.Empty;///<summary>dybid</summary>
        /// <summary>
        /// SpecialLimit is the only decimal column and starts at
        /// DefaultValue.DefaultValueForDecimal. A decimal keeps the scale it is given, so 1.50m and
        /// 1.5m compare equal but print as "1.50" and "1.5".
        /// </summary>
        private decimal _tejbtmd = DefaultValue.DefaultValueForDecimal;///<summary>tejbtmd</summary>
        private string _tfw = String.Empty;///<summary>tfw</summary>
        /// <summary>
        /// _xl backs Series, _xj SubItem, _tx Description, _td Section and _tj Condition. Each is a
        /// string that starts empty and is stored without any format check.
        /// </summary>
        private string _xl = String.Empty;///<summary>xl</summary>
        private string _xj = String.Empty;///<summary>xj</summary>
        private string _tx = String.Empty;///<summary>tx</summary>
        private string _td = String.Empty;///<summary>td</summary>
        private string _tj = String.Empty;///<summary>tj</summary>
        /// <summary>
        /// RecordSource and its id are kept as two strings. The id serializes under its lowercase
        /// property name jlysid.
        /// </summary>
        private string _jlys = String.Empty;///<summary>jlys</summary>
        private string _jlysid = String.Empty;///<summary>jlysid</summary>
        /// <summary>
        /// UnitId, State and last_modified close the class with the same types and defaults as in
        /// the other record classes. last_modified is never stamped automatically.
        /// </summary>
        private string _dwid = String.Empty;///<summary>单位ID</summary>
        private byte _zt = DefaultValue.DefaultValueForByte;///<summary>zt</summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;///<summary>更新日期</summary>

        /// <summary>
        /// Field initializers give new SpecialInspectionRecord() its defaults. A
        /// DataContractSerializer skips both the initializers and this constructor, so missing
        /// members deserialize as null, 0 or default(DateTime).
        /// </summary>
        public SpecialInspectionRecord()
        {
        }

        /// <summary>rzid</summary>
        [DataMember]
        public string LogId { get { return _rzid; } set { _rzid = value; } }///<summary>rzid</summary>

        /// <summary>操作员id</summary>
        [DataMember]
        public string OperatorId { get { return _czyid; } set { _czyid = value; } }///<summary>操作员id</summary>

        /// <summary>操作员姓名</summary>
        [DataMember]
        public string OperatorName { get { return _czyxm; } set { _czyxm = value; } }///<summary>操作员姓名</summary>

        /// <summary>rq</summary>
        [DataMember]
        public DateTime LogDate { get { return _rq; } set { _rq = value; } }///<summary>rq</summary>

        /// <summary>status</summary>
        [DataMember]
        public string status { get { return _status; } set { _status = value; } }///<summary>status</summary>

        /// <summary>rzbz</summary>
        [DataMember]
        public string LogRemark { get { return _rzbz; } set { _rzbz = value; } }///<summary>rzbz</summary>

        /// <summary>yhid</summary>
        [DataMember]
        public string UserId { get { return _yhid; } set { _yhid = value; } }///<summary>yhid</summary>

        /// <summary>sjid</summary>
        [DataMember]
        public string DataId { get { return _sjid; } set { _sjid = value; } }///<summary>sjid</summary>

        /// <summary>ycfid</summary>
        [DataMember]
        public string TaskId { get { return _ycfid; } set { _ycfid = value; } }///<summary>ycfid</summary>

        /// <summary>dyb</summary>
        [DataMember]
        public string PrintTemplate { get { return _dyb; } set { _dyb = value; } }///<summary>dyb</summary>

        /// <summary>dybid</summary>
        [DataMember]
        public string dybid { get { return _dybid; } set { _dybid = value; } }///<summary>dybid</summary>

        /// <summary>tejbtmd</summary>
        [DataMember]
        public decimal SpecialLimit { get { return _tejbtmd; } set { _tejbtmd = value; } }///<summary>tejbtmd</summary>

        /// <summary>tfw</summary>
        [DataMember]
        public string FieldScope { get { return _tfw; } set { _tfw = value; } }///<summary>tfw</summary>

        /// <summary>xl</summary>
        [DataMember]
        public string Series { get { return _xl; } set { _xl = value; } }///<summary>xl</summary>

        /// <summary>xj</summary>
        [DataMember]
        public string SubItem { get { return _xj; } set { _xj = value; } }///<summary>xj</summary>

        /// <summary>tx</summary>
        [DataMember]
        public string Description { get { return _tx; } set { _tx = value; } }///<summary>tx</summary>

        /// <summary>td</summary>
        [DataMember]
        public string Section { get { return _td; } set { _td = value; } }///<summary>td</summary>

        /// <summary>tj</summary>
        [DataMember]
        public string Condition { get { return _tj; } set { _tj = value; } }///<summary>tj</summary>

        /// <summary>jlys</summary>
        [DataMember]
        public string RecordSource { get { return _jlys; } set { _jlys = value; } }///<summary>jlys</summary>

        /// <summary>jlysid</summary>
        [DataMember]
        public string jlysid { get { return _jlysid; } set { _jlysid = value; } }///<summary>jlysid</summary>

        /// <summary>单位ID</summary>
        [DataMember]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }///<summary>单位ID</summary>

        /// <summary>zt</summary>
        [DataMember]
        public byte State { get { return _zt; } set { _zt = value; } }///<summary>zt</summary>

        /// <summary>更新日期</summary>
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }///<summary>更新日期</summary>
    }
}
