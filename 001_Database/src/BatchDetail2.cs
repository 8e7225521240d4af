/*
 * Holds one detail row keyed by user, data and batch identifiers, as a plain property bag with no
 * behaviour of its own. Each public property reads and writes exactly one private field. The
 * class-level DataContract, with a DataMember on each of its seventeen properties, puts every
 * value on the serialized contract under its property name. No property checks or converts its
 * value, so whatever a caller assigns is what gets stored and serialized.
 */
using System;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;
namespace Database {
    [DataContract]
    public class BatchDetail2 {
        /// <summary>
        /// The constructor does nothing, so a new instance takes its starting values from the field
        /// initializers below, and its strings begin as empty rather than null.
        /// </summary>
        public BatchDetail2() {}
        #region Model
        /// <summary>
        /// Strings start as string.Empty and the other fields start from eroStandComm.DefaultValue
        /// constants. When DataContractSerializer builds the object instead, it skips constructors
        /// and these initializers, so members missing from the payload stay null, 0, false or
        /// DateTime.MinValue.
        /// </summary>
        private string _yhid=string.Empty;
        private string _sjid=string.Empty;
        private string _pcid=string.Empty;
        private int _xh=eroStandComm.DefaultValue.DefaultValueForInt;
        private string _dm=string.Empty;
        private string _lb=string.Empty;
        private string _mc=string.Empty;
        private bool _ypc=false;
        private string _jg=string.Empty;
        private byte _pf=eroStandComm.DefaultValue.DefaultValueForByte;
        private string _bz=string.Empty;
        private byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid=string.Empty;
        private DateTime _bbh=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _scrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _scczyxm=string.Empty;
        private DateTime _last_modified=eroStandComm.DefaultValue.DefaultValueForNullDate;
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
        /// <summary>
        /// SeqNo is an int here, while SampleSummaryDetail stores its SeqNo as a byte, so copying
        /// between the two needs a cast.
        /// </summary>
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
        public string Category {
            set{ _lb=value;}
            get{return _lb;}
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
        public byte Points {
            set{ _pf=value;}
            get{return _pf;}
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
        /// <summary>
        /// The data member name follows the property name, so this one is serialized as
        /// last_modified, unlike the Pascal-case names above it.
        /// </summary>
        [DataMember]
        public DateTime last_modified {
            set{ _last_modified=value;}
            get{return _last_modified;}
        }
        #endregion Model
    }
}
