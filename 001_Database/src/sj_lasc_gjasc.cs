/*
 * Holds one cervical cancer screening record as a flat, serializable set of values: identifiers,
 * history, gynaecological examination findings, HPV, cytology, visual inspection, colposcopy,
 * pathology, diagnostic conclusion, treatment, follow-up and case closure. Each public property is
 * a plain get/set over one private field, with no checks, conversions or links between fields, so
 * the object keeps exactly what callers assign. Strings start as string.Empty, flags as false, and
 * bytes and dates take shared defaults from eroStandComm.DefaultValue. Only the properties carry
 * [DataMember], so the property names, not the field names, make up the serialized contract. No
 * call order is required.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 名称：数据.单表.宫颈癌筛查
    /// 类型:实体类
    /// </summary>
    [DataContract]
    public class sj_lasc_gjasc
    {
        /// <summary>
        /// 主键，数据记录ID
        /// </summary>
        private string _sjid=string.Empty;
        /// <summary>
        /// Record key. Nothing here creates, checks or locks it, so a new instance carries
        /// string.Empty and two instances can hold the same value. DataContractSerializer builds
        /// objects without running constructors or field initializers, so a payload that omits this
        /// member leaves it null, not empty; the same holds for every string in the class.
        /// </summary>
        [DataMember]
        public string SubmissionId{get{return _sjid;}set{_sjid=value;}}
        /// <summary>
        /// 个人ID
        /// </summary>
        private string _grid=string.Empty;
        /// <summary>
        /// Links the record to a person as free text. There is no lookup or format check, so case,
        /// spaces and padding are stored exactly as assigned.
        /// </summary>
        [DataMember]
        public string PatientId{get{return _grid;}set{_grid=value;}}
        /// <summary>
        /// 病史-既往宫颈癌检查
        /// </summary>
        private bool _bs_gjajc=false;
        /// <summary>
        /// Flag for a previous screening. The matching result text in HistoryCervicalCheckResult is
        /// a separate field and is not cleared when this flag is set to false, so a reader has to
        /// check both.
        /// </summary>
        [DataMember]
        public bool HistoryCervicalCheck{get{return _bs_gjajc;}set{_bs_gjajc=value;}}
        /// <summary>
        /// 病史-既往宫颈癌检查-检查结果
        /// </summary>
        private string _bs_gjajc_jg=string.Empty;
        /// <summary>
        /// Free text with no fixed set of values. An empty string is the only state that shows no
        /// result was entered.
        /// </summary>
        [DataMember]
        public string HistoryCervicalCheckResult{get{return _bs_gjajc_jg;}set{_bs_gjajc_jg=value;}}
        /// <summary>
        /// 既往史-宫颈细胞学检查异常-结果
        /// </summary>
        private string _bs_jws_gjxbxjgyc_jg=string.Empty;
        /// <summary>
        /// Kept as text next to the byte count below. The two are not tied together, so a result
        /// can be present with a count left at its default, or the other way round.
        /// </summary>
        [DataMember]
        public string PastCytologyResult{get{return _bs_jws_gjxbxjgyc_jg;}set{_bs_jws_gjxbxjgyc_jg=value;}}
        /// <summary>
        /// 既往史-宫颈细胞学检查异常-次数
        /// </summary>
        private byte _bs_jws_gjxbxjgyc_cx=eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// A byte, so the count runs from 0 to 255. A caller that converts an int of 300 with an
        /// unchecked cast stores 44 (300 − 256). The starting value comes from
        /// eroStandComm.DefaultValue.DefaultValueForByte, not from the language default of 0.
        /// </summary>
        [DataMember]
        public byte PastCytologyCount{get{return _bs_jws_gjxbxjgyc_cx;}set{_bs_jws_gjxbxjgyc_cx=value;}}
        /// <summary>
        /// 既往史-HPV阳性
        /// </summary>
        private string _bs_jws_hpvyx=string.Empty;
        /// <summary>
        /// These history answers are strings, not bools, so the callers set the allowed values. The
        /// matching ...Detail members near the end of the class hold the free-text detail for the
        /// same item.
        /// </summary>
        [DataMember]
        public string PastHpvPositive{get{return _bs_jws_hpvyx;}set{_bs_jws_hpvyx=value;}}
        /// <summary>
        /// 既往史-CIN
        /// </summary>
        private string _bs_jws_cin=string.Empty;
        /// <summary>
        /// Same string layout as PastHpvPositive. Its detail text lives in PastCinDetail.
        /// </summary>
        [DataMember]
        public string PastCin{get{return _bs_jws_cin;}set{_bs_jws_cin=value;}}
        /// <summary>
        /// 既往史-宫颈癌
        /// </summary>
        private string _bs_jws_gja=string.Empty;
        /// <summary>
        /// Paired with PastCervicalCancerDetail, which is stored and serialized on its own.
        /// </summary>
        [DataMember]
        public string PastCervicalCancer{get{return _bs_jws_gja;}set{_bs_jws_gja=value;}}
        /// <summary>
        /// 既往史-生殖道感染
        /// </summary>
        private string _bs_jws_szdgr=string.Empty;
        /// <summary>
        /// Paired with PastGenitalInfectionDetail. Nothing copies or checks one against the other.
        /// </summary>
        [DataMember]
        public string PastGenitalInfection{get{return _bs_jws_szdgr;}set{_bs_jws_szdgr=value;}}
        /// <summary>
        /// 既往史-其他疾病
        /// </summary>
        private string _bs_jws_qtzl=string.Empty;
        /// <summary>
        /// Free text for other history items. It has no detail partner, unlike the four items above
        /// it.
        /// </summary>
        [DataMember]
        public string PastOtherDiseases{get{return _bs_jws_qtzl;}set{_bs_jws_qtzl=value;}}
        /// <summary>
        /// 妇科检查-外阴-正常
        /// </summary>
        private bool _fkjc_wy_zc=false;
        /// <summary>
        /// The vulva findings are independent flags. Setting VulvaNormal does not clear VulvaUlcer,
        /// VulvaMass or the rest, so a record can carry a normal flag together with abnormal ones
        /// unless the caller prevents it.
        /// </summary>
        [DataMember]
        public bool VulvaNormal{get{return _fkjc_wy_zc;}set{_fkjc_wy_zc=value;}}
        /// <summary>
        /// 妇科检查-外阴-白斑
        /// </summary>
        private bool _fkjc_wy_bb=false;
        /// <summary>
        /// One of six independent vulva flags. Any combination is stored as given.
        /// </summary>
        [DataMember]
        public bool VulvaLeukoplakia{get{return _fkjc_wy_bb;}set{_fkjc_wy_bb=value;}}
        /// <summary>
        /// 妇科检查-外阴-溃疡
        /// </summary>
        private bool _fkjc_wy_ky=false;
        [DataMember]
        public bool VulvaUlcer{get{return _fkjc_wy_ky;}set{_fkjc_wy_ky=value;}}
        /// <summary>
        /// 妇科检查-外阴-湿疣
        /// </summary>
        private bool _fkjc_wy_sy=false;
        [DataMember]
        public bool VulvaCondyloma{get{return _fkjc_wy_sy;}set{_fkjc_wy_sy=value;}}
        /// <summary>
        /// 妇科检查-外阴-疱疹
        /// </summary>
        private bool _fkjc_wy_pz=false;
        /// <summary>
        /// The property name and the field comment are the two labels this flag has. The serialized
        /// element uses the property name.
        /// </summary>
        [DataMember]
        public bool VulvaBlister{get{return _fkjc_wy_pz;}set{_fkjc_wy_pz=value;}}
        /// <summary>
        /// 妇科检查-外阴-肿物
        /// </summary>
        private bool _fkjc_wy_zw=false;
        /// <summary>
        /// Only a flag. The vulva group has no size, shape or location text, unlike the uterus and
        /// adnexa groups.
        /// </summary>
        [DataMember]
        public bool VulvaMass{get{return _fkjc_wy_zw;}set{_fkjc_wy_zw=value;}}
        /// <summary>
        /// 妇科检查-外阴-其他说明
        /// </summary>
        private string _fkjc_wy_qt_sm=string.Empty;
        /// <summary>
        /// Free text paired with the vulva flags. There is no separate "other" bool for this site,
        /// so a non-empty string is the only sign of another finding.
        /// </summary>
        [DataMember]
        public string VulvaOtherDescription{get{return _fkjc_wy_qt_sm;}set{_fkjc_wy_qt_sm=value;}}
        /// <summary>
        /// 妇科检查-阴道-正常
        /// </summary>
        private bool _fkjc_yd_zc=false;
        /// <summary>
        /// Same independent-flag layout as the vulva group, with bleeding taking the place of
        /// leukoplakia. Setting the normal flag leaves the others untouched.
        /// </summary>
        [DataMember]
        public bool VaginaNormal{get{return _fkjc_yd_zc;}set{_fkjc_yd_zc=value;}}
        /// <summary>
        /// 妇科检查-阴道-出血
        /// </summary>
        private bool _fkjc_yd_cx=false;
        /// <summary>
        /// Set separately from CervixBleeding. Bleeding at the two sites is kept in two unrelated
        /// fields.
        /// </summary>
        [DataMember]
        public bool VaginaBleeding{get{return _fkjc_yd_cx;}set{_fkjc_yd_cx=value;}}
        /// <summary>
        /// 妇科检查-阴道-溃疡
        /// </summary>
        private bool _fkjc_yd_ky=false;
        [DataMember]
        public bool VaginaUlcer{get{return _fkjc_yd_ky;}set{_fkjc_yd_ky=value;}}
        /// <summary>
        /// 妇科检查-阴道-湿疣
        /// </summary>
        private bool _fkjc_yd_sy=false;
        [DataMember]
        public bool VaginaCondyloma{get{return _fkjc_yd_sy;}set{_fkjc_yd_sy=value;}}
        /// <summary>
        /// 妇科检查-阴道-疱疹
        /// </summary>
        private bool _fkjc_yd_pz=false;
        [DataMember]
        public bool VaginaBlister{get{return _fkjc_yd_pz;}set{_fkjc_yd_pz=value;}}
        /// <summary>
        /// 妇科检查-阴道-肿物
        /// </summary>
        private bool _fkjc_yd_zw=false;
        /// <summary>
        /// Only a flag. Any description of the mass has to go into VaginaOtherDescription.
        /// </summary>
        [DataMember]
        public bool VaginaMass{get{return _fkjc_yd_zw;}set{_fkjc_yd_zw=value;}}
        /// <summary>
        /// 妇科检查-阴道-其他说明
        /// </summary>
        private string _fkjc_yd_qt_sm=string.Empty;
        /// <summary>
        /// Catch-all text for the vagina group, stored as written.
        /// </summary>
        [DataMember]
        public string VaginaOtherDescription{get{return _fkjc_yd_qt_sm;}set{_fkjc_yd_qt_sm=value;}}
        /// <summary>
        /// 妇科检查-阴道分泌物-正常
        /// </summary>
        private bool _fkjc_fmw_zc=false;
        /// <summary>
        /// The discharge findings mix flags with the free-text DischargeNature here and
        /// DischargeCleanliness further down. Nothing keeps them consistent.
        /// </summary>
        [DataMember]
        public bool DischargeNormal{get{return _fkjc_fmw_zc;}set{_fkjc_fmw_zc=value;}}
        /// <summary>
        /// 妇科检查-阴道分泌物-异味
        /// </summary>
        private bool _fkjc_fmw_yw=false;
        /// <summary>
        /// Independent of DischargeNormal, so the two can both be true.
        /// </summary>
        [DataMember]
        public bool DischargeOdor{get{return _fkjc_fmw_yw;}set{_fkjc_fmw_yw=value;}}
        /// <summary>
        /// 妇科检查-阴道分泌物-性质
        /// </summary>
        private string _fkjc_fmw_xx=string.Empty;
        /// <summary>
        /// A string, so the nature of the discharge is whatever text the caller stores. The mucous,
        /// purulent and curdy flags below are separate booleans that can repeat or contradict it.
        /// </summary>
        [DataMember]
        public string DischargeNature{get{return _fkjc_fmw_xx;}set{_fkjc_fmw_xx=value;}}
        /// <summary>
        /// 妇科检查-阴道分泌物-黏液性
        /// </summary>
        private bool _fkjc_fmw_nx=false;
        [DataMember]
        public bool DischargeMucous{get{return _fkjc_fmw_nx;}set{_fkjc_fmw_nx=value;}}
        /// <summary>
        /// 妇科检查-阴道分泌物-脓性
        /// </summary>
        private bool _fkjc_fmw_pmy=false;
        [DataMember]
        public bool DischargePurulent{get{return _fkjc_fmw_pmy;}set{_fkjc_fmw_pmy=value;}}
        /// <summary>
        /// 妇科检查-阴道分泌物-豆渣样
        /// </summary>
        private bool _fkjc_fmw_dzy=false;
        /// <summary>
        /// Last of the three discharge-type flags. More than one can be true at once.
        /// </summary>
        [DataMember]
        public bool DischargeCurdy{get{return _fkjc_fmw_dzy;}set{_fkjc_fmw_dzy=value;}}
        /// <summary>
        /// 妇科检查-阴道分泌物-其他说明
        /// </summary>
        private string _fkjc_fmw_qt_sm=string.Empty;
        /// <summary>
        /// Free text for discharge findings the flags do not cover.
        /// </summary>
        [DataMember]
        public string DischargeOtherDescription{get{return _fkjc_fmw_qt_sm;}set{_fkjc_fmw_qt_sm=value;}}
        /// <summary>
        /// 妇科检查-宫颈-正常
        /// </summary>
        private bool _fkjc_zgj_zc=false;
        /// <summary>
        /// The cervix findings follow the same pattern as the vulva and vagina groups: a normal
        /// flag beside independent abnormal flags, none of which clears another.
        /// </summary>
        [DataMember]
        public bool CervixNormal{get{return _fkjc_zgj_zc;}set{_fkjc_zgj_zc=value;}}
        /// <summary>
        /// 妇科检查-宫颈-出血
        /// </summary>
        private bool _fkjc_zgj_cx=false;
        [DataMember]
        public bool CervixBleeding{get{return _fkjc_zgj_cx;}set{_fkjc_zgj_cx=value;}}
        /// <summary>
        /// 妇科检查-宫颈-息肉
        /// </summary>
        private bool _fkjc_zgj_xr=false;
        [DataMember]
        public bool CervixPolyp{get{return _fkjc_zgj_xr;}set{_fkjc_zgj_xr=value;}}
        /// <summary>
        /// 妇科检查-宫颈-糜烂样
        /// </summary>
        private bool _fkjc_zgj_mly=false;
        /// <summary>
        /// Kept next to CervixCyst and CervixPolyp. Each is its own bool with no priority between
        /// them.
        /// </summary>
        [DataMember]
        public bool CervixErosion{get{return _fkjc_zgj_mly;}set{_fkjc_zgj_mly=value;}}
        /// <summary>
        /// 妇科检查-宫颈-囊肿
        /// </summary>
        private bool _fkjc_zgj_chy=false;
        [DataMember]
        public bool CervixCyst{get{return _fkjc_zgj_chy;}set{_fkjc_zgj_chy=value;}}
        /// <summary>
        /// 妇科检查-宫颈-其他说明
        /// </summary>
        private string _fkjc_zgj_qt_sm=string.Empty;
        /// <summary>
        /// Catch-all text for the cervix group.
        /// </summary>
        [DataMember]
        public string CervixOtherDescription{get{return _fkjc_zgj_qt_sm;}set{_fkjc_zgj_qt_sm=value;}}
        /// <summary>
        /// 妇科检查-子宫-正常
        /// </summary>
        private bool _fkjc_zg_zc=false;
        /// <summary>
        /// UterusNormal and UterusSizeNormal below are separate flags. A record can state the
        /// uterus is normal with the size flag left false, or the reverse.
        /// </summary>
        [DataMember]
        public bool UterusNormal{get{return _fkjc_zg_zc;}set{_fkjc_zg_zc=value;}}
        /// <summary>
        /// 妇科检查-子宫-大小正常
        /// </summary>
        private bool _fkjc_zg_dx_zc=false;
        /// <summary>
        /// The size detail, when given, goes to UterusSizeDescription as text rather than being
        /// derived from this flag.
        /// </summary>
        [DataMember]
        public bool UterusSizeNormal{get{return _fkjc_zg_dx_zc;}set{_fkjc_zg_dx_zc=value;}}
        /// <summary>
        /// 妇科检查-子宫-大小-说明
        /// </summary>
        private string _fkjc_zg_dx_yz=string.Empty;
        /// <summary>
        /// Size is text, not a number, so units and format are whatever the caller writes, and
        /// nothing here can compare two sizes.
        /// </summary>
        [DataMember]
        public string UterusSizeDescription{get{return _fkjc_zg_dx_yz;}set{_fkjc_zg_dx_yz=value;}}
        /// <summary>
        /// 妇科检查-子宫-肿物
        /// </summary>
        private bool _fkjc_zg_zw=false;
        /// <summary>
        /// The mass flag and its size, shape and location strings are stored independently.
        /// Clearing the flag leaves the three strings as they were.
        /// </summary>
        [DataMember]
        public bool UterusMass{get{return _fkjc_zg_zw;}set{_fkjc_zg_zw=value;}}
        /// <summary>
        /// 妇科检查-子宫-肿物-大小
        /// </summary>
        private string _fkjc_zg_zw_dx=string.Empty;
        /// <summary>
        /// Free-text size of the uterine mass. It is filled or left empty without regard to
        /// UterusMass.
        /// </summary>
        [DataMember]
        public string UterusMassSize{get{return _fkjc_zg_zw_dx;}set{_fkjc_zg_zw_dx=value;}}
        /// <summary>
        /// 妇科检查-子宫-肿物-性状
        /// </summary>
        private string _fkjc_zg_zw_xz=string.Empty;
        [DataMember]
        public string UterusMassShape{get{return _fkjc_zg_zw_xz;}set{_fkjc_zg_zw_xz=value;}}
        /// <summary>
        /// 妇科检查-子宫-肿物-位置
        /// </summary>
        private string _fkjc_zg_zw_wz=string.Empty;
        /// <summary>
        /// Location as text, the last of the three mass details.
        /// </summary>
        [DataMember]
        public string UterusMassLocation{get{return _fkjc_zg_zw_wz;}set{_fkjc_zg_zw_wz=value;}}
        /// <summary>
        /// 妇科检查-子宫-压痛
        /// </summary>
        private bool _fkjc_zg_tl=false;
        /// <summary>
        /// Bool backed by _fkjc_zg_tl. The serialized name is UterusTenderness, whatever the field
        /// is called.
        /// </summary>
        [DataMember]
        public bool UterusTenderness{get{return _fkjc_zg_tl;}set{_fkjc_zg_tl=value;}}
        /// <summary>
        /// 妇科检查-子宫-活动度
        /// </summary>
        private bool _fkjc_zg_yt=false;
        /// <summary>
        /// Bool backed by _fkjc_zg_yt. Only the property name reaches the wire.
        /// </summary>
        [DataMember]
        public bool UterusMobility{get{return _fkjc_zg_yt;}set{_fkjc_zg_yt=value;}}
        /// <summary>
        /// 妇科检查-子宫-其他
        /// </summary>
        private string _fkjc_zg_qt=string.Empty;
        /// <summary>
        /// Catch-all uterus text.
        /// </summary>
        [DataMember]
        public string UterusOther{get{return _fkjc_zg_qt;}set{_fkjc_zg_qt=value;}}
        /// <summary>
        /// 妇科检查-附件-正常
        /// </summary>
        private bool _fkjc_fj_zc=false;
        /// <summary>
        /// The adnexa have no left or right mass flags. A mass on either side is recorded only
        /// through the size, shape and location strings for that side.
        /// </summary>
        [DataMember]
        public bool AdnexaNormal{get{return _fkjc_fj_zc;}set{_fkjc_fj_zc=value;}}
        /// <summary>
        /// 妇科检查-附件-压痛
        /// </summary>
        private bool _fkjc_fj_yt=false;
        /// <summary>
        /// Independent of AdnexaNormal. Both can be true.
        /// </summary>
        [DataMember]
        public bool AdnexaTenderness{get{return _fkjc_fj_yt;}set{_fkjc_fj_yt=value;}}
        /// <summary>
        /// 妇科检查-附件-左侧肿物-大小
        /// </summary>
        private string _fkjc_fj_zw_z_dx=string.Empty;
        /// <summary>
        /// Each side has three strings and no flag of its own, so empty strings on a side are what
        /// show no mass was recorded there.
        /// </summary>
        [DataMember]
        public string AdnexaLeftMassSize{get{return _fkjc_fj_zw_z_dx;}set{_fkjc_fj_zw_z_dx=value;}}
        /// <summary>
        /// 妇科检查-附件-左侧肿物-性状
        /// </summary>
        private string _fkjc_fj_zw_z_xz=string.Empty;
        [DataMember]
        public string AdnexaLeftMassShape{get{return _fkjc_fj_zw_z_xz;}set{_fkjc_fj_zw_z_xz=value;}}
        /// <summary>
        /// 妇科检查-附件-左侧肿物-位置
        /// </summary>
        private string _fkjc_fj_zw_z_wz=string.Empty;
        [DataMember]
        public string AdnexaLeftMassLocation{get{return _fkjc_fj_zw_z_wz;}set{_fkjc_fj_zw_z_wz=value;}}
        /// <summary>
        /// 妇科检查-附件-右侧肿物-大小
        /// </summary>
        private string _fkjc_fj_zw_y_dx=string.Empty;
        /// <summary>
        /// The right side mirrors the left. The two sides share no field, so a finding has to be
        /// written to the correct side explicitly.
        /// </summary>
        [DataMember]
        public string AdnexaRightMassSize{get{return _fkjc_fj_zw_y_dx;}set{_fkjc_fj_zw_y_dx=value;}}
        /// <summary>
        /// 妇科检查-附件-右侧肿物-性状
        /// </summary>
        private string _fkjc_fj_zw_y_xz=string.Empty;
        [DataMember]
        public string AdnexaRightMassShape{get{return _fkjc_fj_zw_y_xz;}set{_fkjc_fj_zw_y_xz=value;}}
        /// <summary>
        /// 妇科检查-附件-右侧肿物-位置
        /// </summary>
        private string _fkjc_fj_zw_y_wz=string.Empty;
        [DataMember]
        public string AdnexaRightMassLocation{get{return _fkjc_fj_zw_y_wz;}set{_fkjc_fj_zw_y_wz=value;}}
        /// <summary>
        /// 妇科检查-附件-其他
        /// </summary>
        private string _fkjc_fj_qt=string.Empty;
        /// <summary>
        /// Catch-all adnexa text.
        /// </summary>
        [DataMember]
        public string AdnexaOther{get{return _fkjc_fj_qt;}set{_fkjc_fj_qt=value;}}
        /// <summary>
        /// 妇科检查-阴道分泌物-清洁度
        /// </summary>
        private string _fkjc_fmw_qjd=string.Empty;
        /// <summary>
        /// Cleanliness is kept as text, apart from the other discharge members further up. The
        /// organism flags that follow are independent bools.
        /// </summary>
        [DataMember]
        public string DischargeCleanliness{get{return _fkjc_fmw_qjd;}set{_fkjc_fmw_qjd=value;}}
        /// <summary>
        /// 妇科检查-阴道分泌物-滴虫
        /// </summary>
        private bool _fkjc_fmw_dc=false;
        /// <summary>
        /// Flag for one organism. It can be true alongside DischargeCandida and
        /// DischargeGardnerella.
        /// </summary>
        [DataMember]
        public bool DischargeTrichomonas{get{return _fkjc_fmw_dc;}set{_fkjc_fmw_dc=value;}}
        /// <summary>
        /// 妇科检查-阴道分泌物-假丝酵母菌
        /// </summary>
        private bool _fkjc_fmw_jsjmj=false;
        [DataMember]
        public bool DischargeCandida{get{return _fkjc_fmw_jsjmj;}set{_fkjc_fmw_jsjmj=value;}}
        /// <summary>
        /// 妇科检查-阴道分泌物-加德纳菌
        /// </summary>
        private bool _fkjc_fmw_jdnj=false;
        /// <summary>
        /// Last of the organism flags in the discharge group.
        /// </summary>
        [DataMember]
        public bool DischargeGardnerella{get{return _fkjc_fmw_jdnj;}set{_fkjc_fmw_jdnj=value;}}
        /// <summary>
        /// 妇科检查-性传播疾病
        /// </summary>
        private bool _fkjc_xsxb=false;
        /// <summary>
        /// A separate flag, ClinicalGenitalSexuallyTransmitted, exists in the clinical diagnosis
        /// group near the end. The two are not linked, and setting one leaves the other unchanged.
        /// </summary>
        [DataMember]
        public bool SexuallyTransmittedDisease{get{return _fkjc_xsxb;}set{_fkjc_xsxb=value;}}
        /// <summary>
        /// 妇科检查-其他
        /// </summary>
        private string _fkjc_qt=string.Empty;
        /// <summary>
        /// Free text for other gynaecological findings.
        /// </summary>
        [DataMember]
        public string GynecologicalExamOther{get{return _fkjc_qt;}set{_fkjc_qt=value;}}
        /// <summary>
        /// 妇科检查-临床诊断
        /// </summary>
        private string _fkjc_lczd=string.Empty;
        /// <summary>
        /// Overall clinical diagnosis as text. The ClinicalAbnormal... flags below and
        /// ClinicalDiagnosisResult at the end of the class are further separate members for the
        /// same examination, and none is derived from another.
        /// </summary>
        [DataMember]
        public string ClinicalDiagnosis{get{return _fkjc_lczd;}set{_fkjc_lczd=value;}}
        /// <summary>
        /// 妇科检查-临床诊断-异常-来源不明
        /// </summary>
        private bool _fkjc_lczd_yc_wszqjrsy=false;
        /// <summary>
        /// First of the clinical abnormal flags. Any number of them may be true together.
        /// </summary>
        [DataMember]
        public bool ClinicalAbnormalUnknownSource{get{return _fkjc_lczd_yc_wszqjrsy;}set{_fkjc_lczd_yc_wszqjrsy=value;}}
        /// <summary>
        /// 妇科检查-临床诊断-异常-低度鳞状上皮内病变
        /// </summary>
        private bool _fkjc_lczd_yc_dcxydy=false;
        [DataMember]
        public bool ClinicalAbnormalLowGradeSil{get{return _fkjc_lczd_yc_dcxydy;}set{_fkjc_lczd_yc_dcxydy=value;}}
        /// <summary>
        /// 妇科检查-临床诊断-异常-ASC-US
        /// </summary>
        private bool _fkjc_lczd_yc_wyydjsjmj=false;
        [DataMember]
        public bool ClinicalAbnormalAscUs{get{return _fkjc_lczd_yc_wyydjsjmj;}set{_fkjc_lczd_yc_wyydjsjmj=value;}}
        /// <summary>
        /// 妇科检查-临床诊断-异常-高度鳞状上皮内病变
        /// </summary>
        private bool _fkjc_lczd_yc_xjxydb=false;
        /// <summary>
        /// Stored next to ClinicalAbnormalLowGradeSil. Nothing stops both grades being set at once.
        /// </summary>
        [DataMember]
        public bool ClinicalAbnormalHighGradeSil{get{return _fkjc_lczd_yc_xjxydb;}set{_fkjc_lczd_yc_xjxydb=value;}}
        /// <summary>
        /// 妇科检查-临床诊断-异常-腺细胞异常
        /// </summary>
        private bool _fkjc_lczd_yc_gjy=false;
        [DataMember]
        public bool ClinicalAbnormalGlandular{get{return _fkjc_lczd_yc_gjy;}set{_fkjc_lczd_yc_gjy=value;}}
        /// <summary>
        /// 妇科检查-临床诊断-异常-宫颈癌
        /// </summary>
        private bool _fkjc_lczd_yc_zgjl=false;
        /// <summary>
        /// Kept apart from DiagnosisCervicalCancer in the conclusion group, so the clinical
        /// impression and the final conclusion can differ.
        /// </summary>
        [DataMember]
        public bool ClinicalAbnormalCervicalCancer{get{return _fkjc_lczd_yc_zgjl;}set{_fkjc_lczd_yc_zgjl=value;}}
        /// <summary>
        /// 妇科检查-临床诊断-异常-其他
        /// </summary>
        private string _fkjc_lczd_yc_qt=string.Empty;
        /// <summary>
        /// Text for clinical abnormalities not covered by the flags.
        /// </summary>
        [DataMember]
        public string ClinicalAbnormalOther{get{return _fkjc_lczd_yc_qt;}set{_fkjc_lczd_yc_qt=value;}}
        /// <summary>
        /// 检查机构ID
        /// </summary>
        private string _jcyyid=string.Empty;
        /// <summary>
        /// Each examination stage keeps its own institution ID, name, examiner and date. The ID and
        /// name are stored side by side, so changing one does not update the other.
        /// </summary>
        [DataMember]
        public string ExaminingInstitutionId{get{return _jcyyid;}set{_jcyyid=value;}}
        /// <summary>
        /// 检查机构名称
        /// </summary>
        private string _jcyymc=string.Empty;
        /// <summary>
        /// Stored as given next to ExaminingInstitutionId. No lookup fills it in from the ID.
        /// </summary>
        [DataMember]
        public string ExaminingInstitutionName{get{return _jcyymc;}set{_jcyymc=value;}}
        /// <summary>
        /// 检查医师
        /// </summary>
        private string _jcys=string.Empty;
        /// <summary>
        /// Text, not an ID, holding whatever the caller supplies.
        /// </summary>
        [DataMember]
        public string Examiner{get{return _jcys;}set{_jcys=value;}}
        /// <summary>
        /// 检查日期
        /// </summary>
        private DateTime _jcrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// A new instance holds eroStandComm.DefaultValue.DefaultValueForNullDate rather than
        /// default(DateTime), so a check for an unset date has to compare against that value. After
        /// deserializing a payload that lacks this member, the field is default(DateTime) instead,
        /// because initializers do not run.
        /// </summary>
        [DataMember]
        public DateTime ExamDate{get{return _jcrq;}set{_jcrq=value;}}
        /// <summary>
        /// 病史-录入单位ID
        /// </summary>
        private string _bs_lr_dwid=string.Empty;
        /// <summary>
        /// Lower-case property names such as this one go onto the wire exactly as written, so
        /// renaming it to match its neighbours changes the contract that clients see.
        /// </summary>
        [DataMember]
        public string bs_lr_dwid{get{return _bs_lr_dwid;}set{_bs_lr_dwid=value;}}
        /// <summary>
        /// 病史-录入时间
        /// </summary>
        private DateTime _bs_lr_rq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// When the history section was entered. It is separate from ExamDate, and each later
        /// section keeps its own entry date, unit and operator.
        /// </summary>
        [DataMember]
        public DateTime HistoryEntryDate{get{return _bs_lr_rq;}set{_bs_lr_rq=value;}}
        /// <summary>
        /// 病史-录入人
        /// </summary>
        private string _bs_lrr=string.Empty;
        /// <summary>
        /// Entry operator for the history section, stored as text.
        /// </summary>
        [DataMember]
        public string HistoryEntryOperator{get{return _bs_lrr;}set{_bs_lrr=value;}}
        /// <summary>
        /// HPV-结果
        /// </summary>
        private string _hpv=string.Empty;
        /// <summary>
        /// Overall HPV result as text. The type flags below (16, 18, 31, 33, 35, 45, 52, 58) and
        /// HpvUntyped are independent booleans, so several can be true at once, and none is cleared
        /// when HpvResult changes.
        /// </summary>
        [DataMember]
        public string HpvResult{get{return _hpv;}set{_hpv=value;}}
        /// <summary>
        /// HPV-结果-未分型
        /// </summary>
        private bool _hpv_wfx=false;
        /// <summary>
        /// Can be true together with typed flags. Nothing here makes them exclude one another.
        /// </summary>
        [DataMember]
        public bool HpvUntyped{get{return _hpv_wfx;}set{_hpv_wfx=value;}}
        /// <summary>
        /// HPV-结果-阳性-16
        /// </summary>
        private bool _hpv_yx_16=false;
        /// <summary>
        /// One bool per listed type. Adding another type means a new field, property and contract
        /// member.
        /// </summary>
        [DataMember]
        public bool HpvPositive16{get{return _hpv_yx_16;}set{_hpv_yx_16=value;}}
        /// <summary>
        /// HPV-结果-阳性-18
        /// </summary>
        private bool _hpv_yx_18=false;
        [DataMember]
        public bool HpvPositive18{get{return _hpv_yx_18;}set{_hpv_yx_18=value;}}
        /// <summary>
        /// HPV-结果-阳性-31
        /// </summary>
        private bool _hpv_yx_31=false;
        [DataMember]
        public bool HpvPositive31{get{return _hpv_yx_31;}set{_hpv_yx_31=value;}}
        /// <summary>
        /// HPV-结果-阳性-33
        /// </summary>
        private bool _hpv_yx_33=false;
        [DataMember]
        public bool HpvPositive33{get{return _hpv_yx_33;}set{_hpv_yx_33=value;}}
        /// <summary>
        /// HPV-结果-阳性-35
        /// </summary>
        private bool _hpv_yx_35=false;
        [DataMember]
        public bool HpvPositive35{get{return _hpv_yx_35;}set{_hpv_yx_35=value;}}
        /// <summary>
        /// HPV-结果-阳性-45
        /// </summary>
        private bool _hpv_yx_45=false;
        [DataMember]
        public bool HpvPositive45{get{return _hpv_yx_45;}set{_hpv_yx_45=value;}}
        /// <summary>
        /// HPV-结果-阳性-52
        /// </summary>
        private bool _hpv_yx_52=false;
        [DataMember]
        public bool HpvPositive52{get{return _hpv_yx_52;}set{_hpv_yx_52=value;}}
        /// <summary>
        /// HPV-结果-阳性-58
        /// </summary>
        private bool _hpv_yx_58=false;
        /// <summary>
        /// Last of the eight typed flags.
        /// </summary>
        [DataMember]
        public bool HpvPositive58{get{return _hpv_yx_58;}set{_hpv_yx_58=value;}}
        /// <summary>
        /// HPV-结果-阳性-其他
        /// </summary>
        private string _hpv_yx_qt=string.Empty;
        /// <summary>
        /// Types outside the eight flagged ones go here as text with no fixed format. A list of
        /// several types is stored as one string.
        /// </summary>
        [DataMember]
        public string HpvPositiveOther{get{return _hpv_yx_qt;}set{_hpv_yx_qt=value;}}
        /// <summary>
        /// 宫颈细胞学检查
        /// </summary>
        private bool _gjxbxjc=false;
        /// <summary>
        /// Only a flag. The cytology details start at CytologySamplingMethod, and nothing clears
        /// them when this is false.
        /// </summary>
        [DataMember]
        public bool CervicalCytologyExam{get{return _gjxbxjc;}set{_gjxbxjc=value;}}
        /// <summary>
        /// HPV检查-检查机构ID
        /// </summary>
        private string _hpv_jcyyid=string.Empty;
        /// <summary>
        /// HPV stage audit data: institution, examiner, exam date and the entry unit, date and
        /// operator, kept apart from the other stages.
        /// </summary>
        [DataMember]
        public string HpvExaminingInstitutionId{get{return _hpv_jcyyid;}set{_hpv_jcyyid=value;}}
        /// <summary>
        /// HPV检查-检查机构名称
        /// </summary>
        private string _hpv_jcyymc=string.Empty;
        /// <summary>
        /// Stored next to HpvExaminingInstitutionId without any link between the two.
        /// </summary>
        [DataMember]
        public string HpvExaminingInstitutionName{get{return _hpv_jcyymc;}set{_hpv_jcyymc=value;}}
        /// <summary>
        /// HPV检查-检查医师
        /// </summary>
        private string _hpv_jcys=string.Empty;
        [DataMember]
        public string HpvExaminer{get{return _hpv_jcys;}set{_hpv_jcys=value;}}
        /// <summary>
        /// HPV检查-日期
        /// </summary>
        private DateTime _hpv_jcrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Starts at the shared null-date default like every DateTime in the class.
        /// </summary>
        [DataMember]
        public DateTime HpvExamDate{get{return _hpv_jcrq;}set{_hpv_jcrq=value;}}
        /// <summary>
        /// HPV检查-录入单位ID
        /// </summary>
        private string _hpv_lr_dwid=string.Empty;
        /// <summary>
        /// Lower-case contract name, serialized as written.
        /// </summary>
        [DataMember]
        public string hpv_lr_dwid{get{return _hpv_lr_dwid;}set{_hpv_lr_dwid=value;}}
        /// <summary>
        /// HPV检查-录入时间
        /// </summary>
        private DateTime _hpv_lr_rq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// When the HPV data was entered. It is independent of HpvExamDate, so neither is checked
        /// against the other.
        /// </summary>
        [DataMember]
        public DateTime HpvEntryDate{get{return _hpv_lr_rq;}set{_hpv_lr_rq=value;}}
        /// <summary>
        /// HPV检查-录入人
        /// </summary>
        private string _hpv_lrr=string.Empty;
        [DataMember]
        public string HpvEntryOperator{get{return _hpv_lrr;}set{_hpv_lrr=value;}}
        /// <summary>
        /// 宫颈细胞学-取材方式
        /// </summary>
        private string _gjxbjc_qcfs=string.Empty;
        /// <summary>
        /// Cytology details, all text. Sampling method and specimen grade have no fixed value list
        /// here.
        /// </summary>
        [DataMember]
        public string CytologySamplingMethod{get{return _gjxbjc_qcfs;}set{_gjxbjc_qcfs=value;}}
        /// <summary>
        /// 宫颈细胞学-标本分级
        /// </summary>
        private string _gjxbjc_bsfj=string.Empty;
        [DataMember]
        public string CytologySpecimenGrade{get{return _gjxbjc_bsfj;}set{_gjxbjc_bsfj=value;}}
        /// <summary>
        /// 宫颈细胞学-TBS分类结果
        /// </summary>
        private string _gjxb_tbs=string.Empty;
        /// <summary>
        /// The TBS classification is stored as one string. Nothing maps it to the clinical or
        /// diagnosis flags.
        /// </summary>
        [DataMember]
        public string CytologyTbs{get{return _gjxb_tbs;}set{_gjxb_tbs=value;}}
        /// <summary>
        /// 宫颈细胞学-复查
        /// </summary>
        private bool _gjxb_ydj=false;
        /// <summary>
        /// Flag only. Its result is not kept in a separate member of the cytology group.
        /// </summary>
        [DataMember]
        public bool CytologyRetested{get{return _gjxb_ydj;}set{_gjxb_ydj=value;}}
        /// <summary>
        /// 宫颈细胞学-检查机构ID
        /// </summary>
        private string _gjxb_jcyyid=string.Empty;
        /// <summary>
        /// Start of the cytology audit members, laid out like the HPV ones.
        /// </summary>
        [DataMember]
        public string CytologyExaminingInstitutionId{get{return _gjxb_jcyyid;}set{_gjxb_jcyyid=value;}}
        /// <summary>
        /// 宫颈细胞学-检查机构名称
        /// </summary>
        private string _gjxb_jcyymc=string.Empty;
        [DataMember]
        public string CytologyExaminingInstitutionName{get{return _gjxb_jcyymc;}set{_gjxb_jcyymc=value;}}
        /// <summary>
        /// 宫颈细胞学-检查日期
        /// </summary>
        private DateTime _gjxb_jcrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Cytology exam date, with the shared null-date default.
        /// </summary>
        [DataMember]
        public DateTime CytologyExamDate{get{return _gjxb_jcrq;}set{_gjxb_jcrq=value;}}
        /// <summary>
        /// 宫颈细胞学-检查医师
        /// </summary>
        private string _gjxb_jcys=string.Empty;
        [DataMember]
        public string CytologyExaminer{get{return _gjxb_jcys;}set{_gjxb_jcys=value;}}
        /// <summary>
        /// 宫颈细胞学-录入单位ID
        /// </summary>
        private string _gjxb_lr_dwid=string.Empty;
        /// <summary>
        /// Serialized under its lower-case name.
        /// </summary>
        [DataMember]
        public string gjxb_lr_dwid{get{return _gjxb_lr_dwid;}set{_gjxb_lr_dwid=value;}}
        /// <summary>
        /// 宫颈细胞学-录入时间
        /// </summary>
        private DateTime _gjxb_lr_rq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Entry timestamp for the cytology section.
        /// </summary>
        [DataMember]
        public DateTime CytologyEntryDate{get{return _gjxb_lr_rq;}set{_gjxb_lr_rq=value;}}
        /// <summary>
        /// 宫颈细胞学-录入人
        /// </summary>
        private string _gjxb_lrr=string.Empty;
        [DataMember]
        public string CytologyEntryOperator{get{return _gjxb_lrr;}set{_gjxb_lrr=value;}}
        /// <summary>
        /// 宫颈肉眼观察-VIA
        /// </summary>
        private string _gcf_via=string.Empty;
        /// <summary>
        /// Main VIA result as text. gcf_via_1 to gcf_via_4 are four more independent strings, with
        /// no relation between them kept here.
        /// </summary>
        [DataMember]
        public string gcf_via{get{return _gcf_via;}set{_gcf_via=value;}}
        /// <summary>
        /// 宫颈肉眼观察-VIA-1
        /// </summary>
        private string _gcf_via_1=string.Empty;
        /// <summary>
        /// First of the four numbered VIA strings. Empty means nothing was assigned.
        /// </summary>
        [DataMember]
        public string gcf_via_1{get{return _gcf_via_1;}set{_gcf_via_1=value;}}
        /// <summary>
        /// 宫颈肉眼观察-VIA-2
        /// </summary>
        private string _gcf_via_2=string.Empty;
        [DataMember]
        public string gcf_via_2{get{return _gcf_via_2;}set{_gcf_via_2=value;}}
        /// <summary>
        /// 宫颈肉眼观察-VIA-3
        /// </summary>
        private string _gcf_via_3=string.Empty;
        [DataMember]
        public string gcf_via_3{get{return _gcf_via_3;}set{_gcf_via_3=value;}}
        /// <summary>
        /// 宫颈肉眼观察-VIA-4
        /// </summary>
        private string _gcf_via_4=string.Empty;
        /// <summary>
        /// Last of the four numbered strings. A fifth value would need a new field, property and
        /// contract member.
        /// </summary>
        [DataMember]
        public string gcf_via_4{get{return _gcf_via_4;}set{_gcf_via_4=value;}}
        /// <summary>
        /// 宫颈肉眼观察-VILI
        /// </summary>
        private string _gcf_vili=string.Empty;
        /// <summary>
        /// Same five-string layout as the VIA group, with a main value and four numbered parts.
        /// </summary>
        [DataMember]
        public string gcf_vili{get{return _gcf_vili;}set{_gcf_vili=value;}}
        /// <summary>
        /// 宫颈肉眼观察-VILI-1
        /// </summary>
        private string _gcf_vili_1=string.Empty;
        [DataMember]
        public string gcf_vili_1{get{return _gcf_vili_1;}set{_gcf_vili_1=value;}}
        /// <summary>
        /// 宫颈肉眼观察-VILI-2
        /// </summary>
        private string _gcf_vili_2=string.Empty;
        [DataMember]
        public string gcf_vili_2{get{return _gcf_vili_2;}set{_gcf_vili_2=value;}}
        /// <summary>
        /// 宫颈肉眼观察-VILI-3
        /// </summary>
        private string _gcf_vili_3=string.Empty;
        [DataMember]
        public string gcf_vili_3{get{return _gcf_vili_3;}set{_gcf_vili_3=value;}}
        /// <summary>
        /// 宫颈肉眼观察-VILI-4
        /// </summary>
        private string _gcf_vili_4=string.Empty;
        /// <summary>
        /// Last numbered VILI string.
        /// </summary>
        [DataMember]
        public string gcf_vili_4{get{return _gcf_vili_4;}set{_gcf_vili_4=value;}}
        /// <summary>
        /// 宫颈肉眼观察-复查
        /// </summary>
        private bool _gcf_ydj=false;
        /// <summary>
        /// Flag for the visual inspection stage, separate from CytologyRetested and HpvRetested.
        /// </summary>
        [DataMember]
        public bool CervicalRetested{get{return _gcf_ydj;}set{_gcf_ydj=value;}}
        /// <summary>
        /// 宫颈肉眼观察-检查机构ID
        /// </summary>
        private string _gcf_jcyyid=string.Empty;
        /// <summary>
        /// Audit members for the visual inspection stage, following the same pattern as the other
        /// stages.
        /// </summary>
        [DataMember]
        public string CervicalExaminingInstitutionId{get{return _gcf_jcyyid;}set{_gcf_jcyyid=value;}}
        /// <summary>
        /// 宫颈肉眼观察-检查机构名称
        /// </summary>
        private string _gcf_jcyymc=string.Empty;
        [DataMember]
        public string CervicalExaminingInstitutionName{get{return _gcf_jcyymc;}set{_gcf_jcyymc=value;}}
        /// <summary>
        /// 宫颈肉眼观察-检查医师
        /// </summary>
        private string _gcf_jcys=string.Empty;
        /// <summary>
        /// Examiner text for this stage, serialized under its lower-case name.
        /// </summary>
        [DataMember]
        public string gcf_jcys{get{return _gcf_jcys;}set{_gcf_jcys=value;}}
        /// <summary>
        /// 宫颈肉眼观察-检查日期
        /// </summary>
        private DateTime _gcf_jcrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Exam date for visual inspection.
        /// </summary>
        [DataMember]
        public DateTime CervicalExamDate{get{return _gcf_jcrq;}set{_gcf_jcrq=value;}}
        /// <summary>
        /// 宫颈肉眼观察-录入单位ID
        /// </summary>
        private string _gcf_lr_dwid=string.Empty;
        /// <summary>
        /// Lower-case contract name, kept as written.
        /// </summary>
        [DataMember]
        public string gcf_lr_dwid{get{return _gcf_lr_dwid;}set{_gcf_lr_dwid=value;}}
        /// <summary>
        /// 宫颈肉眼观察-录入时间
        /// </summary>
        private DateTime _gcf_lr_rq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CervicalEntryDate{get{return _gcf_lr_rq;}set{_gcf_lr_rq=value;}}
        /// <summary>
        /// 宫颈肉眼观察-录入人
        /// </summary>
        private string _gcf_lrr=string.Empty;
        /// <summary>
        /// Entry operator for the visual inspection stage.
        /// </summary>
        [DataMember]
        public string CervicalEntryOperator{get{return _gcf_lrr;}set{_gcf_lrr=value;}}
        /// <summary>
        /// 阴道镜检查
        /// </summary>
        private bool _ydjjc=false;
        /// <summary>
        /// Bool backed by _ydjjc. RetestNotDoneReason next to it is text that nothing clears when
        /// this flag is true.
        /// </summary>
        [DataMember]
        public bool Retest{get{return _ydjjc;}set{_ydjjc=value;}}
        /// <summary>
        /// 阴道镜检查-未检原因
        /// </summary>
        private string _ydjjc_wjyy=string.Empty;
        /// <summary>
        /// Free-text reason, stored whatever the flag above holds.
        /// </summary>
        [DataMember]
        public string RetestNotDoneReason{get{return _ydjjc_wjyy;}set{_ydjjc_wjyy=value;}}
        /// <summary>
        /// 阴道镜检查-评价
        /// </summary>
        private string _ydjjc_pj=string.Empty;
        /// <summary>
        /// Assessment text. It has no link to RetestDiagnosis.
        /// </summary>
        [DataMember]
        public string RetestAssessment{get{return _ydjjc_pj;}set{_ydjjc_pj=value;}}
        /// <summary>
        /// 阴道镜检查-阴道镜诊断
        /// </summary>
        private string _ydjjc_zd=string.Empty;
        /// <summary>
        /// Text diagnosis beside three abnormal flags and RetestAbnormalOther. All are set
        /// independently.
        /// </summary>
        [DataMember]
        public string RetestDiagnosis{get{return _ydjjc_zd;}set{_ydjjc_zd=value;}}
        /// <summary>
        /// 阴道镜检查-阴道镜诊断-异常-低度病变
        /// </summary>
        private bool _ydjjc_zd_yc_ddbb=false;
        /// <summary>
        /// Can be true together with RetestHighGradeLesion and RetestSuspectCancer.
        /// </summary>
        [DataMember]
        public bool RetestLowGradeLesion{get{return _ydjjc_zd_yc_ddbb;}set{_ydjjc_zd_yc_ddbb=value;}}
        /// <summary>
        /// 阴道镜检查-阴道镜诊断-异常-高度病变
        /// </summary>
        private bool _ydjjc_zd_yc_gdbb=false;
        [DataMember]
        public bool RetestHighGradeLesion{get{return _ydjjc_zd_yc_gdbb;}set{_ydjjc_zd_yc_gdbb=value;}}
        /// <summary>
        /// 阴道镜检查-阴道镜诊断-异常-可疑癌
        /// </summary>
        private bool _ydjjc_zd_yc_kya=false;
        [DataMember]
        public bool RetestSuspectCancer{get{return _ydjjc_zd_yc_kya;}set{_ydjjc_zd_yc_kya=value;}}
        /// <summary>
        /// 阴道镜检查-阴道镜诊断-异常-其它
        /// </summary>
        private string _ydjjc_zd_yc_qt=string.Empty;
        /// <summary>
        /// Text for abnormal findings not covered by the three flags.
        /// </summary>
        [DataMember]
        public string RetestAbnormalOther{get{return _ydjjc_zd_yc_qt;}set{_ydjjc_zd_yc_qt=value;}}
        /// <summary>
        /// 阴道镜检查-病理检查
        /// </summary>
        private bool _ydjjc_bljc=false;
        /// <summary>
        /// Only a flag. The pathology findings themselves live in the Pathology group further down.
        /// </summary>
        [DataMember]
        public bool RetestPathologyExam{get{return _ydjjc_bljc;}set{_ydjjc_bljc=value;}}
        /// <summary>
        /// 阴道镜检查-检查机构ID
        /// </summary>
        private string _ydjjjc_jcyyid=string.Empty;
        /// <summary>
        /// Audit members for this stage. The backing field name differs in spelling from its
        /// neighbours, but only RetestExaminingInstitutionId is serialized.
        /// </summary>
        [DataMember]
        public string RetestExaminingInstitutionId{get{return _ydjjjc_jcyyid;}set{_ydjjjc_jcyyid=value;}}
        /// <summary>
        /// 阴道镜检查-检查机构名称
        /// </summary>
        private string _ydjjc_jcyymc=string.Empty;
        [DataMember]
        public string RetestExaminingInstitutionName{get{return _ydjjc_jcyymc;}set{_ydjjc_jcyymc=value;}}
        /// <summary>
        /// 阴道镜检查-检查医师
        /// </summary>
        private string _ydjjc_jcys=string.Empty;
        [DataMember]
        public string RetestExaminer{get{return _ydjjc_jcys;}set{_ydjjc_jcys=value;}}
        /// <summary>
        /// 阴道镜检查-检查日期
        /// </summary>
        private DateTime _ydjjc_jcrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Exam date, with the shared null-date default.
        /// </summary>
        [DataMember]
        public DateTime RetestExamDate{get{return _ydjjc_jcrq;}set{_ydjjc_jcrq=value;}}
        /// <summary>
        /// 阴道镜检查-录入单位ID
        /// </summary>
        private string _ydjjc_lr_dwid=string.Empty;
        /// <summary>
        /// Lower-case contract name.
        /// </summary>
        [DataMember]
        public string ydjjc_lr_dwid{get{return _ydjjc_lr_dwid;}set{_ydjjc_lr_dwid=value;}}
        /// <summary>
        /// 阴道镜检查-录入时间
        /// </summary>
        private DateTime _ydjjc_lr_rq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Entry timestamp for this stage.
        /// </summary>
        [DataMember]
        public DateTime RetestEntryDate{get{return _ydjjc_lr_rq;}set{_ydjjc_lr_rq=value;}}
        /// <summary>
        /// 阴道镜检查-录入人
        /// </summary>
        private string _ydjjc_lrr=string.Empty;
        [DataMember]
        public string RetestEntryOperator{get{return _ydjjc_lrr;}set{_ydjjc_lrr=value;}}
        /// <summary>
        /// 病理检查-病理诊断
        /// </summary>
        private string _bljc=string.Empty;
        /// <summary>
        /// Pathology diagnosis text. The flags from PathologyInflammation to PathologyInvasive can
        /// be set together, so PathologyCin1 and PathologyCin2 can both be true.
        /// </summary>
        [DataMember]
        public string Pathology{get{return _bljc;}set{_bljc=value;}}
        /// <summary>
        /// 病理检查-病理诊断-异常-炎症
        /// </summary>
        private bool _bljc_yc_yz=false;
        [DataMember]
        public bool PathologyInflammation{get{return _bljc_yc_yz;}set{_bljc_yc_yz=value;}}
        /// <summary>
        /// 病理检查-病理诊断-异常-CIN l级
        /// </summary>
        private bool _bljc_yc_cin1=false;
        /// <summary>
        /// The CIN grades are three separate flags, not one graded value, so finding the highest
        /// grade means checking all three.
        /// </summary>
        [DataMember]
        public bool PathologyCin1{get{return _bljc_yc_cin1;}set{_bljc_yc_cin1=value;}}
        /// <summary>
        /// 病理检查-病理诊断-异常-CIN ll级
        /// </summary>
        private bool _bljc_yc_cin2=false;
        [DataMember]
        public bool PathologyCin2{get{return _bljc_yc_cin2;}set{_bljc_yc_cin2=value;}}
        /// <summary>
        /// 病理检查-病理诊断-异常-CIN lll级
        /// </summary>
        private bool _bljc_yc_cin3=false;
        [DataMember]
        public bool PathologyCin3{get{return _bljc_yc_cin3;}set{_bljc_yc_cin3=value;}}
        /// <summary>
        /// 病理检查-病理诊断-异常-原位腺癌
        /// </summary>
        private bool _bljc_yc_ais=false;
        [DataMember]
        public bool PathologyAis{get{return _bljc_yc_ais;}set{_bljc_yc_ais=value;}}
        /// <summary>
        /// 病理检查-病理诊断-异常-微小浸润癌
        /// </summary>
        private bool _bljc_yc_wxjra=false;
        [DataMember]
        public bool PathologyMicroinvasive{get{return _bljc_yc_wxjra;}set{_bljc_yc_wxjra=value;}}
        /// <summary>
        /// 病理检查-病理诊断-异常-浸润癌
        /// </summary>
        private bool _bljc_yc_jra=false;
        /// <summary>
        /// Last pathology flag before the free-text other field.
        /// </summary>
        [DataMember]
        public bool PathologyInvasive{get{return _bljc_yc_jra;}set{_bljc_yc_jra=value;}}
        /// <summary>
        /// 病理检查-病理诊断-异常-其他
        /// </summary>
        private string _bljc_yc_qt=string.Empty;
        /// <summary>
        /// Text for pathology findings not covered by the flags.
        /// </summary>
        [DataMember]
        public string PathologyAbnormalOther{get{return _bljc_yc_qt;}set{_bljc_yc_qt=value;}}
        /// <summary>
        /// 病理检查-诊断医院ID
        /// </summary>
        private string _bljc_zdyyid=string.Empty;
        /// <summary>
        /// Pathology audit members, with "diagnosing" in place of "examining" but the same layout.
        /// </summary>
        [DataMember]
        public string PathologyDiagnosingInstitutionId{get{return _bljc_zdyyid;}set{_bljc_zdyyid=value;}}
        /// <summary>
        /// 病理检查-诊断医院名称
        /// </summary>
        private string _bljc_zdyymc=string.Empty;
        [DataMember]
        public string PathologyDiagnosingInstitutionName{get{return _bljc_zdyymc;}set{_bljc_zdyymc=value;}}
        /// <summary>
        /// 病理检查-诊断医师
        /// </summary>
        private string _bljc_zdys=string.Empty;
        /// <summary>
        /// Physician text, not an ID.
        /// </summary>
        [DataMember]
        public string PathologyDiagnosingPhysician{get{return _bljc_zdys;}set{_bljc_zdys=value;}}
        /// <summary>
        /// 病理检查-诊断日期
        /// </summary>
        private DateTime _bljc_zdrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Diagnosis date for pathology, with the shared null-date default.
        /// </summary>
        [DataMember]
        public DateTime PathologyDiagnosisDate{get{return _bljc_zdrq;}set{_bljc_zdrq=value;}}
        /// <summary>
        /// 病理检查-录入单位ID
        /// </summary>
        private string _bljc_lr_dwid=string.Empty;
        /// <summary>
        /// Serialized under its lower-case name.
        /// </summary>
        [DataMember]
        public string bljc_lr_dwid{get{return _bljc_lr_dwid;}set{_bljc_lr_dwid=value;}}
        /// <summary>
        /// 病理检查-录入时间
        /// </summary>
        private DateTime _bljc_lr_rq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Entry timestamp for the pathology section.
        /// </summary>
        [DataMember]
        public DateTime PathologyEntryDate{get{return _bljc_lr_rq;}set{_bljc_lr_rq=value;}}
        /// <summary>
        /// 病理检查-录入人
        /// </summary>
        private string _bljc_lrr=string.Empty;
        [DataMember]
        public string PathologyEntryOperator{get{return _bljc_lrr;}set{_bljc_lrr=value;}}
        /// <summary>
        /// 诊断结论
        /// </summary>
        private string _zdjg=string.Empty;
        /// <summary>
        /// The conclusion group repeats several clinical categories in separate fields:
        /// DiagnosisAscUs, DiagnosisLowGradeSil, DiagnosisHighGradeSil, DiagnosisGlandular,
        /// DiagnosisCervicalCancer and DiagnosisUnknownSource. Copying between the two groups is
        /// left to callers.
        /// </summary>
        [DataMember]
        public string DiagnosisResult{get{return _zdjg;}set{_zdjg=value;}}
        /// <summary>
        /// 诊断结论-异常-CIN l级
        /// </summary>
        private bool _zdjg_yc_cin1=false;
        /// <summary>
        /// Three separate CIN flags, as in the pathology group, and independent of those.
        /// </summary>
        [DataMember]
        public bool DiagnosisCin1{get{return _zdjg_yc_cin1;}set{_zdjg_yc_cin1=value;}}
        /// <summary>
        /// 诊断结论-异常-CIN ll级
        /// </summary>
        private bool _zdjg_yc_cin2=false;
        [DataMember]
        public bool DiagnosisCin2{get{return _zdjg_yc_cin2;}set{_zdjg_yc_cin2=value;}}
        /// <summary>
        /// 诊断结论-异常-CIN lll级
        /// </summary>
        private bool _zdjg_yc_cin3=false;
        [DataMember]
        public bool DiagnosisCin3{get{return _zdjg_yc_cin3;}set{_zdjg_yc_cin3=value;}}
        /// <summary>
        /// 诊断结论-异常-原位腺癌
        /// </summary>
        private bool _zdjg_yc_ais=false;
        [DataMember]
        public bool DiagnosisAis{get{return _zdjg_yc_ais;}set{_zdjg_yc_ais=value;}}
        /// <summary>
        /// 诊断结论-异常-微小浸润癌
        /// </summary>
        private bool _zdjg_yc_wxjra=false;
        [DataMember]
        public bool DiagnosisMicroinvasive{get{return _zdjg_yc_wxjra;}set{_zdjg_yc_wxjra=value;}}
        /// <summary>
        /// 诊断结论-异常-浸润癌
        /// </summary>
        private bool _zdjg_yc_jra=false;
        /// <summary>
        /// Independent of DiagnosisMicroinvasive, so both can be true.
        /// </summary>
        [DataMember]
        public bool DiagnosisInvasive{get{return _zdjg_yc_jra;}set{_zdjg_yc_jra=value;}}
        /// <summary>
        /// 诊断结论-异常-低度鳞状上皮内病变
        /// </summary>
        private bool _zdjg_yc_dcxydy=false;
        [DataMember]
        public bool DiagnosisLowGradeSil{get{return _zdjg_yc_dcxydy;}set{_zdjg_yc_dcxydy=value;}}
        /// <summary>
        /// 诊断结论-异常-ASC-US
        /// </summary>
        private bool _zdjg_yc_wyydjsjmj=false;
        [DataMember]
        public bool DiagnosisAscUs{get{return _zdjg_yc_wyydjsjmj;}set{_zdjg_yc_wyydjsjmj=value;}}
        /// <summary>
        /// 诊断结论-异常-高度鳞状上皮内病变
        /// </summary>
        private bool _zdjg_yc_xjxydb=false;
        [DataMember]
        public bool DiagnosisHighGradeSil{get{return _zdjg_yc_xjxydb;}set{_zdjg_yc_xjxydb=value;}}
        /// <summary>
        /// 诊断结论-异常-来源不明
        /// </summary>
        private bool _zdjg_yc_wszqjrsy=false;
        [DataMember]
        public bool DiagnosisUnknownSource{get{return _zdjg_yc_wszqjrsy;}set{_zdjg_yc_wszqjrsy=value;}}
        /// <summary>
        /// 诊断结论-异常-宫颈癌
        /// </summary>
        private bool _zdjg_yc_zgjl=false;
        [DataMember]
        public bool DiagnosisCervicalCancer{get{return _zdjg_yc_zgjl;}set{_zdjg_yc_zgjl=value;}}
        /// <summary>
        /// 诊断结论-异常-腺细胞异常
        /// </summary>
        private bool _zdjg_yc_gjy=false;
        [DataMember]
        public bool DiagnosisGlandular{get{return _zdjg_yc_gjy;}set{_zdjg_yc_gjy=value;}}
        /// <summary>
        /// 诊断结论-补充
        /// </summary>
        private bool _zdjg_bx=false;
        /// <summary>
        /// Flag whose text sits in DiagnosisSupplementDescription further down. Neither member sets
        /// the other.
        /// </summary>
        [DataMember]
        public bool DiagnosisSupplement{get{return _zdjg_bx;}set{_zdjg_bx=value;}}
        /// <summary>
        /// 诊断结论-其他
        /// </summary>
        private string _zdjg_qt=string.Empty;
        /// <summary>
        /// Catch-all text for the conclusion.
        /// </summary>
        [DataMember]
        public string DiagnosisOther{get{return _zdjg_qt;}set{_zdjg_qt=value;}}
        /// <summary>
        /// 诊断结论-诊断医院ID
        /// </summary>
        private string _zdjg_zdyyid=string.Empty;
        /// <summary>
        /// Audit members for the conclusion stage.
        /// </summary>
        [DataMember]
        public string DiagnosisInstitutionId{get{return _zdjg_zdyyid;}set{_zdjg_zdyyid=value;}}
        /// <summary>
        /// 诊断结论-诊断医院名称
        /// </summary>
        private string _zdjg_zdyymc=string.Empty;
        [DataMember]
        public string DiagnosisInstitutionName{get{return _zdjg_zdyymc;}set{_zdjg_zdyymc=value;}}
        /// <summary>
        /// 诊断结论-诊断医师
        /// </summary>
        private string _zdjg_zdys=string.Empty;
        /// <summary>
        /// Physician text for the conclusion.
        /// </summary>
        [DataMember]
        public string DiagnosisPhysician{get{return _zdjg_zdys;}set{_zdjg_zdys=value;}}
        /// <summary>
        /// 诊断结论-诊断日期
        /// </summary>
        private DateTime _zdjg_zdrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Conclusion date, with the shared null-date default.
        /// </summary>
        [DataMember]
        public DateTime DiagnosisDate{get{return _zdjg_zdrq;}set{_zdjg_zdrq=value;}}
        /// <summary>
        /// 诊断结论-录入单位ID
        /// </summary>
        private string _zdjg_lr_dwid=string.Empty;
        /// <summary>
        /// Lower-case contract name.
        /// </summary>
        [DataMember]
        public string zdjg_lr_dwid{get{return _zdjg_lr_dwid;}set{_zdjg_lr_dwid=value;}}
        /// <summary>
        /// 诊断结论-录入时间
        /// </summary>
        private DateTime _zdjg_lr_rq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Entry timestamp for the conclusion.
        /// </summary>
        [DataMember]
        public DateTime DiagnosisEntryDate{get{return _zdjg_lr_rq;}set{_zdjg_lr_rq=value;}}
        /// <summary>
        /// 诊断结论-录入人
        /// </summary>
        private string _zdjg_lrr=string.Empty;
        [DataMember]
        public string DiagnosisEntryOperator{get{return _zdjg_lrr;}set{_zdjg_lrr=value;}}
        /// <summary>
        /// 宫颈癌-随访结果
        /// </summary>
        private string _gja_sfjg=string.Empty;
        /// <summary>
        /// Follow-up text for the cancer path. The treatment answer and its notes follow as further
        /// strings.
        /// </summary>
        [DataMember]
        public string CervicalCancerFollowUpResult{get{return _gja_sfjg;}set{_gja_sfjg=value;}}
        /// <summary>
        /// 宫颈癌-接受治疗
        /// </summary>
        private string _gja_bbjszl=string.Empty;
        /// <summary>
        /// A string, not a bool. Its notes are split between CervicalCancerTreatmentDescription and
        /// CervicalCancerTreatmentSupplement near the end, and nothing here chooses between them.
        /// </summary>
        [DataMember]
        public string CervicalCancerTreatment{get{return _gja_bbjszl;}set{_gja_bbjszl=value;}}
        /// <summary>
        /// 宫颈癌-接受治疗-说明
        /// </summary>
        private string _gja_bbjszl_sm=string.Empty;
        [DataMember]
        public string CervicalCancerTreatmentDescription{get{return _gja_bbjszl_sm;}set{_gja_bbjszl_sm=value;}}
        /// <summary>
        /// 其他-随访结果
        /// </summary>
        private string _qt_sfjg=string.Empty;
        /// <summary>
        /// Follow-up group for other findings, laid out like the cancer one.
        /// </summary>
        [DataMember]
        public string OtherFollowUpResult{get{return _qt_sfjg;}set{_qt_sfjg=value;}}
        /// <summary>
        /// 其他-接受治疗
        /// </summary>
        private string _qt_jszl=string.Empty;
        /// <summary>
        /// Treatment answer as text. OtherTreatmentDescription holds its notes.
        /// </summary>
        [DataMember]
        public string OtherTreatment{get{return _qt_jszl;}set{_qt_jszl=value;}}
        /// <summary>
        /// 其他-接受治疗-说明
        /// </summary>
        private string _qt_jszl_sm=string.Empty;
        [DataMember]
        public string OtherTreatmentDescription{get{return _qt_jszl_sm;}set{_qt_jszl_sm=value;}}
        /// <summary>
        /// 最后一次更新时间
        /// </summary>
        private DateTime _last_modified=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// A plain settable DateTime. The class does not stamp it when other properties change, so
        /// it changes only when a caller assigns it.
        /// </summary>
        [DataMember]
        public DateTime last_modified{get{return _last_modified;}set{_last_modified=value;}}
        /// <summary>
        /// 状态
        /// </summary>
        private byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// A byte from 0 to 255, starting at DefaultValueForByte. The meaning of its codes is not
        /// defined in this class.
        /// </summary>
        [DataMember]
        public byte Status{get{return _zt;}set{_zt=value;}}
        /// <summary>
        /// 是否结案
        /// </summary>
        private bool _ja=false;
        /// <summary>
        /// Closure flag. The operator, unit, date and reason below are separate and are not reset
        /// if the flag goes back to false.
        /// </summary>
        [DataMember]
        public bool CaseClosed{get{return _ja;}set{_ja=value;}}
        /// <summary>
        /// 结案操作人
        /// </summary>
        private string _ja_czy=string.Empty;
        /// <summary>
        /// Closing operator as text.
        /// </summary>
        [DataMember]
        public string CaseClosingOperator{get{return _ja_czy;}set{_ja_czy=value;}}
        /// <summary>
        /// 结案操作的单位id
        /// </summary>
        private string _ja_dwid=string.Empty;
        /// <summary>
        /// Lower-case contract name for the closing unit.
        /// </summary>
        [DataMember]
        public string ja_dwid{get{return _ja_dwid;}set{_ja_dwid=value;}}
        /// <summary>
        /// 结案日期
        /// </summary>
        private DateTime _ja_rq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Closure date, with the shared null-date default.
        /// </summary>
        [DataMember]
        public DateTime CaseClosingDate{get{return _ja_rq;}set{_ja_rq=value;}}
        /// <summary>
        /// 结案原因
        /// </summary>
        private string _ja_yy=string.Empty;
        /// <summary>
        /// Free-text reason for closure.
        /// </summary>
        [DataMember]
        public string CaseClosingReason{get{return _ja_yy;}set{_ja_yy=value;}}
        /// <summary>
        /// 临床诊断-异常-高危
        /// </summary>
        private bool _fkjc_lczd_yc_gjxr=false;
        /// <summary>
        /// Declared after the closure members, but DataContractSerializer orders members that have
        /// no Order value alphabetically. Its place in the source does not affect the serialized
        /// layout.
        /// </summary>
        [DataMember]
        public bool ClinicalAbnormalHighRisk{get{return _fkjc_lczd_yc_gjxr;}set{_fkjc_lczd_yc_gjxr=value;}}
        /// <summary>
        /// 诊断结论-备注
        /// </summary>
        private string _zdjg_bz=string.Empty;
        /// <summary>
        /// Free-text note on the conclusion, separate from DiagnosisOther and
        /// DiagnosisSupplementDescription.
        /// </summary>
        [DataMember]
        public string DiagnosisNote{get{return _zdjg_bz;}set{_zdjg_bz=value;}}
        /// <summary>
        /// 补充检查-检查结果
        /// </summary>
        private string _bc_jcjg=string.Empty;
        /// <summary>
        /// Supplementary check group. Unlike other stages, the unit is a single SupplementaryUnit
        /// string with no ID and name pair.
        /// </summary>
        [DataMember]
        public string SupplementaryResult{get{return _bc_jcjg;}set{_bc_jcjg=value;}}
        /// <summary>
        /// 补充检查-检查时间
        /// </summary>
        private DateTime _bc_jcrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Date of the supplementary check, with the shared null-date default.
        /// </summary>
        [DataMember]
        public DateTime SupplementaryDate{get{return _bc_jcrq;}set{_bc_jcrq=value;}}
        /// <summary>
        /// 补充检查-检查医生
        /// </summary>
        private string _bc_jcys=string.Empty;
        /// <summary>
        /// Doctor text, serialized under its lower-case name.
        /// </summary>
        [DataMember]
        public string bc_jcys{get{return _bc_jcys;}set{_bc_jcys=value;}}
        /// <summary>
        /// 补充检查-检查单位
        /// </summary>
        private string _bc_jcdw=string.Empty;
        /// <summary>
        /// Unit as free text only.
        /// </summary>
        [DataMember]
        public string SupplementaryUnit{get{return _bc_jcdw;}set{_bc_jcdw=value;}}
        /// <summary>
        /// 补充检查-录入单位ID
        /// </summary>
        private string _bc_lr_dwid=string.Empty;
        /// <summary>
        /// Entry unit ID, with a lower-case contract name.
        /// </summary>
        [DataMember]
        public string bc_lr_dwid{get{return _bc_lr_dwid;}set{_bc_lr_dwid=value;}}
        /// <summary>
        /// 补充检查-录入时间
        /// </summary>
        private DateTime _bc_lr_rq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Entry timestamp for the supplementary check.
        /// </summary>
        [DataMember]
        public DateTime SupplementaryEntryDate{get{return _bc_lr_rq;}set{_bc_lr_rq=value;}}
        /// <summary>
        /// 补充检查-录入人
        /// </summary>
        private string _bc_lrr=string.Empty;
        [DataMember]
        public string SupplementaryEntryOperator{get{return _bc_lrr;}set{_bc_lrr=value;}}
        /// <summary>
        /// HPV-VIA
        /// </summary>
        private bool _hpv_via=false;
        /// <summary>
        /// Bool under a lower-case contract name. It is unrelated to the string gcf_via.
        /// </summary>
        [DataMember]
        public bool hpv_via{get{return _hpv_via;}set{_hpv_via=value;}}
        /// <summary>
        /// HPV-复查
        /// </summary>
        private bool _hpv_ydj=false;
        /// <summary>
        /// HPV stage flag, independent of the other stages' flags.
        /// </summary>
        [DataMember]
        public bool HpvRetested{get{return _hpv_ydj;}set{_hpv_ydj=value;}}
        /// <summary>
        /// 宫颈治疗-冷冻
        /// </summary>
        private bool _gjzl_gjld=false;
        /// <summary>
        /// The treatment flags are independent, so a record can list several methods. Their
        /// institution and date are TreatmentInstitutionName and TreatmentDate further down.
        /// </summary>
        [DataMember]
        public bool TreatmentCryotherapy{get{return _gjzl_gjld;}set{_gjzl_gjld=value;}}
        /// <summary>
        /// 宫颈治疗-LEEP
        /// </summary>
        private bool _gjzl_leep=false;
        /// <summary>
        /// Lower-case contract name, serialized as written.
        /// </summary>
        [DataMember]
        public bool gjzl_leep{get{return _gjzl_leep;}set{_gjzl_leep=value;}}
        /// <summary>
        /// 宫颈治疗-宫颈锥切
        /// </summary>
        private bool _gjzl_gjzq=false;
        [DataMember]
        public bool TreatmentConization{get{return _gjzl_gjzq;}set{_gjzl_gjzq=value;}}
        /// <summary>
        /// 宫颈治疗-子宫切除
        /// </summary>
        private bool _gjzl_zgqc=false;
        /// <summary>
        /// Can be true alongside TreatmentConization and the other methods.
        /// </summary>
        [DataMember]
        public bool TreatmentHysterectomy{get{return _gjzl_zgqc;}set{_gjzl_zgqc=value;}}
        /// <summary>
        /// 宫颈治疗-放疗
        /// </summary>
        private bool _gjzl_flhl=false;
        [DataMember]
        public bool TreatmentRadiotherapy{get{return _gjzl_flhl;}set{_gjzl_flhl=value;}}
        /// <summary>
        /// 宫颈治疗-其他
        /// </summary>
        private bool _gjzl_qt=false;
        /// <summary>
        /// Flag with its text in TreatmentOtherDescription. The text is kept even when the flag is
        /// false.
        /// </summary>
        [DataMember]
        public bool TreatmentOther{get{return _gjzl_qt;}set{_gjzl_qt=value;}}
        /// <summary>
        /// 宫颈治疗-其他-说明
        /// </summary>
        private string _gjzl_qt_sm=string.Empty;
        /// <summary>
        /// Free text for the other treatment.
        /// </summary>
        [DataMember]
        public string TreatmentOtherDescription{get{return _gjzl_qt_sm;}set{_gjzl_qt_sm=value;}}
        /// <summary>
        /// 诊断结论-异常-不典型腺细胞
        /// </summary>
        private bool _zdjg_yc_lnxgjy=false;
        /// <summary>
        /// Separate from DiagnosisGlandular above, so both can be true.
        /// </summary>
        [DataMember]
        public bool DiagnosisAtypicalGlandular{get{return _zdjg_yc_lnxgjy;}set{_zdjg_yc_lnxgjy=value;}}
        /// <summary>
        /// 诊断结论-异常-高危
        /// </summary>
        private bool _zdjg_yc_gjxr=false;
        /// <summary>
        /// High-risk flag for the conclusion, separate from ClinicalAbnormalHighRisk.
        /// </summary>
        [DataMember]
        public bool DiagnosisHighRisk{get{return _zdjg_yc_gjxr;}set{_zdjg_yc_gjxr=value;}}
        /// <summary>
        /// 诊断结论-异常-进一步治疗
        /// </summary>
        private bool _zdjg_yc_exzl=false;
        /// <summary>
        /// Flag with its text in DiagnosisSecondaryTreatmentOther. The pair is stored
        /// independently.
        /// </summary>
        [DataMember]
        public bool DiagnosisSecondaryTreatment{get{return _zdjg_yc_exzl;}set{_zdjg_yc_exzl=value;}}
        /// <summary>
        /// 诊断结论-异常-生殖道感染
        /// </summary>
        private bool _zdjg_yc_szdgr=false;
        /// <summary>
        /// Flag paired with DiagnosisReproductiveTractOther.
        /// </summary>
        [DataMember]
        public bool DiagnosisReproductiveTract{get{return _zdjg_yc_szdgr;}set{_zdjg_yc_szdgr=value;}}
        /// <summary>
        /// 诊断结论-异常-其他疾病
        /// </summary>
        private bool _zdjg_yc_lxjb=false;
        /// <summary>
        /// Flag paired with DiagnosisOtherDiseaseOther.
        /// </summary>
        [DataMember]
        public bool DiagnosisOtherDisease{get{return _zdjg_yc_lxjb;}set{_zdjg_yc_lxjb=value;}}
        /// <summary>
        /// 诊断结论-异常-进一步治疗-其他
        /// </summary>
        private string _zdjg_yc_exzl_qt=string.Empty;
        /// <summary>
        /// Free text for further treatment, kept whatever the flag holds.
        /// </summary>
        [DataMember]
        public string DiagnosisSecondaryTreatmentOther{get{return _zdjg_yc_exzl_qt;}set{_zdjg_yc_exzl_qt=value;}}
        /// <summary>
        /// 诊断结论-异常-生殖道感染-其他
        /// </summary>
        private string _zdjg_yc_szdgr_qt=string.Empty;
        [DataMember]
        public string DiagnosisReproductiveTractOther{get{return _zdjg_yc_szdgr_qt;}set{_zdjg_yc_szdgr_qt=value;}}
        /// <summary>
        /// 诊断结论-异常-其他疾病-其他
        /// </summary>
        private string _zdjg_yc_lxjb_qt=string.Empty;
        /// <summary>
        /// Free text for other diseases in the conclusion.
        /// </summary>
        [DataMember]
        public string DiagnosisOtherDiseaseOther{get{return _zdjg_yc_lxjb_qt;}set{_zdjg_yc_lxjb_qt=value;}}
        /// <summary>
        /// 诊断结论-补充-说明
        /// </summary>
        private string _zdjg_bx_sm=string.Empty;
        /// <summary>
        /// Text for DiagnosisSupplement.
        /// </summary>
        [DataMember]
        public string DiagnosisSupplementDescription{get{return _zdjg_bx_sm;}set{_zdjg_bx_sm=value;}}
        /// <summary>
        /// 宫颈治疗-治疗医院名称
        /// </summary>
        private string _gjzl_zzyymc=string.Empty;
        /// <summary>
        /// Treatment institution by name only, with no ID member beside it.
        /// </summary>
        [DataMember]
        public string TreatmentInstitutionName{get{return _gjzl_zzyymc;}set{_gjzl_zzyymc=value;}}
        /// <summary>
        /// 宫颈治疗-治疗日期
        /// </summary>
        private string _gjzl_zzrq=string.Empty;
        /// <summary>
        /// A string, not a DateTime, so no parsing or null-date default applies. An unset value is
        /// string.Empty, and any date format passes through unchanged, so two spellings of the same
        /// day are stored as different text.
        /// </summary>
        [DataMember]
        public string TreatmentDate{get{return _gjzl_zzrq;}set{_gjzl_zzrq=value;}}
        /// <summary>
        /// 随访-诊断医院名称
        /// </summary>
        private string _sfzl_zdyymc=string.Empty;
        /// <summary>
        /// Follow-up institution by name only.
        /// </summary>
        [DataMember]
        public string FollowUpDiagnosingInstitutionName{get{return _sfzl_zdyymc;}set{_sfzl_zdyymc=value;}}
        /// <summary>
        /// 随访-随访医师
        /// </summary>
        private string _sfzl_sfys=string.Empty;
        /// <summary>
        /// Follow-up physician text under a lower-case contract name.
        /// </summary>
        [DataMember]
        public string sfzl_sfys{get{return _sfzl_sfys;}set{_sfzl_sfys=value;}}
        /// <summary>
        /// 随访-随访日期
        /// </summary>
        private string _sfzl_sfrq=string.Empty;
        /// <summary>
        /// A string like TreatmentDate, so it cannot be compared as a date without parsing it
        /// first.
        /// </summary>
        [DataMember]
        public string FollowUpDate{get{return _sfzl_sfrq;}set{_sfzl_sfrq=value;}}
        /// <summary>
        /// 宫颈癌-接受治疗-否-说明
        /// </summary>
        private string _gja_bbjszl_fou_sm=string.Empty;
        /// <summary>
        /// Second note on the cancer treatment answer, stored apart from
        /// CervicalCancerTreatmentDescription.
        /// </summary>
        [DataMember]
        public string CervicalCancerTreatmentSupplement{get{return _gja_bbjszl_fou_sm;}set{_gja_bbjszl_fou_sm=value;}}
        /// <summary>
        /// 病理检查-异常情况
        /// </summary>
        private string _bljc_ycqk=string.Empty;
        /// <summary>
        /// Free text for pathology abnormalities. It is independent of the pathology flags.
        /// </summary>
        [DataMember]
        public string PathologyAbnormalCondition{get{return _bljc_ycqk;}set{_bljc_ycqk=value;}}
        /// <summary>
        /// 阴道镜检查-检查情况
        /// </summary>
        private string _ydjjc_jcqk=string.Empty;
        /// <summary>
        /// Text describing the colposcopy stage, separate from RetestAssessment.
        /// </summary>
        [DataMember]
        public string RetestExamCondition{get{return _ydjjc_jcqk;}set{_ydjjc_jcqk=value;}}
        /// <summary>
        /// 既往史-HPV阳性-详情
        /// </summary>
        private string _bs_jws_hpvyx_yc=string.Empty;
        /// <summary>
        /// Detail text for PastHpvPositive near the top. Although the two sit far apart in the
        /// class, alphabetical serialization order places PastHpvPositive directly before
        /// PastHpvPositiveDetail.
        /// </summary>
        [DataMember]
        public string PastHpvPositiveDetail{get{return _bs_jws_hpvyx_yc;}set{_bs_jws_hpvyx_yc=value;}}
        /// <summary>
        /// 既往史-CIN-详情
        /// </summary>
        private string _bs_jws_cin_yc=string.Empty;
        /// <summary>
        /// Detail for PastCin, serialized right after it for the same reason.
        /// </summary>
        [DataMember]
        public string PastCinDetail{get{return _bs_jws_cin_yc;}set{_bs_jws_cin_yc=value;}}
        /// <summary>
        /// 既往史-宫颈癌-详情
        /// </summary>
        private string _bs_jws_gja_yc=string.Empty;
        /// <summary>
        /// Detail for PastCervicalCancer.
        /// </summary>
        [DataMember]
        public string PastCervicalCancerDetail{get{return _bs_jws_gja_yc;}set{_bs_jws_gja_yc=value;}}
        /// <summary>
        /// 既往史-生殖道感染-详情
        /// </summary>
        private string _bs_jws_szdgr_yc=string.Empty;
        /// <summary>
        /// Detail for PastGenitalInfection.
        /// </summary>
        [DataMember]
        public string PastGenitalInfectionDetail{get{return _bs_jws_szdgr_yc;}set{_bs_jws_szdgr_yc=value;}}
        /// <summary>
        /// 临床诊断-异常-不典型腺细胞
        /// </summary>
        private bool _fkjc_lczd_yc_nmxgjy=false;
        /// <summary>
        /// Clinical counterpart of DiagnosisAtypicalGlandular. It can be true together with
        /// ClinicalAbnormalGlandular.
        /// </summary>
        [DataMember]
        public bool ClinicalAbnormalAtypicalGlandular{get{return _fkjc_lczd_yc_nmxgjy;}set{_fkjc_lczd_yc_nmxgjy=value;}}
        /// <summary>
        /// 妇科检查-临床诊断-生殖道其他良性疾病
        /// </summary>
        private bool _fkjc_lczd_szdgrqtjb=false;
        /// <summary>
        /// Flag with its text in ClinicalGenitalOtherBenignDescription.
        /// </summary>
        [DataMember]
        public bool ClinicalGenitalOtherBenign{get{return _fkjc_lczd_szdgrqtjb;}set{_fkjc_lczd_szdgrqtjb=value;}}
        /// <summary>
        /// 妇科检查-临床诊断-生殖道性传播疾病
        /// </summary>
        private bool _fkjc_lczd_szdgrlxjb=false;
        /// <summary>
        /// Flag with its text in ClinicalGenitalSexuallyTransmittedDescription. It is independent
        /// of SexuallyTransmittedDisease.
        /// </summary>
        [DataMember]
        public bool ClinicalGenitalSexuallyTransmitted{get{return _fkjc_lczd_szdgrlxjb;}set{_fkjc_lczd_szdgrlxjb=value;}}
        /// <summary>
        /// 妇科检查-临床诊断-生殖道其他良性疾病-说明
        /// </summary>
        private string _fkjc_lczd_szdgrqtjb_sm=string.Empty;
        [DataMember]
        public string ClinicalGenitalOtherBenignDescription{get{return _fkjc_lczd_szdgrqtjb_sm;}set{_fkjc_lczd_szdgrqtjb_sm=value;}}
        /// <summary>
        /// 妇科检查-临床诊断-生殖道性传播疾病-说明
        /// </summary>
        private string _fkjc_lczd_szdgrlxjb_sm=string.Empty;
        [DataMember]
        public string ClinicalGenitalSexuallyTransmittedDescription{get{return _fkjc_lczd_szdgrlxjb_sm;}set{_fkjc_lczd_szdgrlxjb_sm=value;}}
        /// <summary>
        /// 诊断结论-异常-检查结果
        /// </summary>
        private string _zdjg_yc_jcjg=string.Empty;
        /// <summary>
        /// Text result for the abnormal conclusion. It is not built from the conclusion flags.
        /// </summary>
        [DataMember]
        public string DiagnosisAbnormalResult{get{return _zdjg_yc_jcjg;}set{_zdjg_yc_jcjg=value;}}
        /// <summary>
        /// 妇科检查-临床诊断-诊断结果
        /// </summary>
        private string _fkjc_lczd_zdjg=string.Empty;
        /// <summary>
        /// Last member. It is one more free-text result for the clinical diagnosis, next to
        /// ClinicalDiagnosis, with no link between the two.
        /// </summary>
        [DataMember]
        public string ClinicalDiagnosisResult{get{return _fkjc_lczd_zdjg;}set{_fkjc_lczd_zdjg=value;}}
    }
}
