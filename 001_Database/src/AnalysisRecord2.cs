/*
 * Holds one analysis record as a plain data object for WCF-style data-contract serialization. Each
 * value lives in a private field, and a DataMember property reads and writes it with no checks or
 * conversion. Twelve identity and audit members come first. They are followed by 49 pairs of
 * double values, each pair being an Amount property and a companion property whose backing field
 * has the same stem plus "gc". Every field starts from a DefaultValue constant rather than the CLR
 * zero, so a freshly constructed record can be told apart from one whose values were actually set.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Because the class opts into a data contract, only members marked DataMember are serialized,
    /// and the private fields are not. Each wire element takes its name from the property name
    /// exactly as written. Renaming any property therefore changes the contract for every client
    /// that exchanges this type.
    /// </summary>
    [DataContractAttribute]
    public class AnalysisRecord2
    {
        /// <summary>
        /// Initializers run only when the object is built with new. DataContractSerializer creates
        /// instances without running constructors or field initializers. So a member missing from
        /// an incoming payload ends up as null, 0 or DateTime.MinValue, not the DefaultValue
        /// constant.
        /// </summary>
        string _yhid = string.Empty;
        string _yyjsid = string.Empty;
        string _yyfxid = string.Empty;
        string _xm = string.Empty;
        /// <summary>
        /// The count field starts from the shared integer default, so code reading PopulationCount
        /// can compare against that constant to detect an unset value.
        /// </summary>
        Int32 _rrs = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Status is a byte, so any value stored here must fit in 0 to 255. A cast from a larger
        /// integer would silently wrap before it reaches the setter.
        /// </summary>
        byte _zt = DefaultValue.DefaultValueForByte;
        string _dwid = string.Empty;
        /// <summary>
        /// All three DateTime fields share the same null-date default. Callers test for "no date"
        /// by comparing against DefaultValue.DefaultValueForNullDate rather than against null,
        /// because DateTime here is not nullable.
        /// </summary>
        DateTime _bbh = DefaultValue.DefaultValueForNullDate;
        DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        string _cjczyid = string.Empty;
        string _cjczyxm = string.Empty;
        DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// From here to the end, the fields come in pairs: a base value, then the same stem with
        /// "gc" appended. All of them start at the shared double default. The property block below
        /// follows the same order, one property per field.
        /// </summary>
        double _nl = DefaultValue.DefaultValueForDouble;
        double _nlgc = DefaultValue.DefaultValueForDouble;
        double _sf = DefaultValue.DefaultValueForDouble;
        double _sfgc = DefaultValue.DefaultValueForDouble;
        double _dbz = DefaultValue.DefaultValueForDouble;
        double _dbzgc = DefaultValue.DefaultValueForDouble;
        double _zf = DefaultValue.DefaultValueForDouble;
        double _zfgc = DefaultValue.DefaultValueForDouble;
        double _ssxw = DefaultValue.DefaultValueForDouble;
        double _ssxwgc = DefaultValue.DefaultValueForDouble;
        double _tshhw = DefaultValue.DefaultValueForDouble;
        double _tshhwgc = DefaultValue.DefaultValueForDouble;
        double _hf = DefaultValue.DefaultValueForDouble;
        double _hfgc = DefaultValue.DefaultValueForDouble;
        double _hlbs = DefaultValue.DefaultValueForDouble;
        double _hlbsgc = DefaultValue.DefaultValueForDouble;
        double _va = DefaultValue.DefaultValueForDouble;
        double _vagc = DefaultValue.DefaultValueForDouble;
        double _vb1 = DefaultValue.DefaultValueForDouble;
        double _vb1gc = DefaultValue.DefaultValueForDouble;
        double _vb2 = DefaultValue.DefaultValueForDouble;
        double _vb2gc = DefaultValue.DefaultValueForDouble;
        double _nks = DefaultValue.DefaultValueForDouble;
        double _nksgc = DefaultValue.DefaultValueForDouble;
        double _vb6 = DefaultValue.DefaultValueForDouble;
        double _vb6gc = DefaultValue.DefaultValueForDouble;
        double _vb12 = DefaultValue.DefaultValueForDouble;
        double _vb12gc = DefaultValue.DefaultValueForDouble;
        double _ys = DefaultValue.DefaultValueForDouble;
        double _ysgc = DefaultValue.DefaultValueForDouble;
        double _vc = DefaultValue.DefaultValueForDouble;
        double _vcgc = DefaultValue.DefaultValueForDouble;
        double _vd = DefaultValue.DefaultValueForDouble;
        double _vdgc = DefaultValue.DefaultValueForDouble;
        double _ve = DefaultValue.DefaultValueForDouble;
        double _vegc = DefaultValue.DefaultValueForDouble;
        double _jia = DefaultValue.DefaultValueForDouble;
        double _jiagc = DefaultValue.DefaultValueForDouble;
        double _na = DefaultValue.DefaultValueForDouble;
        double _nagc = DefaultValue.DefaultValueForDouble;
        double _gai = DefaultValue.DefaultValueForDouble;
        double _gaigc = DefaultValue.DefaultValueForDouble;
        double _mei = DefaultValue.DefaultValueForDouble;
        double _meigc = DefaultValue.DefaultValueForDouble;
        double _tie = DefaultValue.DefaultValueForDouble;
        double _tiegc = DefaultValue.DefaultValueForDouble;
        double _meng = DefaultValue.DefaultValueForDouble;
        double _menggc = DefaultValue.DefaultValueForDouble;
        double _xin = DefaultValue.DefaultValueForDouble;
        double _xingc = DefaultValue.DefaultValueForDouble;
        double _tong = DefaultValue.DefaultValueForDouble;
        double _tonggc = DefaultValue.DefaultValueForDouble;
        double _lin = DefaultValue.DefaultValueForDouble;
        double _lingc = DefaultValue.DefaultValueForDouble;
        double _xi = DefaultValue.DefaultValueForDouble;
        double _xigc = DefaultValue.DefaultValueForDouble;
        double _zfs = DefaultValue.DefaultValueForDouble;
        double _zfsgc = DefaultValue.DefaultValueForDouble;
        double _dgc = DefaultValue.DefaultValueForDouble;
        double _dgcgc = DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// The stems with an "ajs_" prefix follow the same pairing pattern as the fields above
        /// them. They are separate members, and nothing in this class links or computes one value
        /// from another.
        /// </summary>
        double _ajs_zl = DefaultValue.DefaultValueForDouble;
        double _ajs_zlgc = DefaultValue.DefaultValueForDouble;
        double _ajs_yl = DefaultValue.DefaultValueForDouble;
        double _ajs_ylgc = DefaultValue.DefaultValueForDouble;
        double _ajs_liang = DefaultValue.DefaultValueForDouble;
        double _ajs_lianggc = DefaultValue.DefaultValueForDouble;
        double _ajs_lai = DefaultValue.DefaultValueForDouble;
        double _ajs_laigc = DefaultValue.DefaultValueForDouble;
        double _ajs_dan = DefaultValue.DefaultValueForDouble;
        double _ajs_dangc = DefaultValue.DefaultValueForDouble;
        double _ajs_guang = DefaultValue.DefaultValueForDouble;
        double _ajs_guanggc = DefaultValue.DefaultValueForDouble;
        double _ajs_bb = DefaultValue.DefaultValueForDouble;
        double _ajs_bbgc = DefaultValue.DefaultValueForDouble;
        double _ajs_luo = DefaultValue.DefaultValueForDouble;
        double _ajs_luogc = DefaultValue.DefaultValueForDouble;
        double _ajs_su = DefaultValue.DefaultValueForDouble;
        double _ajs_sugc = DefaultValue.DefaultValueForDouble;
        double _ajs_se = DefaultValue.DefaultValueForDouble;
        double _ajs_segc = DefaultValue.DefaultValueForDouble;
        double _ajs_jie = DefaultValue.DefaultValueForDouble;
        double _ajs_jiegc = DefaultValue.DefaultValueForDouble;
        double _ajs_jing = DefaultValue.DefaultValueForDouble;
        double _ajs_jinggc = DefaultValue.DefaultValueForDouble;
        double _ajs_zu = DefaultValue.DefaultValueForDouble;
        double _ajs_zugc = DefaultValue.DefaultValueForDouble;
        double _ajs_bin = DefaultValue.DefaultValueForDouble;
        double _ajs_bingc = DefaultValue.DefaultValueForDouble;
        double _ajs_td = DefaultValue.DefaultValueForDouble;
        double _ajs_tdgc = DefaultValue.DefaultValueForDouble;
        double _ajs_gu = DefaultValue.DefaultValueForDouble;
        double _ajs_gugc = DefaultValue.DefaultValueForDouble;
        double _ajs_gan = DefaultValue.DefaultValueForDouble;
        double _ajs_gangc = DefaultValue.DefaultValueForDouble;
        double _ajs_pu = DefaultValue.DefaultValueForDouble;
        double _ajs_pugc = DefaultValue.DefaultValueForDouble;
        double _ajs_si = DefaultValue.DefaultValueForDouble;
        double _ajs_sigc = DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// Every property is a plain pass-through to its field. Setting a value does not validate
        /// it, does not trim strings, and does not touch any other member. An empty string or a
        /// null can be stored in the string properties just as easily as a real identifier.
        /// </summary>
        [DataMember]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember]
        public string SettlementId { get { return _yyjsid; } set { _yyjsid = value; } }
        [DataMember]
        public string AnalysisId { get { return _yyfxid; } set { _yyfxid = value; } }
        [DataMember]
        public string PersonName { get { return _xm; } set { _xm = value; } }
        /// <summary>
        /// PopulationCount exposes the Int32 field directly, so negative values are accepted as
        /// they stand.
        /// </summary>
        [DataMember]
        public Int32 PopulationCount { get { return _rrs; } set { _rrs = value; } }
        [DataMember]
        public byte Status { get { return _zt; } set { _zt = value; } }
        [DataMember]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        /// <summary>
        /// VersionNumber is typed as DateTime and defaults to the null-date constant like the other
        /// dates. Anything stored here is a date value, and any ordering or equality done on it is
        /// date comparison.
        /// </summary>
        [DataMember]
        public DateTime VersionNumber { get { return _bbh; } set { _bbh = value; } }
        /// <summary>
        /// CreatedDate, CreatorId and CreatorName are independent setters. Filling in one does not
        /// set the others, so a caller recording creation must assign all three.
        /// </summary>
        [DataMember]
        public DateTime CreatedDate { get { return _cjrq; } set { _cjrq = value; } }
        [DataMember]
        public string CreatorId { get { return _cjczyid; } set { _cjczyid = value; } }
        [DataMember]
        public string CreatorName { get { return _cjczyxm; } set { _cjczyxm = value; } }
        /// <summary>
        /// UpdatedDate is not refreshed by any setter in this class. It changes only when a caller
        /// assigns it explicitly.
        /// </summary>
        [DataMember]
        public DateTime UpdatedDate { get { return _gxrq; } set { _gxrq = value; } }
        /// <summary>
        /// The first value pair. The Amount property maps to _nl and the Adjusted property maps to
        /// _nlgc. Each later pair repeats this layout with its own stem.
        /// </summary>
        [DataMember]
        public double NlAmount { get { return _nl; } set { _nl = value; } }
        /// <summary>
        /// The Adjusted properties are stored separately and are never derived from their Amount
        /// partners. Updating NlAmount leaves NlAdjusted at whatever it held before, which is the
        /// double default if it was never set.
        /// </summary>
        [DataMember]
        public double NlAdjusted { get { return _nlgc; } set { _nlgc = value; } }
        [DataMember]
        public double SfAmount { get { return _sf; } set { _sf = value; } }
        [DataMember]
        public double SfAdjusted { get { return _sfgc; } set { _sfgc = value; } }
        [DataMember]
        public double DbzAmount { get { return _dbz; } set { _dbz = value; } }
        [DataMember]
        public double DbzAdjusted { get { return _dbzgc; } set { _dbzgc = value; } }
        [DataMember]
        public double ZfAmount { get { return _zf; } set { _zf = value; } }
        [DataMember]
        public double ZfAdjusted { get { return _zfgc; } set { _zfgc = value; } }
        [DataMember]
        public double SsxwAmount { get { return _ssxw; } set { _ssxw = value; } }
        [DataMember]
        public double SsxwAdjusted { get { return _ssxwgc; } set { _ssxwgc = value; } }
        [DataMember]
        public double TshhwAmount { get { return _tshhw; } set { _tshhw = value; } }
        [DataMember]
        public double TshhwAdjusted { get { return _tshhwgc; } set { _tshhwgc = value; } }
        [DataMember]
        public double HfAmount { get { return _hf; } set { _hf = value; } }
        [DataMember]
        public double HfAdjusted { get { return _hfgc; } set { _hfgc = value; } }
        [DataMember]
        public double HlbsAmount { get { return _hlbs; } set { _hlbs = value; } }
        [DataMember]
        public double HlbsAdjusted { get { return _hlbsgc; } set { _hlbsgc = value; } }
        [DataMember]
        public double VaAmount { get { return _va; } set { _va = value; } }
        [DataMember]
        public double VaAdjusted { get { return _vagc; } set { _vagc = value; } }
        [DataMember]
        public double Vb1Amount { get { return _vb1; } set { _vb1 = value; } }
        [DataMember]
        public double Vb1Adjusted { get { return _vb1gc; } set { _vb1gc = value; } }
        [DataMember]
        public double Vb2Amount { get { return _vb2; } set { _vb2 = value; } }
        [DataMember]
        public double Vb2Adjusted { get { return _vb2gc; } set { _vb2gc = value; } }
        [DataMember]
        public double NksAmount { get { return _nks; } set { _nks = value; } }
        [DataMember]
        public double NksAdjusted { get { return _nksgc; } set { _nksgc = value; } }
        [DataMember]
        public double Vb6Amount { get { return _vb6; } set { _vb6 = value; } }
        [DataMember]
        public double Vb6Adjusted { get { return _vb6gc; } set { _vb6gc = value; } }
        [DataMember]
        public double Vb12Amount { get { return _vb12; } set { _vb12 = value; } }
        [DataMember]
        public double Vb12Adjusted { get { return _vb12gc; } set { _vb12gc = value; } }
        [DataMember]
        public double YsAmount { get { return _ys; } set { _ys = value; } }
        [DataMember]
        public double YsAdjusted { get { return _ysgc; } set { _ysgc = value; } }
        [DataMember]
        public double VcAmount { get { return _vc; } set { _vc = value; } }
        [DataMember]
        public double VcAdjusted { get { return _vcgc; } set { _vcgc = value; } }

        /// <summary>
        /// This group continues the Amount and Adjusted layout. Each property in it maps to the
        /// field with the matching stem.
        /// </summary>
        [DataMember]
        public double VdAmount { get { return _vd; } set { _vd = value; } }
        [DataMember]
        public double VdAdjusted { get { return _vdgc; } set { _vdgc = value; } }
        [DataMember]
        public double VeAmount { get { return _ve; } set { _ve = value; } }
        [DataMember]
        public double VeAdjusted { get { return _vegc; } set { _vegc = value; } }
        [DataMember]
        public double JiaAmount { get { return _jia; } set { _jia = value; } }
        [DataMember]
        public double JiaAdjusted { get { return _jiagc; } set { _jiagc = value; } }
        [DataMember]
        public double NaAmount { get { return _na; } set { _na = value; } }
        [DataMember]
        public double NaAdjusted { get { return _nagc; } set { _nagc = value; } }
        [DataMember]
        public double GaiAmount { get { return _gai; } set { _gai = value; } }
        [DataMember]
        public double GaiAdjusted { get { return _gaigc; } set { _gaigc = value; } }
        [DataMember]
        public double MeiAmount { get { return _mei; } set { _mei = value; } }
        [DataMember]
        public double MeiAdjusted { get { return _meigc; } set { _meigc = value; } }
        [DataMember]
        public double TieAmount { get { return _tie; } set { _tie = value; } }
        /// <summary>
        /// This companion property is named after its field, tiegc, rather than following the
        /// TieAdjusted pattern. It is therefore serialized under the lowercase name tiegc. When no
        /// Order is given, DataContractSerializer sorts member names by ordinal comparison, so an
        /// element like this comes after every name that starts with a capital letter.
        /// </summary>
        [DataMember]
        public double tiegc { get { return _tiegc; } set { _tiegc = value; } }
        [DataMember]
        public double MengAmount { get { return _meng; } set { _meng = value; } }
        /// <summary>
        /// Like tiegc, the menggc, xingc, tonggc and lingc properties keep their field-style names.
        /// Clients must use those exact names to read or write these values.
        /// </summary>
        [DataMember]
        public double menggc { get { return _menggc; } set { _menggc = value; } }
        [DataMember]
        public double XinAmount { get { return _xin; } set { _xin = value; } }
        [DataMember]
        public double xingc { get { return _xingc; } set { _xingc = value; } }
        [DataMember]
        public double TongAmount { get { return _tong; } set { _tong = value; } }
        [DataMember]
        public double tonggc { get { return _tonggc; } set { _tonggc = value; } }
        [DataMember]
        public double LinAmount { get { return _lin; } set { _lin = value; } }
        [DataMember]
        public double lingc { get { return _lingc; } set { _lingc = value; } }
        [DataMember]
        public double XiAmount { get { return _xi; } set { _xi = value; } }
        /// <summary>
        /// The naming returns to the XiAmount and XiAdjusted pattern here. Mixed naming across
        /// pairs is part of the contract, so the pair name cannot be inferred from the stem alone.
        /// </summary>
        [DataMember]
        public double XiAdjusted { get { return _xigc; } set { _xigc = value; } }
        [DataMember]
        public double ZfsAmount { get { return _zfs; } set { _zfs = value; } }
        [DataMember]
        public double ZfsAdjusted { get { return _zfsgc; } set { _zfsgc = value; } }
        [DataMember]
        public double DgcAmount { get { return _dgc; } set { _dgc = value; } }
        [DataMember]
        public double DgcAdjusted { get { return _dgcgc; } set { _dgcgc = value; } }
        /// <summary>
        /// The "Ajs" pairs map to the fields with the ajs_ prefix, for example AjsZlAmount to
        /// _ajs_zl and AjsZlAdjusted to _ajs_zlgc.
        /// </summary>
        [DataMember]
        public double AjsZlAmount { get { return _ajs_zl; } set { _ajs_zl = value; } }
        [DataMember]
        public double AjsZlAdjusted { get { return _ajs_zlgc; } set { _ajs_zlgc = value; } }
        [DataMember]
        public double AjsYlAmount { get { return _ajs_yl; } set { _ajs_yl = value; } }
        [DataMember]
        public double AjsYlAdjusted { get { return _ajs_ylgc; } set { _ajs_ylgc = value; } }
        /// <summary>
        /// Both properties in this pair carry the raw field names, ajs_liang and ajs_lianggc. The
        /// same is true of ajs_guang and ajs_jing and their companions. These names appear on the
        /// wire in that exact form.
        /// </summary>
        [DataMember]
        public double ajs_liang { get { return _ajs_liang; } set { _ajs_liang = value; } }
        [DataMember]
        public double ajs_lianggc { get { return _ajs_lianggc; } set { _ajs_lianggc = value; } }
        [DataMember]
        public double AjsLaiAmount { get { return _ajs_lai; } set { _ajs_lai = value; } }
        [DataMember]
        public double ajs_laigc { get { return _ajs_laigc; } set { _ajs_laigc = value; } }
        [DataMember]
        public double AjsDanAmount { get { return _ajs_dan; } set { _ajs_dan = value; } }
        [DataMember]
        public double ajs_dangc { get { return _ajs_dangc; } set { _ajs_dangc = value; } }
        /// <summary>
        /// Several Ajs pairs mix styles: a PascalCase Amount property paired with a companion whose
        /// name is the lowercase field name, such as AjsLaiAmount with ajs_laigc. Lookups by member
        /// name have to handle each pair individually.
        /// </summary>
        [DataMember]
        public double ajs_guang { get { return _ajs_guang; } set { _ajs_guang = value; } }
        [DataMember]
        public double ajs_guanggc { get { return _ajs_guanggc; } set { _ajs_guanggc = value; } }
        [DataMember]
        public double AjsBbAmount { get { return _ajs_bb; } set { _ajs_bb = value; } }
        [DataMember]
        public double AjsBbAdjusted { get { return _ajs_bbgc; } set { _ajs_bbgc = value; } }
        [DataMember]
        public double AjsLuoAmount { get { return _ajs_luo; } set { _ajs_luo = value; } }
        [DataMember]
        public double AjsLuoAdjusted { get { return _ajs_luogc; } set { _ajs_luogc = value; } }
        [DataMember]
        public double AjsSuAmount { get { return _ajs_su; } set { _ajs_su = value; } }
        [DataMember]
        public double AjsSuAdjusted { get { return _ajs_sugc; } set { _ajs_sugc = value; } }
        [DataMember]
        public double AjsSeAmount { get { return _ajs_se; } set { _ajs_se = value; } }
        [DataMember]
        public double ajs_segc { get { return _ajs_segc; } set { _ajs_segc = value; } }
        [DataMember]
        public double AjsJieAmount { get { return _ajs_jie; } set { _ajs_jie = value; } }
        [DataMember]
        public double AjsJieAdjusted { get { return _ajs_jiegc; } set { _ajs_jiegc = value; } }
        /// <summary>
        /// In ordinal ordering, ajs_jing sorts before ajs_jinggc and after ajs_guang. This is where
        /// these elements fall among the other lowercase-named members in serialized output.
        /// </summary>
        [DataMember]
        public double ajs_jing { get { return _ajs_jing; } set { _ajs_jing = value; } }
        [DataMember]
        public double ajs_jinggc { get { return _ajs_jinggc; } set { _ajs_jinggc = value; } }
        [DataMember]
        public double AjsZuAmount { get { return _ajs_zu; } set { _ajs_zu = value; } }
        [DataMember]
        public double AjsZuAdjusted { get { return _ajs_zugc; } set { _ajs_zugc = value; } }
        [DataMember]
        public double AjsBinAmount { get { return _ajs_bin; } set { _ajs_bin = value; } }
        [DataMember]
        public double ajs_bingc { get { return _ajs_bingc; } set { _ajs_bingc = value; } }
        [DataMember]
        public double AjsTdAmount { get { return _ajs_td; } set { _ajs_td = value; } }
        [DataMember]
        public double AjsTdAdjusted { get { return _ajs_tdgc; } set { _ajs_tdgc = value; } }
        [DataMember]
        public double AjsGuAmount { get { return _ajs_gu; } set { _ajs_gu = value; } }
        [DataMember]
        public double AjsGuAdjusted { get { return _ajs_gugc; } set { _ajs_gugc = value; } }
        [DataMember]
        public double AjsGanAmount { get { return _ajs_gan; } set { _ajs_gan = value; } }
        [DataMember]
        public double ajs_gangc { get { return _ajs_gangc; } set { _ajs_gangc = value; } }
        [DataMember]
        public double AjsPuAmount { get { return _ajs_pu; } set { _ajs_pu = value; } }
        [DataMember]
        public double AjsPuAdjusted { get { return _ajs_pugc; } set { _ajs_pugc = value; } }
        /// <summary>
        /// The last pair, which maps to _ajs_si and _ajs_sigc, follows the mixed style. The Amount
        /// side is PascalCase and the companion keeps the field name.
        /// </summary>
        [DataMember]
        public double AjsSiAmount { get { return _ajs_si; } set { _ajs_si = value; } }
        /// <summary>
        /// This is the final data member. A new value pair added after it needs both a field with a
        /// DefaultValue initializer and a DataMember property, or it will not be serialized.
        /// </summary>
        [DataMember]
        public double ajs_sigc { get { return _ajs_sigc; } set { _ajs_sigc = value; } }
    }
}
