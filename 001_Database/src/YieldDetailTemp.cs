/*
 * Holds one flat yield-detail record as a serializable data object. It groups identifying strings,
 * three dates, a block of double measures, four flags, a run of ajs_-prefixed doubles and a
 * trailing ssdcid string. Each private field gets a starting value from eroStandComm.DefaultValue
 * constants, string.Empty or false, and one public get/set property marked DataMember exposes it.
 * No member computes, validates or cross-checks anything: setters store what they are given. An
 * instance comes either from new, where the field initializers run, or from
 * DataContractSerializer, which skips them.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;
    using eroStandComm;

    /// <summary>
    /// DataContract means only DataMember-marked members are serialized, here the properties rather
    /// than the fields. No DataMember sets Name or Order, so each property name is used verbatim as
    /// the element name, and members are written in alphabetical order. Renaming a property
    /// therefore changes the contract seen by the other side.
    /// </summary>
    [DataContract]
    public class YieldDetailTemp
    {
        /// <summary>
        /// Strings start as string.Empty rather than null when built with new.
        /// DataContractSerializer creates the object without running constructors or field
        /// initializers, so a string member missing from the incoming data stays null. Readers
        /// should expect either null or empty for an unset value.
        /// </summary>
        private string _yhid = string.Empty;
        /// <summary>
        /// The numeric defaults come from shared constants rather than literals, so an unset value
        /// matches whatever eroStandComm.DefaultValue defines. Comparing against those constants,
        /// not against 0, is how an unset value is recognised after construction with new.
        /// </summary>
        private int _id = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _cb = string.Empty;
        private double _zl = eroStandComm.DefaultValue.DefaultValueForDouble;
        private string _swid = string.Empty;
        private string _bh = string.Empty;
        private string _mc = string.Empty;
        private string _pysx = string.Empty;
        private string _cd = string.Empty;
        private string _dl = string.Empty;
        private string _xl = string.Empty;
        /// <summary>
        /// _sb is a short, so the value range is -32768 to 32767. It uses the Int16 default
        /// constant to match that type.
        /// </summary>
        private short _sb = eroStandComm.DefaultValue.DefaultValueForInt16;
        /// <summary>
        /// _zt is a byte, holding 0 to 255. A caller converting from int needs an explicit cast,
        /// and in an unchecked context 256 would wrap to 0.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        /// <summary>
        /// All three DateTime fields start from the same DefaultValueForNullDate constant, so unset
        /// dates compare equal to it and to each other. After deserialization with a missing
        /// member, the value is DateTime.MinValue instead.
        /// </summary>
        private System.DateTime _bbh = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private System.DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        private System.DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private double _nl = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _sf = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _dbz = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _zf = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ssxw = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _tshhw = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _hf = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _hlbs = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _va = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _vb1 = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _vb2 = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _nks = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _vb6 = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _vb12 = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ys = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _vc = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _vd = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ve = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _jia = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _na = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _gai = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _mei = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _tie = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _meng = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _xin = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _tong = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _lin = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _xi = eroStandComm.DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// These four flags default to false, which is also the CLR default. They therefore read
        /// the same whether the object was built with new or deserialized without those members,
        /// unlike the other fields.
        /// </summary>
        private bool _dw = false;
        private bool _zw = false;
        private bool _sc = false;
        private bool _yssc = false;
        private double _zfs = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _dgc = eroStandComm.DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// The ajs_-prefixed fields form one block of doubles. Each one has its own property below,
        /// and nothing in this class ties their values to the unprefixed fields above.
        /// </summary>
        private double _ajs_zl = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_yl = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_liang = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_lai = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_dan = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_guang = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_bb = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_luo = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_su = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_se = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_jie = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_jing = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_zu = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_bin = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_td = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_gu = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_gan = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_pu = eroStandComm.DefaultValue.DefaultValueForDouble;
        private double _ajs_si = eroStandComm.DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// _ssdcid is the last field and is also exposed under the same lowercase name.
        /// </summary>
        private string _ssdcid = string.Empty;

        /// <summary>
        /// The constructor body is empty; all defaults come from the field initializers, which run
        /// before it when new is used.
        /// </summary>
        public YieldDetailTemp()
        {
        }

        /// <summary>
        /// Properties are plain pass-throughs: the getter returns the field and the setter stores
        /// the value unchanged. Null, empty or out-of-range input is accepted as-is.
        /// </summary>
        [DataMember]
        public string UserId { get { return _yhid; } set { _yhid = value; } }

        /// <summary>
        /// The lowercase name id is the serialized element name as it stands. It sorts among
        /// lowercase names in the default alphabetical order, and changing its case changes the
        /// contract.
        /// </summary>
        [DataMember]
        public int id { get { return _id; } set { _id = value; } }

        /// <summary>
        /// Cost is typed string, backed by _cb. Any numeric use requires parsing by the caller.
        /// </summary>
        [DataMember]
        public string Cost { get { return _cb; } set { _cb = value; } }

        [DataMember]
        public double Weight { get { return _zl; } set { _zl = value; } }

        [DataMember]
        public string SourceId { get { return _swid; } set { _swid = value; } }

        [DataMember]
        public string Code { get { return _bh; } set { _bh = value; } }

        [DataMember]
        public string Name { get { return _mc; } set { _mc = value; } }

        [DataMember]
        public string PinyinAbbreviation { get { return _pysx; } set { _pysx = value; } }

        [DataMember]
        public string Origin { get { return _cd; } set { _cd = value; } }

        [DataMember]
        public string Category { get { return _dl; } set { _dl = value; } }

        [DataMember]
        public string Subcategory { get { return _xl; } set { _xl = value; } }

        /// <summary>
        /// Level exposes the short field _sb, so assigning an int value requires an explicit cast.
        /// </summary>
        [DataMember]
        public short Level { get { return _sb; } set { _sb = value; } }

        /// <summary>
        /// Status exposes the byte field _zt; see its field for the 0 to 255 range.
        /// </summary>
        [DataMember]
        public byte Status { get { return _zt; } set { _zt = value; } }

        [DataMember]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }

        /// <summary>
        /// Despite its name, VersionNumber carries a DateTime from _bbh, not a number or string.
        /// </summary>
        [DataMember]
        public System.DateTime VersionNumber { get { return _bbh; } set { _bbh = value; } }

        /// <summary>
        /// CreatedDate and CreatedByUserId are independent setters. Nothing here fills one when the
        /// other is set.
        /// </summary>
        [DataMember]
        public System.DateTime CreatedDate { get { return _cjrq; } set { _cjrq = value; } }

        [DataMember]
        public string CreatedByUserId { get { return _cjczyid; } set { _cjczyid = value; } }

        [DataMember]
        public string CreatedByUserName { get { return _cjczyxm; } set { _cjczyxm = value; } }

        /// <summary>
        /// UpdatedDate changes only when this setter is called. Setting other properties does not
        /// touch it.
        /// </summary>
        [DataMember]
        public System.DateTime UpdatedDate { get { return _gxrq; } set { _gxrq = value; } }

        /// <summary>
        /// From AgeYears onward, the double properties each map to the field listed in the same
        /// position above. All of them default to DefaultValueForDouble when built with new and to
        /// 0 when missing from deserialized data.
        /// </summary>
        [DataMember]
        public double AgeYears { get { return _nl; } set { _nl = value; } }

        [DataMember]
        public double Surplus { get { return _sf; } set { _sf = value; } }

        [DataMember]
        public double BaseValue { get { return _dbz; } set { _dbz = value; } }

        [DataMember]
        public double Deduction { get { return _zf; } set { _zf = value; } }

        [DataMember]
        public double ResultVolume { get { return _ssxw; } set { _ssxw = value; } }

        [DataMember]
        public double ReturnedAmount { get { return _tshhw; } set { _tshhw = value; } }

        [DataMember]
        public double Reclaimed { get { return _hf; } set { _hf = value; } }

        [DataMember]
        public double ConversionRatio { get { return _hlbs; } set { _hlbs = value; } }

        [DataMember]
        public double VariantA { get { return _va; } set { _va = value; } }

        [DataMember]
        public double VariantB1 { get { return _vb1; } set { _vb1 = value; } }

        [DataMember]
        public double VariantB2 { get { return _vb2; } set { _vb2 = value; } }

        [DataMember]
        public double NetQuantity { get { return _nks; } set { _nks = value; } }

        [DataMember]
        public double VariantB6 { get { return _vb6; } set { _vb6 = value; } }

        [DataMember]
        public double VariantB12 { get { return _vb12; } set { _vb12 = value; } }

        /// <summary>
        /// Yield is stored independently; no property derives it from Weight, NetQuantity or any
        /// other member.
        /// </summary>
        [DataMember]
        public double Yield { get { return _ys; } set { _ys = value; } }

        [DataMember]
        public double VariantC { get { return _vc; } set { _vc = value; } }

        [DataMember]
        public double VariantD { get { return _vd; } set { _vd = value; } }

        [DataMember]
        public double VariantE { get { return _ve; } set { _ve = value; } }

        [DataMember]
        public double Increase { get { return _jia; } set { _jia = value; } }

        [DataMember]
        public double ItemA { get { return _na; } set { _na = value; } }

        [DataMember]
        public double Covering { get { return _gai; } set { _gai = value; } }

        [DataMember]
        public double Adjustment { get { return _mei; } set { _mei = value; } }

        [DataMember]
        public double Binding { get { return _tie; } set { _tie = value; } }

        [DataMember]
        public double Mixture { get { return _meng; } set { _meng = value; } }

        [DataMember]
        public double NewStock { get { return _xin; } set { _xin = value; } }

        [DataMember]
        public double Unified { get { return _tong; } set { _tong = value; } }

        [DataMember]
        public double Linked { get { return _lin; } set { _lin = value; } }

        [DataMember]
        public double Diluted { get { return _xi; } set { _xi = value; } }

        /// <summary>
        /// IsUnit, IsFinal, IsSelected and IsYieldChecked are plain flags with no effect on other
        /// members when set.
        /// </summary>
        [DataMember]
        public bool IsUnit { get { return _dw; } set { _dw = value; } }

        [DataMember]
        public bool IsFinal { get { return _zw; } set { _zw = value; } }

        [DataMember]
        public bool IsSelected { get { return _sc; } set { _sc = value; } }

        [DataMember]
        public bool IsYieldChecked { get { return _yssc; } set { _yssc = value; } }

        [DataMember]
        public double ConfirmedCount { get { return _zfs; } set { _zfs = value; } }

        [DataMember]
        public double ExcessQuantity { get { return _dgc; } set { _dgc = value; } }

        /// <summary>
        /// AdjustedWeight exposes _ajs_zl. The ajs_ group mixes renamed properties with ones
        /// keeping the field name, such as ajs_liang, and the serialized names follow the property
        /// names.
        /// </summary>
        [DataMember]
        public double AdjustedWeight { get { return _ajs_zl; } set { _ajs_zl = value; } }

        [DataMember]
        public double AdjustedYield { get { return _ajs_yl; } set { _ajs_yl = value; } }

        /// <summary>
        /// This property keeps the name ajs_liang, which is also its serialized element name.
        /// </summary>
        [DataMember]
        public double ajs_liang { get { return _ajs_liang; } set { _ajs_liang = value; } }

        [DataMember]
        public double AdjustedComing { get { return _ajs_lai; } set { _ajs_lai = value; } }

        [DataMember]
        public double AdjustedSingle { get { return _ajs_dan; } set { _ajs_dan = value; } }

        /// <summary>
        /// ajs_guang keeps its lowercase field-style name and is serialized under it.
        /// </summary>
        [DataMember]
        public double ajs_guang { get { return _ajs_guang; } set { _ajs_guang = value; } }

        [DataMember]
        public double AdjustedBb { get { return _ajs_bb; } set { _ajs_bb = value; } }

        [DataMember]
        public double AdjustedSpiral { get { return _ajs_luo; } set { _ajs_luo = value; } }

        [DataMember]
        public double AdjustedSpeed { get { return _ajs_su; } set { _ajs_su = value; } }

        [DataMember]
        public double AdjustedColor { get { return _ajs_se; } set { _ajs_se = value; } }

        [DataMember]
        public double AdjustedJoint { get { return _ajs_jie; } set { _ajs_jie = value; } }

        /// <summary>
        /// ajs_jing likewise keeps its field-style name on the wire.
        /// </summary>
        [DataMember]
        public double ajs_jing { get { return _ajs_jing; } set { _ajs_jing = value; } }

        [DataMember]
        public double AdjustedGroup { get { return _ajs_zu; } set { _ajs_zu = value; } }

        [DataMember]
        public double AdjustedSide { get { return _ajs_bin; } set { _ajs_bin = value; } }

        [DataMember]
        public double AdjustedTd { get { return _ajs_td; } set { _ajs_td = value; } }

        [DataMember]
        public double AdjustedBone { get { return _ajs_gu; } set { _ajs_gu = value; } }

        [DataMember]
        public double AdjustedRod { get { return _ajs_gan; } set { _ajs_gan = value; } }

        [DataMember]
        public double AdjustedPlain { get { return _ajs_pu; } set { _ajs_pu = value; } }

        [DataMember]
        public double AdjustedSilk { get { return _ajs_si; } set { _ajs_si = value; } }

        /// <summary>
        /// ssdcid is serialized under this exact lowercase name. Like the other strings, it is
        /// empty after new and null if missing from deserialized data.
        /// </summary>
        [DataMember]
        public string ssdcid { get { return _ssdcid; } set { _ssdcid = value; } }
    }
}
