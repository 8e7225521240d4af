/*
 * Represents one record row as a serializable data contract: each column has a private backing
 * field and a public property, and each summary names the column. When the object is built with
 * new, strings start as String.Empty, Passed as false, and the dates and Status as the
 * eroDefaultValue defaults. Setters replace these values with no checks. The record links to a
 * plan and an order only through the PlanId and OrderId strings, and nothing here verifies them.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using eroSQLHelper = eroStandComm.SqlHelper;
using eroDefaultValue = eroStandComm.DefaultValue;

namespace Database
{
    /// <summary>
    /// Each DataMember property is serialized under its property name, so zl_state keeps that exact
    /// spelling on the wire.
    /// </summary>
    [DataContract()]
    public class QualityRecord
    {
        #region - 定义数据项 -

        #region 数据库字段

        /// <summary>
        /// Field initializers do not run on deserialization. Members absent from the payload
        /// therefore come back null, false, zero or default(DateTime) rather than the defaults set
        /// here.
        /// </summary>
        private string _yhid = String.Empty;
        /// <summary>
        /// yhid
        /// </summary>
        [DataMember()]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        private string _sjid = String.Empty;
        /// <summary>
        /// sjid
        /// </summary>
        [DataMember()]
        public string EventId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }

        /// <summary>
        /// PlanId and OrderId are plain strings. An empty value is allowed, and neither is checked
        /// against any plan or order.
        /// </summary>
        private string _jhid = String.Empty;
        /// <summary>
        /// jhid
        /// </summary>
        [DataMember()]
        public string PlanId
        {
            get { return _jhid; }
            set { _jhid = value; }
        }

        private string _ycfid = String.Empty;
        /// <summary>
        /// ycfid
        /// </summary>
        [DataMember()]
        public string OrderId
        {
            get { return _ycfid; }
            set { _ycfid = value; }
        }

        /// <summary>
        /// RecordDate starts at eroDefaultValue.DefaultValueForNullDate. A record whose date was
        /// never set carries that value, not the time it was created.
        /// </summary>
        private DateTime _zlrq = eroDefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// zlrq
        /// </summary>
        [DataMember()]
        public DateTime RecordDate
        {
            get { return _zlrq; }
            set { _zlrq = value; }
        }

        /// <summary>
        /// ItemId and ItemName are stored separately, so a record keeps whatever ItemName it was
        /// given even if the item is later renamed, unless the caller updates it.
        /// </summary>
        private string _zlxm_id = String.Empty;
        /// <summary>
        /// zlxm_id
        /// </summary>
        [DataMember()]
        public string ItemId
        {
            get { return _zlxm_id; }
            set { _zlxm_id = value; }
        }

        private string _zlxm_mc = String.Empty;
        /// <summary>
        /// zlxm_mc
        /// </summary>
        [DataMember()]
        public string ItemName
        {
            get { return _zlxm_mc; }
            set { _zlxm_mc = value; }
        }

        private string _zllr = String.Empty;
        /// <summary>
        /// zllr
        /// </summary>
        [DataMember()]
        public string EnteredBy
        {
            get { return _zllr; }
            set { _zllr = value; }
        }

        private string _brqk = String.Empty;
        /// <summary>
        /// brqk
        /// </summary>
        [DataMember()]
        public string PatientCondition
        {
            get { return _brqk; }
            set { _brqk = value; }
        }

        private string _zlksid = String.Empty;
        /// <summary>
        /// zlksid
        /// </summary>
        [DataMember()]
        public string DeptId
        {
            get { return _zlksid; }
            set { _zlksid = value; }
        }

        private string _zlksmc = String.Empty;
        /// <summary>
        /// zlksmc
        /// </summary>
        [DataMember()]
        public string DeptName
        {
            get { return _zlksmc; }
            set { _zlksmc = value; }
        }

        /// <summary>
        /// Operator/OperatorId and Recorder/RecorderId are pairs of independent strings; setting a
        /// name never fills or checks the matching id.
        /// </summary>
        private string _zlr = String.Empty;
        /// <summary>
        /// zlr
        /// </summary>
        [DataMember()]
        public string Operator
        {
            get { return _zlr; }
            set { _zlr = value; }
        }

        private string _zlrid = String.Empty;
        /// <summary>
        /// zlrid
        /// </summary>
        [DataMember()]
        public string OperatorId
        {
            get { return _zlrid; }
            set { _zlrid = value; }
        }

        /// <summary>
        /// Passed and zl_state are separate: the flag does not set the text, and a true Passed with
        /// an empty zl_state is stored as given.
        /// </summary>
        private Boolean _zl = false;
        /// <summary>
        /// zl
        /// </summary>
        [DataMember()]
        public Boolean Passed
        {
            get { return _zl; }
            set { _zl = value; }
        }

        private string _zl_state = String.Empty;
        /// <summary>
        /// zl_state
        /// </summary>
        [DataMember()]
        public string zl_state
        {
            get { return _zl_state; }
            set { _zl_state = value; }
        }

        private string _jlr = String.Empty;
        /// <summary>
        /// jlr
        /// </summary>
        [DataMember()]
        public string Recorder
        {
            get { return _jlr; }
            set { _jlr = value; }
        }

        private string _jlrid = String.Empty;
        /// <summary>
        /// jlrid
        /// </summary>
        [DataMember()]
        public string RecorderId
        {
            get { return _jlrid; }
            set { _jlrid = value; }
        }

        private string _dwid = String.Empty;
        /// <summary>
        /// dwid
        /// </summary>
        [DataMember()]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// Remarks holds free text with no length or content check in this class.
        /// </summary>
        private string _bzsm = String.Empty;
        /// <summary>
        /// bzsm
        /// </summary>
        [DataMember()]
        public string Remarks
        {
            get { return _bzsm; }
            set { _bzsm = value; }
        }

        /// <summary>
        /// Status is a Byte, so values run from 0 to 255, and larger integers need an explicit
        /// cast, which can wrap.
        /// </summary>
        private Byte _zt = eroDefaultValue.DefaultValueForByte;
        /// <summary>
        /// zt
        /// </summary>
        [DataMember()]
        public Byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// No setter updates last_modified; the caller must set it.
        /// </summary>
        private DateTime _last_modified = eroDefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// last_modified
        /// </summary>
        [DataMember()]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion


        #endregion
    }

}
