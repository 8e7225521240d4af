/*
 * Holds one examination request as private fields behind plain get/set properties, with no logic
 * between them. The class is a data contract and every public property carries [DataMember], so
 * the data contract serializers read and write the record only through these properties and under
 * their names. String fields start as string.Empty, and value-typed fields start from sentinels in
 * eroStandComm.DefaultValue, so nothing is null on a freshly constructed instance. Nothing
 * validates a value or ties one property to another, so callers may fill and read them in any
 * order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// [DataContract] makes serialization opt-in: only members marked [DataMember] are written or
    /// read, so a new property added without that attribute is left out of the serialized form.
    /// </summary>
    [DataContract]
    public class ExamRequestRecord
    {
        /// <summary>
        /// The constructor is empty, and the defaults come from the field initializers, which run
        /// on new. The data contract serializers run neither constructors nor field initializers
        /// when they deserialize. A member missing from incoming data therefore comes back as null,
        /// zero or DateTime.MinValue, not as the sentinels below.
        /// </summary>
        public ExamRequestRecord()
        { }
        #region Model
        /// <summary>
        /// The backing fields carry no attributes and are never serialized directly. Their private
        /// names can change freely; the serialized names come from the properties.
        /// </summary>
        private string _rzid=string.Empty;
        private string _czyid=string.Empty;
        private string _czyxm=string.Empty;
        /// <summary>
        /// DateTime cannot be null, so DefaultValueForNullDate marks an unset date here and in
        /// every other DateTime field. Code reading these dates must compare against that value,
        /// not against null.
        /// </summary>
        private DateTime _rq= DefaultValue.DefaultValueForNullDate;
        private string _status=string.Empty;
        private string _rzbz=string.Empty;
        private string _yhid=string.Empty;
        private string _daid=string.Empty;
        private string _tjid=string.Empty;
        private string _fwlx=string.Empty;
        /// <summary>
        /// decimal is not nullable, so DefaultValueForDecimal is the only sign that a measurement
        /// was never entered. A real reading equal to that value cannot be told apart from an unset
        /// one.
        /// </summary>
        private decimal _tgjc_tw = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _tgjc_mb = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// These two readings are int while the neighbouring measurements are decimal. A caller
        /// holding a decimal reading must convert it explicitly before assigning
        /// BloodPressureSystolic or BloodPressureDiastolic, which drops any fraction.
        /// </summary>
        private int _tgjc_xy1 = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _tgjc_xy2 = eroStandComm.DefaultValue.DefaultValueForInt;

        /// <summary>
        /// The text findings default to string.Empty, so a new record never returns null from these
        /// getters. The setters accept null and store it as given, so a caller that assigns null
        /// gets null back.
        /// </summary>
        private string _tgjc_xin = string.Empty;
        private string _tgjc_fei = string.Empty;
        private string _tgjc_gan = string.Empty;
        private string _tgjc_pi = string.Empty;
        private string _tgjc_rf = string.Empty;
        private string _fkjc_wy=string.Empty;
        private string _fkjc_yd=string.Empty;
        private string _fkjc_gj=string.Empty;
        private string _fkjc_zg=string.Empty;
        private string _fkjc_zg_dx=string.Empty;
        private string _fkjc_fj=string.Empty;
        /// <summary>
        /// These six fields pair with the six below by suffix (yl, js, sjg, gw, fg, qt). They back
        /// the Left... and Right... properties in the same order, so a change to one side's set
        /// usually needs the matching change on the other.
        /// </summary>
        private string _jbjc_zuo_yl=string.Empty;
        private string _jbjc_zuo_js=string.Empty;
        private string _jbjc_zuo_sjg=string.Empty;
        private string _jbjc_zuo_gw=string.Empty;
        private string _jbjc_zuo_fg=string.Empty;
        private string _jbjc_zuo_qt=string.Empty;
        private string _jbjc_you_yl=string.Empty;
        private string _jbjc_you_js=string.Empty;
        private string _jbjc_you_sjg=string.Empty;
        private string _jbjc_you_gw=string.Empty;
        private string _jbjc_you_fg=string.Empty;
        private string _jbjc_you_qt=string.Empty;

        /// <summary>
        /// This group mixes decimal results, text results and two dates. Each member keeps its own
        /// type's default, so the group has no single test for "not filled in".
        /// </summary>
        private decimal _fzjc_hxb = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _fzjc_xhdb = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _fzjc_xxb = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _fzjc_bxbjs = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _fzjc_bxbfljs = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _fzjc_dc = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _fzjc_nzj = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _fzjc_ydqjd = string.Empty;
        private string _fzjc_bc = string.Empty;
        private string _fzjc_gjtp = string.Empty;
        private string _fzjc_abo = string.Empty;
        /// <summary>
        /// These dates share the null-date sentinel with the rest of the record, so ordering or
        /// subtracting them gives meaningless results until both are checked against
        /// DefaultValueForNullDate.
        /// </summary>
        private DateTime _fzjc_cxsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _fzjc_nxsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _fzjc_nrs = string.Empty;
        private decimal _fzjc_bcpnzj = eroStandComm.DefaultValue.DefaultValueForDecimal;

        private string _jyzz = string.Empty;
        private DateTime _mcyj= DefaultValue.DefaultValueForNullDate;
        private string _sqyy=string.Empty;
        private string _lczd=string.Empty;
        private DateTime _zdrq= DefaultValue.DefaultValueForNullDate;
        private string _zdys=string.Empty;
        private string _zdysid=string.Empty;
        private string _mzh=string.Empty;
        private string _bh=string.Empty;
        private string _dwid=string.Empty;
        /// <summary>
        /// _zt is a byte, so State holds only 0 to 255. Assigning an int needs an explicit cast,
        /// which in an unchecked context wraps: 300 becomes 44.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// No setter in this class touches _last_modified. It changes only when a caller assigns
        /// last_modified, so editing other properties leaves it stale unless the caller updates it.
        /// </summary>
        private DateTime _last_modified= DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Each accessor below only copies to or from its backing field, with no checks and no
        /// change notification. Whatever the caller assigns is kept unchanged.
        /// </summary>
        [DataMember]
        public string RecordId
        {
            set{ _rzid=value;}
            get{return _rzid;}
        }
        /// <summary>
        /// [DataMember] sets no Order, so the serializer writes these members in alphabetical order
        /// of their names, not in declaration order. Moving properties around in this file does not
        /// change the output.
        /// </summary>
        [DataMember]
        public string OperatorId
        {
            set{ _czyid=value;}
            get{return _czyid;}
        }
        [DataMember]
        public string OperatorName
        {
            set{ _czyxm=value;}
            get{return _czyxm;}
        }
        [DataMember]
        public DateTime RecordDate
        {
            set{ _rq=value;}
            get{return _rq;}
        }
        /// <summary>
        /// [DataMember] is given no Name, so the lowercase property names status and last_modified
        /// are also the serialized member names. Renaming either property changes the name in the
        /// serialized data, and data written under the old name no longer maps onto it.
        /// </summary>
        [DataMember]
        public string status
        {
            set{ _status=value;}
            get{return _status;}
        }
        [DataMember]
        public string RecordNote
        {
            set{ _rzbz=value;}
            get{return _rzbz;}
        }
        [DataMember]
        public string UserId
        {
            set{ _yhid=value;}
            get{return _yhid;}
        }
        [DataMember]
        public string ArchiveId
        {
            set{ _daid=value;}
            get{return _daid;}
        }
        [DataMember]
        public string ExamId
        {
            set{ _tjid=value;}
            get{return _tjid;}
        }
        [DataMember]
        public string ServiceType
        {
            set{ _fwlx=value;}
            get{return _fwlx;}
        }
        /// <summary>
        /// 体格检查 体温
        /// </summary>
        [DataMember]
        public decimal Weight
        {
            set{ _tgjc_tw=value;}
            get{return _tgjc_tw;}
        }
        /// <summary>
        /// 体格检查 脉搏
        /// </summary>
        [DataMember]
        public decimal Pulse
        {
            set{ _tgjc_mb=value;}
            get{return _tgjc_mb;}
        }
        /// <summary>
        /// 体格检查 xy1
        /// </summary>
        [DataMember]
        public int BloodPressureSystolic
        {
            set{ _tgjc_xy1=value;}
            get{return _tgjc_xy1;}
        }
        /// <summary>
        /// 体格检查 xy2
        /// </summary>
        [DataMember]
        public int BloodPressureDiastolic
        {
            set{ _tgjc_xy2=value;}
            get{return _tgjc_xy2;}
        }
        /// <summary>
        /// 体格检查信息
        /// </summary>
        [DataMember]
        public string Heart
        {
            set{ _tgjc_xin=value;}
            get{return _tgjc_xin;}
        }
        /// <summary>
        /// 体格检查信息
        /// </summary>
        [DataMember]
        public string Lung
        {
            set{ _tgjc_fei=value;}
            get{return _tgjc_fei;}
        }
        /// <summary>
        /// 体格检查信息
        /// </summary>
        [DataMember]
        public string Liver
        {
            set{ _tgjc_gan=value;}
            get{return _tgjc_gan;}
        }
        /// <summary>
        /// 体格检查信息
        /// </summary>
        [DataMember]
        public string Spleen
        {
            set{ _tgjc_pi=value;}
            get{return _tgjc_pi;}
        }
        /// <summary>
        /// 体格检查信息
        /// </summary>
        [DataMember]
        public string Kidney
        {
            set{ _tgjc_rf=value;}
            get{return _tgjc_rf;}
        }
        /// <summary>
        /// 妇科检查信息 外阴
        /// </summary>
        [DataMember]
        public string Vulva
        {
            set{ _fkjc_wy=value;}
            get{return _fkjc_wy;}
        }
        [DataMember]
        public string Vagina
        {
            set{ _fkjc_yd=value;}
            get{return _fkjc_yd;}
        }
        [DataMember]
        public string Cervix
        {
            set{ _fkjc_gj=value;}
            get{return _fkjc_gj;}
        }
        [DataMember]
        public string Uterus
        {
            set{ _fkjc_zg=value;}
            get{return _fkjc_zg;}
        }
        [DataMember]
        public string UterusSize
        {
            set{ _fkjc_zg_dx=value;}
            get{return _fkjc_zg_dx;}
        }
        [DataMember]
        public string Adnexa
        {
            set{ _fkjc_fj=value;}
            get{return _fkjc_fj;}
        }
        [DataMember]
        public string LeftBreastNipple
        {
            set{ _jbjc_zuo_yl=value;}
            get{return _jbjc_zuo_yl;}
        }
        [DataMember]
        public string LeftBreastSkin
        {
            set{ _jbjc_zuo_js=value;}
            get{return _jbjc_zuo_js;}
        }
        [DataMember]
        public string LeftBreastLump
        {
            set{ _jbjc_zuo_sjg=value;}
            get{return _jbjc_zuo_sjg;}
        }
        [DataMember]
        public string LeftBreastGland
        {
            set{ _jbjc_zuo_gw=value;}
            get{return _jbjc_zuo_gw;}
        }
        [DataMember]
        public string LeftBreastFibrous
        {
            set{ _jbjc_zuo_fg=value;}
            get{return _jbjc_zuo_fg;}
        }
        [DataMember]
        public string LeftBreastOther
        {
            set{ _jbjc_zuo_qt=value;}
            get{return _jbjc_zuo_qt;}
        }
        [DataMember]
        public string RightBreastNipple
        {
            set{ _jbjc_you_yl=value;}
            get{return _jbjc_you_yl;}
        }
        [DataMember]
        public string RightBreastSkin
        {
            set{ _jbjc_you_js=value;}
            get{return _jbjc_you_js;}
        }
        [DataMember]
        public string RightBreastLump
        {
            set{ _jbjc_you_sjg=value;}
            get{return _jbjc_you_sjg;}
        }
        [DataMember]
        public string RightBreastGland
        {
            set{ _jbjc_you_gw=value;}
            get{return _jbjc_you_gw;}
        }
        [DataMember]
        public string RightBreastFibrous
        {
            set{ _jbjc_you_fg=value;}
            get{return _jbjc_you_fg;}
        }
        [DataMember]
        public string RightBreastOther
        {
            set{ _jbjc_you_qt=value;}
            get{return _jbjc_you_qt;}
        }
        /// <summary>
        /// 妇科辅助检查 HXB
        /// </summary>
        [DataMember]
        public decimal Hemoglobin
        {
            set{ _fzjc_hxb=value;}
            get{return _fzjc_hxb;}
        }
        [DataMember]
        public decimal RedBloodCount
        {
            set{ _fzjc_xhdb=value;}
            get{return _fzjc_xhdb;}
        }
        [DataMember]
        public decimal PlateletCount
        {
            set{ _fzjc_xxb=value;}
            get{return _fzjc_xxb;}
        }
        [DataMember]
        public decimal WhiteBloodCount
        {
            set{ _fzjc_bxbjs=value;}
            get{return _fzjc_bxbjs;}
        }
        [DataMember]
        public decimal WhiteBloodDifferential
        {
            set{ _fzjc_bxbfljs=value;}
            get{return _fzjc_bxbfljs;}
        }
        [DataMember]
        public decimal BloodSugar
        {
            set{ _fzjc_dc=value;}
            get{return _fzjc_dc;}
        }
        [DataMember]
        public decimal UrineProtein
        {
            set{ _fzjc_nzj=value;}
            get{return _fzjc_nzj;}
        }
        /// <summary>
        /// GestationalAge, PregnancyStatus, HistoryType and BloodType are free strings. The record
        /// enforces no fixed set of values, so any coding scheme lives in the code that fills them.
        /// </summary>
        [DataMember]
        public string GestationalAge
        {
            set{ _fzjc_ydqjd=value;}
            get{return _fzjc_ydqjd;}
        }
        [DataMember]
        public string PregnancyStatus
        {
            set{ _fzjc_bc=value;}
            get{return _fzjc_bc;}
        }
        [DataMember]
        public string HistoryType
        {
            set{ _fzjc_gjtp=value;}
            get{return _fzjc_gjtp;}
        }
        [DataMember]
        public string BloodType
        {
            set{ _fzjc_abo=value;}
            get{return _fzjc_abo;}
        }
        [DataMember]
        public DateTime FirstVisitDate
        {
            set{ _fzjc_cxsj=value;}
            get{return _fzjc_cxsj;}
        }
        [DataMember]
        public DateTime NextCheckDate
        {
            set{ _fzjc_nxsj=value;}
            get{return _fzjc_nxsj;}
        }
        /// <summary>
        /// PregnancyCount is stored as a string, so no numeric range is enforced. Callers that need
        /// a number must parse it and handle empty or non-numeric text themselves.
        /// </summary>
        [DataMember]
        public string PregnancyCount
        {
            set{ _fzjc_nrs=value;}
            get{return _fzjc_nrs;}
        }
        [DataMember]
        public decimal LeukocyteCount
        {
            set{ _fzjc_bcpnzj=value;}
            get{return _fzjc_bcpnzj;}
        }
        [DataMember]
        public string ContraindicationNotes
        {
            set{ _jyzz=value;}
            get{return _jyzz;}
        }
        /// <summary>
        /// ReviewOpinion is typed DateTime and backed by _mcyj, so it holds a date rather than
        /// text. It defaults to the null-date sentinel.
        /// </summary>
        [DataMember]
        public DateTime ReviewOpinion
        {
            set{ _mcyj=value;}
            get{return _mcyj;}
        }
        [DataMember]
        public string ApplyReason
        {
            set{ _sqyy=value;}
            get{return _sqyy;}
        }
        [DataMember]
        public string ClinicalDiagnosis
        {
            set{ _lczd=value;}
            get{return _lczd;}
        }
        /// <summary>
        /// MakeDate, MakerName and MakerId are independent fields. Setting one does not fill or
        /// check the others.
        /// </summary>
        [DataMember]
        public DateTime MakeDate
        {
            set{ _zdrq=value;}
            get{return _zdrq;}
        }
        [DataMember]
        public string MakerName
        {
            set{ _zdys=value;}
            get{return _zdys;}
        }
        [DataMember]
        public string MakerId
        {
            set{ _zdysid=value;}
            get{return _zdysid;}
        }
        [DataMember]
        public string ClinicNumber
        {
            set{ _mzh=value;}
            get{return _mzh;}
        }
        [DataMember]
        public string Code
        {
            set{ _bh=value;}
            get{return _bh;}
        }
        [DataMember]
        public string UnitId
        {
            set{ _dwid=value;}
            get{return _dwid;}
        }
        /// <summary>
        /// State is the only byte-typed member, and its default comes from DefaultValueForByte, not
        /// zero. A check for "unset" must use that value.
        /// </summary>
        [DataMember]
        public byte State
        {
            set{ _zt=value;}
            get{return _zt;}
        }
        /// <summary>
        /// The property name keeps its underscore and lowercase form, which the contract uses as
        /// the serialized name.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set{ _last_modified=value;}
            get{return _last_modified;}
        }
        #endregion Model

    }
}
