/*
 * Carries one item record tied to a user, a data entry and a batch, as a serializable property bag
 * with no logic. Each public property is a plain getter and setter over its own private field and
 * is marked DataMember, so all seventeen values go on the data contract under their property
 * names. It shares most of its members with BatchDetail2 but has Quantity and AbnormalStatus where
 * that class has Category and Points.
 */
using System;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;
namespace Database {
    [DataContract]
    public class ItemRecord20 {
        public ItemRecord20() {}
        #region Model
        private string _yhid=string.Empty;
        private string _sjid=string.Empty;
        private string _pcid=string.Empty;
        private int _xh=eroStandComm.DefaultValue.DefaultValueForInt;
        private string _dm=string.Empty;
        private string _mc=string.Empty;
        private bool _ypc=false;
        private string _jg=string.Empty;
        /// <summary>
        /// Quantity is kept as a string, so any numeric use needs parsing by the caller, and its
        /// starting value is an empty string rather than zero.
        /// </summary>
        private string _jl=string.Empty;
        private string _ycqk=string.Empty;
        private string _bz=string.Empty;
        private byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid=string.Empty;
        /// <summary>
        /// VersionNo is a DateTime, not a number, and starts at the DefaultValueForNullDate
        /// constant; no code here compares or advances it.
        /// </summary>
        private DateTime _bbh=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _scrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _scczyxm=string.Empty;
        private DateTime _last_modified=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// No DataMember here sets an Order, so DataContractSerializer writes members sorted by
        /// name rather than in declaration order. Moving a property leaves the serialized layout
        /// unchanged, but renaming one changes it.
        /// </summary>
        [DataMember]
        public string UserId {
            set{ _yhid=value;}
            get{return _yhid;}
        }
        [DataMember]
        public string DataId {
            set{ _sjid=value;}
            get{return _sjid;}
        }
        [DataMember]
        public string BatchId {
            set{ _pcid=value;}
            get{return _pcid;}
        }
        [DataMember]
        public int SeqNo {
            set{ _xh=value;}
            get{return _xh;}
        }
        [DataMember]
        public string Code {
            set{ _dm=value;}
            get{return _dm;}
        }
        [DataMember]
        public string Name {
            set{ _mc=value;}
            get{return _mc;}
        }
        [DataMember]
        public bool IsSampled {
            set{ _ypc=value;}
            get{return _ypc;}
        }
        [DataMember]
        public string Result {
            set{ _jg=value;}
            get{return _jg;}
        }
        [DataMember]
        public string Quantity {
            set{ _jl=value;}
            get{return _jl;}
        }
        [DataMember]
        public string AbnormalStatus {
            set{ _ycqk=value;}
            get{return _ycqk;}
        }
        [DataMember]
        public string Remark {
            set{ _bz=value;}
            get{return _bz;}
        }
        [DataMember]
        public byte Status {
            set{ _zt=value;}
            get{return _zt;}
        }
        [DataMember]
        public string UnitId {
            set{ _dwid=value;}
            get{return _dwid;}
        }
        [DataMember]
        public DateTime VersionNo {
            set{ _bbh=value;}
            get{return _bbh;}
        }
        [DataMember]
        public DateTime ProducedDate {
            set{ _scrq=value;}
            get{return _scrq;}
        }
        [DataMember]
        public string ProducedBy {
            set{ _scczyxm=value;}
            get{return _scczyxm;}
        }
        [DataMember]
        public DateTime last_modified {
            set{ _last_modified=value;}
            get{return _last_modified;}
        }
        #endregion Model
    }
}
