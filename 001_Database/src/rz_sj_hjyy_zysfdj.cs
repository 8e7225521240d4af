/*
 * Holds one flat record as a data contract so that DataContractSerializer can write it out and
 * read it back. Each value lives in a private field with an initializer and is reached only
 * through a [DataMember] property. That property's getter and setter pass the value straight
 * through, with no validation, conversion or link between members, so any order of sets gives the
 * same state. Apart from seven DateTime fields and one byte, every field is a string that starts
 * as string.Empty, and the dates start at eroStandComm.DefaultValue.DefaultValueForNullDate. The
 * members rzid to yhid, plus dwid, zt and last_modified, also appear with the same types in the
 * other two classes in this namespace.
 */
using System;
using System.Runtime.Serialization;
namespace Database
{
    /// <summary>
    /// Opt-in serialization: only members carrying [DataMember] are written, so the private fields
    /// below are never serialized directly and each value travels through its property. With no
    /// Name given, the contract name is the class name as written, so renaming the class changes
    /// what a peer must expect.
    /// </summary>
    [DataContract]
    public class rz_sj_hjyy_zysfdj
    {
        /// <summary>
        /// Strings start as string.Empty rather than null, so a property read on a freshly
        /// constructed instance never yields null unless null was assigned. DataContractSerializer
        /// does not run field initializers when it reads an instance, so a string member absent
        /// from the incoming data comes back null, not empty.
        /// </summary>
        string _rzid = string.Empty;
        string _czyid = string.Empty;
        string _czyxm = string.Empty;
        /// <summary>
        /// Dates start at a shared constant instead of default(DateTime), so code testing whether a
        /// date on a new instance was ever set has to compare with
        /// eroStandComm.DefaultValue.DefaultValueForNullDate rather than assume any particular
        /// DateTime.
        /// </summary>
        DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _status = string.Empty;
        string _rzbz = string.Empty;
        string _yhid = string.Empty;
        string _sjid = string.Empty;
        string _daid = string.Empty;
        string _grid = string.Empty;
        DateTime _mcyj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _mcyjzq = string.Empty;
        string _fyys = string.Empty;
        string _fyff = string.Empty;
        string _jsrl = string.Empty;
        string _yssc = string.Empty;
        string _zfxy = string.Empty;
        string _brxy = string.Empty;
        string _zfyj = string.Empty;
        string _bryj = string.Empty;
        string _jcydys = string.Empty;
        string _qtydys = string.Empty;
        string _fyyw = string.Empty;
        string _ywmc = string.Empty;
        string _tjhzz = string.Empty;
        string _qtzz = string.Empty;
        string _zrzyjg = string.Empty;
        string _qtzyjg = string.Empty;
        string _qtjg = string.Empty;
        string _qtqk = string.Empty;
        string _nrssy = string.Empty;
        string _bcjcjg = string.Empty;
        string _bc_qtqk = string.Empty;
        string _hbqk = string.Empty;
        string _hbqk_mx = string.Empty;
        string _fyqk = string.Empty;
        string _fyqk_mx = string.Empty;
        string _jcyhys = string.Empty;
        string _jcyhys_mx = string.Empty;
        string _jkjcpj = string.Empty;
        DateTime _sfrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _sfjgid = string.Empty;
        string _sfjgmc = string.Empty;
        string _sfysid = string.Empty;
        string _sfys = string.Empty;
        DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _cjczyxm = string.Empty;
        string _cjczyid = string.Empty;
        DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _gxczyxm = string.Empty;
        string _gxczyid = string.Empty;
        DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _scczyid = string.Empty;
        string _scczyxm = string.Empty;
        /// <summary>
        /// The only field that is neither string nor DateTime; a byte holds 0 to 255, and its
        /// starting value comes from eroStandComm.DefaultValue.DefaultValueForByte rather than a
        /// literal.
        /// </summary>
        byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        string _dwid = string.Empty;
        DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _sfhy = string.Empty;
        string _sfyy = string.Empty;
        /// <summary>
        /// The field initializers above run before this empty body, so every instance made with new
        /// starts from those defaults, while an instance produced by deserialization skips both the
        /// initializers and this body.
        /// </summary>
        public rz_sj_hjyy_zysfdj():base()
        {

                
        }


