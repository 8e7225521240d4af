/*
 * Holds one scored detail row for a batch: the item code and name, whether it was sampled, its
 * result text, a pass flag, and a standard score beside the score awarded. Each public property
 * wraps one private field with no checks and is marked DataMember, so it is serialized under its
 * property name. Level1, Level2, SeqNo and Status are bytes and take only 0 to 255. Nothing here
 * relates Score to StandardScore or sets IsPassed from them.
 */
using System;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;
namespace Database {
    [DataContract]
    public class SampleSummaryDetail {
        public SampleSummaryDetail() {}
        #region Model
        private string _yhid=string.Empty;
        private string _sjid=string.Empty;
        private string _pcid=string.Empty;
        /// <summary>
        /// IsCapable and the other two bool fields start false, which is also what a serializer
        /// that skips initializers would leave.
        /// </summary>
        private bool _zcnl=false;
        private byte _yl1=eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The Level2 setter accepts any byte, so values other than those listed on its summary are
        /// stored as given.
        /// </summary>
        private byte _yl2=eroStandComm.DefaultValue.DefaultValueForByte;
        private string _lb=string.Empty;
        /// <summary>
        /// SeqNo is a byte here but an int in BatchDetail2 and ItemRecord20, so copying 256 from
        /// those classes through an unchecked cast gives 0.
        /// </summary>
        private byte _xh=eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dm=string.Empty;
        private string _mc=string.Empty;
        private bool _ypc=false;
        private string _jg=string.Empty;
        /// <summary>
        /// IsPassed is stored, not computed, so it stays as set even if Score later changes.
        /// </summary>
        private bool _tg=false;
        /// <summary>
        /// StandardScore and Score are decimals, so a fractional value such as 2.5 is kept exactly;
        /// both start from the DefaultValueForDecimal constant.
        /// </summary>
        private decimal _bzpf=eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _df=eroStandComm.DefaultValue.DefaultValueForDecimal;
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
        [DataMember]
        public bool IsCapable {
            set{ _zcnl=value;}
            get{return _zcnl;}
        }
        /// <summary>
        /// 0人为能力,1--5 表示减分难度，用于单音
        /// </summary>
        [DataMember]
        public byte Level1 {
            set{ _yl1=value;}
            get{return _yl1;}
        }
        /// <summary>
        /// 0:优,3:一等,6:二等, 9:三等，12：单独,15:人为能力
        /// </summary>
        [DataMember]
        public byte Level2 {
            set{ _yl2=value;}
            get{return _yl2;}
        }
        /// <summary>
        /// 单独音的类别
        /// </summary>
        [DataMember]
        public string Category {
            set{ _lb=value;}
            get{return _lb;}
        }
        /// <summary>
        /// 单独音显示在report1的xh
        /// </summary>
        [DataMember]
        public byte SeqNo {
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
        /// <summary>
        /// 五度、七度、九度、十一度
        /// </summary>
        [DataMember]
        public string Result {
            set{ _jg=value;}
            get{return _jg;}
        }
        [DataMember]
        public bool IsPassed {
            set{ _tg=value;}
            get{return _tg;}
        }
        [DataMember]
        public decimal StandardScore {
            set{ _bzpf=value;}
            get{return _bzpf;}
        }
        [DataMember]
        public decimal Score {
            set{ _df=value;}
            get{return _df;}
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
        /// Where last_modified appears in serialized output comes from sorting by member name, not
        /// from its being declared last, because no DataMember sets an Order.
        /// </summary>
        [DataMember]
        public DateTime last_modified {
            set{ _last_modified=value;}
            get{return _last_modified;}
        }
        #endregion Model
    }
}
