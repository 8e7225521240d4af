/*
 * Holds one record as a data-contract object: seven [DataMember] properties, each reading and
 * writing one private field with no checks.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class dm_jtet_bjzd
    {
        /// <summary>
        /// Deserializing with DataContractSerializer skips this constructor and the field
        /// initializers.
        /// </summary>
        public dm_jtet_bjzd()
        { }
        #region Model
        private string _yhid = string.Empty;
        /// <summary>
        /// ParentId is an int here, unlike the string ParentId of AnalysisTarget and
        /// TemplateDetailRecord, so matching across those types needs a conversion.
        /// </summary>
        private int _sjid = DefaultValue.DefaultValueForInt;
        private string _bh = string.Empty;
        private string _lr = string.Empty;
        private string _syz_jb = string.Empty;
        private string _syz_qd = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        [DataMember]
        public int ParentId
        {
            set { _sjid = value; }
            get { return _sjid; }
        }
        [DataMember]
        public string Code
        {
            set { _bh = value; }
            get { return _bh; }
        }
        [DataMember]
        public string EntryName
        {
            set { _lr = value; }
            get { return _lr; }
        }
        [DataMember]
        public string GradeLevel
        {
            set { _syz_jb = value; }
            get { return _syz_jb; }
        }
        [DataMember]
        public string StartCode
        {
            set { _syz_qd = value; }
            get { return _syz_qd; }
        }
        /// <summary>
        /// The lower-case name last_modified is also the contract name, and the value changes only
        /// when a caller sets it.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model
    }
}