        /// <summary>
        /// With no Name or Order, the wire name is the property name and members are written in
        /// ordinal alphabetical order, not declaration order: cjczyid, then cjczyxm, then cjrq, the
        /// reverse of how those three are declared below.
        /// </summary>
        [DataMember]
        public string rzid
        {
            // Getters return the stored field unchanged; the serializer calls them while writing,
            // so any logic added to a getter would also run on every serialization.
            get
            {
                return _rzid;
            }
            set
            {
                // Setters store the value as given with no check, so null or a string of any
                // length is accepted and replaces the string.Empty default. EmitDefaultValue is
                // left at true, so a null string is still written, as a nil element, rather than
                // omitted.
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


        /// <summary>
        /// The DateTime is kept with its Kind unchanged, and the serializer writes that Kind, so a
        /// Utc value and a Local value with the same clock reading produce different serialized
        /// text.
        /// </summary>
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


        /// <summary>
        /// Plain string with no allowed-value list or parsing, so any text, including empty, is
        /// accepted; any rule about which values are meaningful is enforced outside this class.
        /// </summary>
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
        public string sjid
        {
            get
            {
                return _sjid;
            }
            set
            {
                _sjid = value;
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


        /// <summary>
        /// Renaming this or any other [DataMember] property changes its wire name, so data written
        /// under the old name would not bind on read and the member would be left at its type
        /// default: null for strings, default(DateTime) for dates.
        /// </summary>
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
        public string mcyjzq
        {
            get
            {
                return _mcyjzq;
            }
            set
            {
                _mcyjzq = value;
            }
        }


        [DataMember]
        public string fyys
        {
            get
            {
                return _fyys;
            }
            set
            {
                _fyys = value;
            }
        }


        [DataMember]
        public string fyff
        {
            get
            {
                return _fyff;
            }
            set
            {
                _fyff = value;
            }
        }


        [DataMember]
        public string jsrl
        {
            get
            {
                return _jsrl;
            }
            set
            {
                _jsrl = value;
            }
        }


        [DataMember]
        public string yssc
        {
            get
            {
                return _yssc;
            }
            set
            {
                _yssc = value;
            }
        }


        [DataMember]
        public string zfxy
        {
            get
            {
                return _zfxy;
            }
            set
            {
                _zfxy = value;
            }
        }


        [DataMember]
        public string brxy
        {
            get
            {
                return _brxy;
            }
            set
            {
                _brxy = value;
            }
        }


        [DataMember]
        public string zfyj
        {
            get
            {
                return _zfyj;
            }
            set
            {
                _zfyj = value;
            }
        }


        [DataMember]
        public string bryj
        {
            get
            {
                return _bryj;
            }
            set
            {
                _bryj = value;
            }
        }


        [DataMember]
        public string jcydys
        {
            get
            {
                return _jcydys;
            }
            set
            {
                _jcydys = value;
            }
        }


        [DataMember]
        public string qtydys
        {
            get
            {
                return _qtydys;
            }
            set
            {
                _qtydys = value;
            }
        }


        [DataMember]
        public string fyyw
        {
            get
            {
                return _fyyw;
            }
            set
            {
                _fyyw = value;
            }
        }


        [DataMember]
        public string ywmc
        {
            get
            {
                return _ywmc;
            }
            set
            {
                _ywmc = value;
            }
        }


        [DataMember]
        public string tjhzz
        {
            get
            {
                return _tjhzz;
            }
            set
            {
                _tjhzz = value;
            }
        }


        [DataMember]
        public string qtzz
        {
            get
            {
                return _qtzz;
            }
            set
            {
                _qtzz = value;
            }
        }


        [DataMember]
        public string zrzyjg
        {
            get
            {
                return _zrzyjg;
            }
            set
            {
                _zrzyjg = value;
            }
        }


        [DataMember]
        public string qtzyjg
        {
            get
            {
                return _qtzyjg;
            }
            set
            {
                _qtzyjg = value;
            }
        }


        [DataMember]
        public string qtjg
        {
            get
            {
                return _qtjg;
            }
            set
            {
                _qtjg = value;
            }
        }


        [DataMember]
        public string qtqk
        {
            get
            {
                return _qtqk;
            }
            set
            {
                _qtqk = value;
            }
        }


        [DataMember]
        public string nrssy
        {
            get
            {
                return _nrssy;
            }
            set
            {
                _nrssy = value;
            }
        }


        [DataMember]
        public string bcjcjg
        {
            get
            {
                return _bcjcjg;
            }
            set
            {
                _bcjcjg = value;
            }
        }


        /// <summary>
        /// An example of ordinal ordering on the wire: bc_qtqk is written before bcjcjg, because
        /// '_' sorts below every lowercase letter.
        /// </summary>
        [DataMember]
        public string bc_qtqk
        {
            get
            {
                return _bc_qtqk;
            }
            set
            {
                _bc_qtqk = value;
            }
        }


        [DataMember]
        public string hbqk
        {
            get
            {
                return _hbqk;
            }
            set
            {
                _hbqk = value;
            }
        }


        /// <summary>
        /// hbqk_mx is stored independently of hbqk, so setting or clearing one leaves the other
        /// untouched; the same holds for fyqk_mx with fyqk and for jcyhys_mx with jcyhys.
        /// </summary>
        [DataMember]
        public string hbqk_mx
        {
            get
            {
                return _hbqk_mx;
            }
            set
            {
                _hbqk_mx = value;
            }
        }


        [DataMember]
        public string fyqk
        {
            get
            {
                return _fyqk;
            }
            set
            {
                _fyqk = value;
            }
        }


        [DataMember]
        public string fyqk_mx
        {
            get
            {
                return _fyqk_mx;
            }
            set
            {
                _fyqk_mx = value;
            }
        }


        [DataMember]
        public string jcyhys
        {
            get
            {
                return _jcyhys;
            }
            set
            {
                _jcyhys = value;
            }
        }


        [DataMember]
        public string jcyhys_mx
        {
            get
            {
                return _jcyhys_mx;
            }
            set
            {
                _jcyhys_mx = value;
            }
        }


        [DataMember]
        public string jkjcpj
        {
            get
            {
                return _jkjcpj;
            }
            set
            {
                _jkjcpj = value;
            }
        }


        /// <summary>
        /// No range check is applied, so DateTime.MinValue, DateTime.MaxValue or any value in
        /// between is stored exactly as assigned.
        /// </summary>
        [DataMember]
        public System.DateTime sfrq
        {
            get
            {
                return _sfrq;
            }
            set
            {
                _sfrq = value;
            }
        }


        [DataMember]
        public string sfjgid
        {
            get
            {
                return _sfjgid;
            }
            set
            {
                _sfjgid = value;
            }
        }


        [DataMember]
        public string sfjgmc
        {
            get
            {
                return _sfjgmc;
            }
            set
            {
                _sfjgmc = value;
            }
        }


        [DataMember]
        public string sfysid
        {
            get
            {
                return _sfysid;
            }
            set
            {
                _sfysid = value;
            }
        }


        [DataMember]
        public string sfys
        {
            get
            {
                return _sfys;
            }
            set
            {
                _sfys = value;
            }
        }


        /// <summary>
        /// cjrq, gxrq and scrq each sit beside a pair of strings with a matching prefix; nothing in
        /// the class fills a group automatically, so setting one member leaves the others at their
        /// defaults.
        /// </summary>
        [DataMember]
        public System.DateTime cjrq
        {
            get
            {
                return _cjrq;
            }
            set
            {
                _cjrq = value;
            }
        }


        [DataMember]
        public string cjczyxm
        {
            get
            {
                return _cjczyxm;
            }
            set
            {
                _cjczyxm = value;
            }
        }


        [DataMember]
        public string cjczyid
        {
            get
            {
                return _cjczyid;
            }
            set
            {
                _cjczyid = value;
            }
        }


        [DataMember]
        public System.DateTime gxrq
        {
            get
            {
                return _gxrq;
            }
            set
            {
                _gxrq = value;
            }
        }


        [DataMember]
        public string gxczyxm
        {
            get
            {
                return _gxczyxm;
            }
            set
            {
                _gxczyxm = value;
            }
        }


        [DataMember]
        public string gxczyid
        {
            get
            {
                return _gxczyid;
            }
            set
            {
                _gxczyid = value;
            }
        }


        /// <summary>
        /// In this group scczyid is declared before scczyxm, while the cj and gx groups declare the
        /// xm member first; this has no effect on the wire, where ordering is alphabetical.
        /// </summary>
        [DataMember]
        public System.DateTime scrq
        {
            get
            {
                return _scrq;
            }
            set
            {
                _scrq = value;
            }
        }


        [DataMember]
        public string scczyid
        {
            get
            {
                return _scczyid;
            }
            set
            {
                _scczyid = value;
            }
        }


        [DataMember]
        public string scczyxm
        {
            get
            {
                return _scczyxm;
            }
            set
            {
                _scczyxm = value;
            }
        }


        /// <summary>
        /// Typed byte, so an int must be cast to be assigned here; in an unchecked context an int
        /// variable holding 300 becomes 300 − 256 = 44, and in a checked context the cast throws
        /// OverflowException instead.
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
        /// No other setter in this class touches last_modified, so it changes only when it is
        /// assigned directly; editing any other member leaves it at its previous value.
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


        [DataMember]
        public string sfhy
        {
            get
            {
                return _sfhy;
            }
            set
            {
                _sfhy = value;
            }
        }


        /// <summary>
        /// Declared last but sorted by name on the wire: sfyy comes after sfys and sfysid and
        /// before status.
        /// </summary>
        [DataMember]
        public string sfyy
        {
            get
            {
                return _sfyy;
            }
            set
            {
                _sfyy = value;
            }
        }

    }
}
