/*
 * Holds one configurable query condition as a serializable record. It stores the condition's id
 * and parent id, the table and prefix it reads, and flags with assembly names for custom condition
 * and output handling. It also stores how the condition is typed, displayed and filled, plus
 * status, last-modified time and module id. Each public property reads and writes one private
 * field with no checks. Only the properties carry [DataMember], so DataContractSerializer reads
 * and writes them by property name while the fields stay internal. New instances get empty
 * strings, false and DefaultValue constants, but deserialization skips field initializers, so a
 * member missing from incoming data comes back null or the type default.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 各功能自定义字段
    /// </summary>
    [DataContract]
    public class AdvancedQuery
    {
        /// <summary>
        /// No DataMember Name is set, so each property name is also its serialized member name;
        /// renaming id or any property below breaks data already serialized under the old name.
        /// </summary>
        private string _id = string.Empty;
        
        //ID，系统生成，不允许修改[PK]
        [DataMember]
        public string id
        {
            get {return _id;}
            // The setter stores the value as given, so null is accepted and the getter then
            // returns null despite the empty-string initializer.
            set {_id = value;}
        }

        /// <summary>
        /// ParentId only stores the parent's id string; this class does not look up the parent or
        /// check that it exists.
        /// </summary>
        private string _pid = string.Empty;
        
        //父ID，用于关联父级关联[NULL]
        [DataMember]
        public string ParentId
        {
            get {return _pid;}
            set {_pid = value;}
        }

        private string _tb_database = string.Empty;
        
        //表和数据库[NULL]
        [DataMember]
        public string tb_database
        {
            get {return _tb_database;}
            set {_tb_database = value;}
        }

        private string _qz = string.Empty;
        
        //表前缀[NULL]
        [DataMember]
        public string Prefix
        {
            get {return _qz;}
            set {_qz = value;}
        }

        /// <summary>
        /// method and method_database are independent fields; setting the flag to true does not
        /// fill or check the assembly name, so callers set both together.
        /// </summary>
        private bool _method = false;
        
        //是否需要改写条件方法[NULL]
        [DataMember]
        public bool method
        {
            get {return _method;}
            set {_method = value;}
        }

        private string _method_database = string.Empty;
        
        //条件方法程序集，如果需要自行改写逻辑，将按照此程序集找逻辑处理模块[NULL]
        [DataMember]
        public string method_database
        {
            get {return _method_database;}
            set {_method_database = value;}
        }

        private string _method_sm = string.Empty;
        
        //条件方法说明[NULL]
        [DataMember]
        public string method_sm
        {
            get {return _method_sm;}
            set {_method_sm = value;}
        }

        private string _method_hz = string.Empty;
        
        //条件方法后缀[NULL]
        [DataMember]
        public string method_hz
        {
            get {return _method_hz;}
            set {_method_hz = value;}
        }

        /// <summary>
        /// n_method pairs with n_method_database and n_method_sm the way method pairs with its
        /// fields; the output side has no counterpart to method_hz.
        /// </summary>
        private bool _n_method = false;
        
        //是否需要自定义输出逻辑[NULL]
        [DataMember]
        public bool n_method
        {
            get {return _n_method;}
            set {_n_method = value;}
        }

        private string _n_method_database = string.Empty;
        
        //输出方法程序集[NULL]
        [DataMember]
        public string n_method_database
        {
            get {return _n_method_database;}
            set {_n_method_database = value;}
        }

        private string _n_method_sm = string.Empty;
        
        //输出方法说明[NULL]
        [DataMember]
        public string n_method_sm
        {
            get {return _n_method_sm;}
            set {_n_method_sm = value;}
        }

        private string _name = string.Empty;
        
        //名字，对象，配合取到名称[NULL]
        [DataMember]
        public string name
        {
            get {return _name;}
            set {_name = value;}
        }

        private string _mc = string.Empty;
        
        //名称,上面取到的名称，界面所见条件名称[NULL]
        [DataMember]
        public string DisplayName
        {
            get {return _mc;}
            set {_mc = value;}
        }

        private string _type = string.Empty;
        
        //条件类型[NULL]
        [DataMember]
        public string type
        {
            get {return _type;}
            set {_type = value;}
        }

        private string _dom = string.Empty;
        
        //界面输出类型[NULL]
        [DataMember]
        public string Domain
        {
            get {return _dom;}
            set {_dom = value;}
        }

        private string _dataType = string.Empty;
        
        //条件数据项类型[NULL]
        [DataMember]
        public string dataType
        {
            get {return _dataType;}
            set {_dataType = value;}
        }

        /// <summary>
        /// dataValue is one string, so splitting it into table and column is left to whoever reads
        /// it.
        /// </summary>
        private string _dataValue = string.Empty;
        
        //条件数据项值来自(如果是非指定值): 表.列[NULL]
        [DataMember]
        public string dataValue
        {
            get {return _dataValue;}
            set {_dataValue = value;}
        }

        private string _dataList = string.Empty;
        
        //条件单选或者复选固定数据项列表内容[NULL]
        [DataMember]
        public string dataList
        {
            get {return _dataList;}
            set {_dataList = value;}
        }

        /// <summary>
        /// IsDefault is a bool on each record, so this class cannot keep the single-default rule
        /// across sibling records.
        /// </summary>
        private bool _def = false;
        
        //缺省选择项；只能单项[NULL]
        [DataMember]
        public bool IsDefault
        {
            get {return _def;}
            set {_def = value;}
        }

        private bool _export = false;
        
        //导出时是否列出[NULL]
        [DataMember]
        public bool export
        {
            get {return _export;}
            set {_export = value;}
        }

        private bool _filter = false;
        
        //过滤[NULL]
        [DataMember]
        public bool filter
        {
            get {return _filter;}
            set {_filter = value;}
        }

        /// <summary>
        /// Status and last_modified start from constants in eroStandComm's DefaultValue, not from
        /// literals, so their initial values come from that library.
        /// </summary>
        private Byte _zt = DefaultValue.DefaultValueForByte;
        
        //状态[NULL]
        [DataMember]
        public Byte Status
        {
            get {return _zt;}
            set {_zt = value;}
        }

        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        
        //最后修改时间[NULL]
        [DataMember]
        public DateTime last_modified
        {
            get {return _last_modified;}
            set {_last_modified = value;}
        }

        private string _mkid = string.Empty;
        
        //模块ID[NULL]
        [DataMember]
        public string ModuleId
        {
            get {return _mkid;}
            set {_mkid = value;}
        }

    }

}
