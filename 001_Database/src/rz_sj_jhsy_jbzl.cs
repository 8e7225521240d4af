/*
 * Holds another flat record as a data contract for DataContractSerializer, with each value in a
 * private field reached only through a pass-through [DataMember] property that does no validation
 * or conversion. It mixes more value types than the other classes here: a bool, three bytes and a
 * decimal sit alongside four DateTime fields and the strings. Each field starts at false, at
 * string.Empty or at an eroStandComm.DefaultValue constant, and the members are independent, so no
 * call order matters.
 */
using System;
using System.Runtime.Serialization;
namespace Database
{
    /// <summary>
    /// Only the [DataMember] properties are serialized, and the class and property names form the
    /// wire names, so renaming either breaks binding with data already exchanged under the old
    /// names.
    /// </summary>
    [DataContract]
    public class rz_sj_jhsy_jbzl
    {
        string _rzid = string.Empty;
        string _czyid = string.Empty;
        string _czyxm = string.Empty;
        DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _status = string.Empty;
        string _rzbz = string.Empty;
        string _yhid = string.Empty;
        string _grid = string.Empty;
        string _daid = string.Empty;
        string _xm = string.Empty;
        string _xb = string.Empty;
        string _lxdh = string.Empty;
        string _zy = string.Empty;
        string _gzdw = string.Empty;
        string _yb = string.Empty;
        /// <summary>
        /// The bool starts at false, and because EmitDefaultValue stays true, false is written even
        /// when brq was never set, so a reader cannot tell an unset value from an explicit false.
        /// </summary>
        bool _brq = false;
        /// <summary>
        /// Both byte fields hold 0 to 255 and start from DefaultValueForByte; an int variable cast
        /// to byte wraps in an unchecked context, so 256 becomes 0.
        /// </summary>
        byte _pxmz_nx = eroStandComm.DefaultValue.DefaultValueForByte;
        byte _jyq_fz_nx = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// decimal keeps exact base-10 digits, so 0.1 is stored without binary rounding; nothing
        /// here rounds or scales it, and its starting value comes from DefaultValueForDecimal.
        /// </summary>
        decimal _jyq_ws = eroStandComm.DefaultValue.DefaultValueForDecimal;
        string _jyq_dw = string.Empty;
        DateTime _mcyj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _ycs_mcrsjj = string.Empty;
        string _bs_bys = string.Empty;
        string _bs_gms = string.Empty;
        string _bs_jws = string.Empty;
        string _bs_jws_qt = string.Empty;
        DateTime _djrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _djr = string.Empty;
        string _djrid = string.Empty;
        string _dwid = string.Empty;
        byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// For instances made with new, the initializers run before this empty body.
        /// Deserialization bypasses both, so members absent from the input come back as false for
        /// brq, zero for the bytes and jyq_ws, and null for the strings.
        /// </summary>
        public rz_sj_jhsy_jbzl():base()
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
        public string grid
        {
            get
            {
                return _grid;
            }
            set
            {
                _grid = value;
            }
        }


        [DataMember]
        public string daid
        {
            get
            {
                return _daid;
            }
            set
            {
                _daid = value;
            }
        }


        [DataMember]
        public string xm
        {
            get
            {
                return _xm;
            }
            set
            {
                _xm = value;
            }
        }


        [DataMember]
        public string xb
        {
            get
            {
                return _xb;
            }
            set
            {
                _xb = value;
            }
        }


        [DataMember]
        public string lxdh
        {
            get
            {
                return _lxdh;
            }
            set
            {
                _lxdh = value;
            }
        }


        [DataMember]
        public string zy
        {
            get
            {
                return _zy;
            }
            set
            {
                _zy = value;
            }
        }


        [DataMember]
        public string gzdw
        {
            get
            {
                return _gzdw;
            }
            set
            {
                _gzdw = value;
            }
        }


        [DataMember]
        public string yb
        {
            get
            {
                return _yb;
            }
            set
            {
                _yb = value;
            }
        }


        /// <summary>
        /// Passes the bool through unchanged; no other member is set or cleared when it changes.
        /// </summary>
        [DataMember]
        public bool brq
        {
            get
            {
                return _brq;
            }
            set
            {
                _brq = value;
            }
        }


        [DataMember]
        public byte pxmz_nx
        {
            get
            {
                return _pxmz_nx;
            }
            set
            {
                _pxmz_nx = value;
            }
        }


        [DataMember]
        public byte jyq_fz_nx
        {
            get
            {
                return _jyq_fz_nx;
            }
            set
            {
                _jyq_fz_nx = value;
            }
        }


        /// <summary>
        /// The decimal is returned with its stored scale, so 1.50m and 1.5m compare equal but
        /// format and serialize with different digits.
        /// </summary>
        [DataMember]
        public decimal jyq_ws
        {
            get
            {
                return _jyq_ws;
            }
            set
            {
                _jyq_ws = value;
            }
        }


        /// <summary>
        /// jyq_dw is a separate string from jyq_ws; nothing ties the two together, so changing one
        /// leaves the other as it was.
        /// </summary>
        [DataMember]
        public string jyq_dw
        {
            get
            {
                return _jyq_dw;
            }
            set
            {
                _jyq_dw = value;
            }
        }


        [DataMember]
        public System.DateTime mcyj
        {
            get
            {
                return _mcyj;
            }
            set
            {
                _mcyj = value;
            }
        }


        [DataMember]
        public string ycs_mcrsjj
        {
            get
            {
                return _ycs_mcrsjj;
            }
            set
            {
                _ycs_mcrsjj = value;
            }
        }


        [DataMember]
        public string bs_bys
        {
            get
            {
                return _bs_bys;
            }
            set
            {
                _bs_bys = value;
            }
        }


        [DataMember]
        public string bs_gms
        {
            get
            {
                return _bs_gms;
            }
            set
            {
                _bs_gms = value;
            }
        }


        [DataMember]
        public string bs_jws
        {
            get
            {
                return _bs_jws;
            }
            set
            {
                _bs_jws = value;
            }
        }


        [DataMember]
        public string bs_jws_qt
        {
            get
            {
                return _bs_jws_qt;
            }
            set
            {
                _bs_jws_qt = value;
            }
        }


        /// <summary>
        /// djrq, djr and djrid are set independently; assigning djr does not fill djrq, so a record
        /// can carry a djr value alongside the starting date constant.
        /// </summary>
        [DataMember]
        public System.DateTime djrq
        {
            get
            {
                return _djrq;
            }
            set
            {
                _djrq = value;
            }
        }


        [DataMember]
        public string djr
        {
            get
            {
                return _djr;
            }
            set
            {
                _djr = value;
            }
        }


        [DataMember]
        public string djrid
        {
            get
            {
                return _djrid;
            }
            set
            {
                _djrid = value;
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
        /// Changes only on direct assignment; none of the other setters updates it.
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
