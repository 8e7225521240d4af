/*
 * Holds one flat record as a data contract for DataContractSerializer, with each value in a
 * private field reached through a [DataMember] property that passes it through with no checks.
 * Besides strings and four DateTime fields, it carries two int fields, xy1 and xy2, and a byte,
 * zt. Every field starts from string.Empty or an eroStandComm.DefaultValue constant, and no member
 * depends on another.
 */
using System;
using System.Runtime.Serialization;
namespace Database
{
    [DataContract]
    public class rz_sj_jhsy_mzfhjl_mx
    {
        string _rzid = string.Empty;
        string _czyid = string.Empty;
        string _czyxm = string.Empty;
        DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _status = string.Empty;
        string _rzbz = string.Empty;
        string _yhid = string.Empty;
        /// <summary>
        /// hfid and jcid are plain strings; nothing here checks that they are non-empty or match
        /// anything else, so a record can be built with either left as string.Empty.
        /// </summary>
        string _hfid = string.Empty;
        string _jcid = string.Empty;
        DateTime _jcsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _steward = string.Empty;
        /// <summary>
        /// Both ints start from DefaultValueForInt only when the instance is made with new;
        /// deserialization skips the initializers, so a missing xy1 or xy2 comes back as 0.
        /// </summary>
        int _xy1 = eroStandComm.DefaultValue.DefaultValueForInt;
        int _xy2 = eroStandComm.DefaultValue.DefaultValueForInt;
        string _xl = string.Empty;
        string _spo2 = string.Empty;
        string _vas = string.Empty;
        string _exot = string.Empty;
        string _qt = string.Empty;
        string _cl = string.Empty;
        string _sntsqk = string.Empty;
        string _jlysid = string.Empty;
        string _jlys = string.Empty;
        DateTime _jlrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _dwid = string.Empty;
        byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Construction with new is the only path here that applies the field defaults above; the
        /// empty body adds nothing after them.
        /// </summary>
        public rz_sj_jhsy_mzfhjl_mx():base()
        {

                
        }


        [DataMember]
        public string rzid
        {
            get
            {
                return _rzid;
            }
            set
            {
                _rzid = value;
            }
        }


        [DataMember]
        public string czyid
        {
            get
            {
                return _czyid;
            }
            set
            {
                _czyid = value;
            }
        }


        [DataMember]
        public string czyxm
        {
            get
            {
                return _czyxm;
            }
            set
            {
                _czyxm = value;
            }
        }


        [DataMember]
        public System.DateTime rq
        {
            get
            {
                return _rq;
            }
            set
            {
                _rq = value;
            }
        }


        [DataMember]
        public string status
        {
            get
            {
                return _status;
            }
            set
            {
                _status = value;
            }
        }


        [DataMember]
        public string rzbz
        {
            get
            {
                return _rzbz;
            }
            set
            {
                _rzbz = value;
            }
        }


        [DataMember]
        public string yhid
        {
            get
            {
                return _yhid;
            }
            set
            {
                _yhid = value;
            }
        }


        [DataMember]
        public string hfid
        {
            get
            {
                return _hfid;
            }
            set
            {
                _hfid = value;
            }
        }


        [DataMember]
        public string jcid
        {
            get
            {
                return _jcid;
            }
            set
            {
                _jcid = value;
            }
        }


        /// <summary>
        /// jcsj and jlrq are separate dates with no ordering check between them, so jlrq may be
        /// earlier than jcsj and both are stored as given.
        /// </summary>
        [DataMember]
        public System.DateTime jcsj
        {
            get
            {
                return _jcsj;
            }
            set
            {
                _jcsj = value;
            }
        }


        [DataMember]
        public string steward
        {
            get
            {
                return _steward;
            }
            set
            {
                _steward = value;
            }
        }


        /// <summary>
        /// Accepts any int, including negatives and int.MaxValue; no range check is made, and
        /// nothing compares xy1 with xy2.
        /// </summary>
        [DataMember]
        public int xy1
        {
            get
            {
                return _xy1;
            }
            set
            {
                _xy1 = value;
            }
        }


        [DataMember]
        public int xy2
        {
            get
            {
                return _xy2;
            }
            set
            {
                _xy2 = value;
            }
        }


        /// <summary>
        /// xl, spo2, vas and exot are stored as text, unlike xy1 and xy2, so values such as "12" or
        /// "" are kept as given and any numeric parsing is left to callers.
        /// </summary>
        [DataMember]
        public string xl
        {
            get
            {
                return _xl;
            }
            set
            {
                _xl = value;
            }
        }


        [DataMember]
        public string spo2
        {
            get
            {
                return _spo2;
            }
            set
            {
                _spo2 = value;
            }
        }


        [DataMember]
        public string vas
        {
            get
            {
                return _vas;
            }
            set
            {
                _vas = value;
            }
        }


        [DataMember]
        public string exot
        {
            get
            {
                return _exot;
            }
            set
            {
                _exot = value;
            }
        }


        [DataMember]
        public string qt
        {
            get
            {
                return _qt;
            }
            set
            {
                _qt = value;
            }
        }


        [DataMember]
        public string cl
        {
            get
            {
                return _cl;
            }
            set
            {
                _cl = value;
            }
        }


        [DataMember]
        public string sntsqk
        {
            get
            {
                return _sntsqk;
            }
            set
            {
                _sntsqk = value;
            }
        }


        /// <summary>
        /// jlysid and jlys are independent; assigning one leaves the other untouched, so they can
        /// disagree.
        /// </summary>
        [DataMember]
        public string jlysid
        {
            get
            {
                return _jlysid;
            }
            set
            {
                _jlysid = value;
            }
        }


        [DataMember]
        public string jlys
        {
            get
            {
                return _jlys;
            }
            set
            {
                _jlys = value;
            }
        }


        [DataMember]
        public System.DateTime jlrq
        {
            get
            {
                return _jlrq;
            }
            set
            {
                _jlrq = value;
            }
        }


        [DataMember]
        public string dwid
        {
            get
            {
                return _dwid;
            }
            set
            {
                _dwid = value;
            }
        }


        /// <summary>
        /// A byte again holds 0 to 255; casting an int variable holding -1 gives 255 in an
        /// unchecked context and throws OverflowException in a checked one.
        /// </summary>
        [DataMember]
        public byte zt
        {
            get
            {
                return _zt;
            }
            set
            {
                _zt = value;
            }
        }


        /// <summary>
        /// No setter refreshes this value; it holds only what was last assigned to it directly.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            set
            {
                _last_modified = value;
            }
        }

    }
}
