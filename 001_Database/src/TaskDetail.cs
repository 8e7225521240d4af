/*
 * Holds one task row for a batch, with a tier and six numbered zones, each zone stored as an
 * answer byte and a score byte. Each public property is a direct getter and setter over one
 * private field and is marked DataMember, so all twenty values are serialized under their property
 * names. No total across zones is stored or computed. IsRemoved is only a flag; setting it removes
 * nothing here.
 */
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;
namespace Database {
    [DataContract]
    public class TaskDetail {
        public TaskDetail() {}
        #region Model
        private string _yhid=string.Empty;
        private string _sjid=string.Empty;
        private string _pcid=string.Empty;
        /// <summary>
        /// Tier and the zone fields are bytes, so each holds 0 to 255 and starts from the
        /// DefaultValueForByte constant.
        /// </summary>
        private byte _th=eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Each Answer sits beside the Score with the same zone number. They are separate fields
        /// rather than an array, so code that walks the zones in a loop has to map each number to
        /// its property by hand.
        /// </summary>
        private byte _z1_da=eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Adding the six scores is promoted to int in C#, so a total of up to 6 × 255 = 1530 does
        /// not wrap. Assigning that total back to a byte needs a cast, which wraps in an unchecked
        /// context.
        /// </summary>
        private byte _z1_df=eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _z2_da=eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _z2_df=eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _z3_da=eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _z3_df=eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _z4_da=eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _z4_df=eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _z5_da=eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _z5_df=eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _z6_da=eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _z6_df=eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid=string.Empty;
        /// <summary>
        /// GroupId and UnitId are plain strings, and no link between them is checked here.
        /// </summary>
        private string _jqid=string.Empty;
        /// <summary>
        /// IsRemoved starts false. A serializer that bypasses initializers would also give false,
        /// so this default holds either way.
        /// </summary>
        private bool _tb_ysc=false;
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
        public byte Tier {
            set{ _th=value;}
            get{return _th;}
        }
        [DataMember]
        public byte Zone1Answer {
            set{ _z1_da=value;}
            get{return _z1_da;}
        }
        [DataMember]
        public byte Zone1Score {
            set{ _z1_df=value;}
            get{return _z1_df;}
        }
        [DataMember]
        public byte Zone2Answer {
            set{ _z2_da=value;}
            get{return _z2_da;}
        }
        [DataMember]
        public byte Zone2Score {
            set{ _z2_df=value;}
            get{return _z2_df;}
        }
        [DataMember]
        public byte Zone3Answer {
            set{ _z3_da=value;}
            get{return _z3_da;}
        }
        [DataMember]
        public byte Zone3Score {
            set{ _z3_df=value;}
            get{return _z3_df;}
        }
        [DataMember]
        public byte Zone4Answer {
            set{ _z4_da=value;}
            get{return _z4_da;}
        }
        [DataMember]
        public byte Zone4Score {
            set{ _z4_df=value;}
            get{return _z4_df;}
        }
        [DataMember]
        public byte Zone5Answer {
            set{ _z5_da=value;}
            get{return _z5_da;}
        }
        [DataMember]
        public byte Zone5Score {
            set{ _z5_df=value;}
            get{return _z5_df;}
        }
        [DataMember]
        public byte Zone6Answer {
            set{ _z6_da=value;}
            get{return _z6_da;}
        }
        [DataMember]
        public byte Zone6Score {
            set{ _z6_df=value;}
            get{return _z6_df;}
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
        public string GroupId {
            set{ _jqid=value;}
            get{return _jqid;}
        }
        [DataMember]
        public bool IsRemoved {
            set{ _tb_ysc=value;}
            get{return _tb_ysc;}
        }
        #endregion Model
    }
}
