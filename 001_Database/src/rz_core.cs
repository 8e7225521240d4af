/*
 * Records one operation log entry as a serializable data contract. It holds the event id; module
 * id and name; operation type; operator unit and operator, each as a name and an id; operation
 * date and description; the PrintTemplate and dybid strings; status; and last-modified time. Each
 * property is a plain get/set over one private field. Only the properties are data members, so
 * DataContractSerializer uses their names as member names. Names are stored as copied strings
 * beside ids, so an entry keeps the text it was given even if the source record changes later.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 信息采集系统操作日志
    /// </summary>
    [DataContract]
    public class rz_core
    {

        private string _sjid = string.Empty;

        //事件ID[PK]
        [DataMember]
        public string EventId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }

        private string _mkid = string.Empty;

        //模块ID[NULL]
        [DataMember]
        public string ModuleId
        {
            get { return _mkid; }
            set { _mkid = value; }
        }

        private string _mkmc = string.Empty;

        //模块名称[NULL]
        [DataMember]
        public string ModuleName
        {
            get { return _mkmc; }
            set { _mkmc = value; }
        }

        private string _czlx = string.Empty;

        //操作类型[NULL]
        [DataMember]
        public string OperationType
        {
            get { return _czlx; }
            set { _czlx = value; }
        }

        private string _czdwmc = string.Empty;

        //操作单位名称[NULL]
        [DataMember]
        public string OperatorUnitName
        {
            get { return _czdwmc; }
            set { _czdwmc = value; }
        }

        private string _czdwid = string.Empty;

        //操作单位ID[NULL]
        [DataMember]
        public string OperatorUnitId
        {
            get { return _czdwid; }
            set { _czdwid = value; }
        }

        private string _czyxm = string.Empty;

        //操作员姓名[NULL]
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }

        private string _czyid = string.Empty;

        //操作员ID[NULL]
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }

        /// <summary>
        /// OperationDate and last_modified are separate values; setting one does not touch the
        /// other.
        /// </summary>
        private DateTime _czrq = DefaultValue.DefaultValueForNullDate;

        //操作日期[NULL]
        [DataMember]
        public DateTime OperationDate
        {
            get { return _czrq; }
            set { _czrq = value; }
        }

        private string _czsm = string.Empty;

        //操作说明[NULL]
        [DataMember]
        public string OperationDescription
        {
            get { return _czsm; }
            set { _czsm = value; }
        }

        private string _dyb = string.Empty;

        [DataMember]
        public string PrintTemplate
        {
            get { return _dyb; }
            set { _dyb = value; }
        }

        /// <summary>
        /// dybid uses its field's name as the property name, and that name is what appears in
        /// serialized data.
        /// </summary>
        private string _dybid = string.Empty;

        [DataMember]
        public string dybid
        {
            get { return _dybid; }
            set { _dybid = value; }
        }

        /// <summary>
        /// Status is a Byte starting at DefaultValue.DefaultValueForByte; this class gives its
        /// values no meaning.
        /// </summary>
        private Byte _zt = DefaultValue.DefaultValueForByte;

        //状态[NULL]
        [DataMember]
        public Byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }

        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        //最后修改时间[PK]
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    }

}
