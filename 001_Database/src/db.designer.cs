namespace Database {
    
    
    [global::System.Runtime.Serialization.DataContractAttribute()]
    public class HouseholdRecord {
        
        private string _yhid = string.Empty;
        
        private string _sjid = string.Empty;
        
        private string _etid = string.Empty;
        
        private byte _fq_nl = global::eroStandComm.DefaultValue.DefaultValueForByte;
        
        private string _fq_whcd = string.Empty;
        
        private byte _mq_nl = global::eroStandComm.DefaultValue.DefaultValueForByte;
        
        private string _mq_whcd = string.Empty;
        
        private string _hkdz_arrdqid = string.Empty;
        
        private string _hkdz_dqid = string.Empty;
        
        private string _hkdz_dqfhmc = string.Empty;
        
        private string _jtzz_arrdqid = string.Empty;
        
        private string _jtzz_dqid = string.Empty;
        
        private string _jtzz_dqfhmc = string.Empty;
        
        private string _jtzz_mx = string.Empty;
        
        private string _ycs = string.Empty;
        
        private string _ycs_mx = string.Empty;
        
        private string _jzs = string.Empty;
        
        private string _jzs_mx = string.Empty;
        
        private byte _yc = global::eroStandComm.DefaultValue.DefaultValueForByte;
        
        private byte _cc = global::eroStandComm.DefaultValue.DefaultValueForByte;
        
        private string _yz = string.Empty;
        
        private string _yq_yyjc = string.Empty;
        
        private string _yq_xg = string.Empty;
        
        private string _yq_ys = string.Empty;
        
        private string _yz_gfjc = string.Empty;
        
        private string _yz_hb = string.Empty;
        
        private string _yz_yw = string.Empty;
        
        private string _yz_yd = string.Empty;
        
        private string _fm_zx = string.Empty;
        
        private string _fm_qj = string.Empty;
        
        private System.DateTime _dcrq = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private byte _nl = global::eroStandComm.DefaultValue.DefaultValueForByte;
        
        private byte _yl = global::eroStandComm.DefaultValue.DefaultValueForByte;
        
        private string _sznl = string.Empty;
        
        private string _dcdwid = string.Empty;
        
        private string _dcdwmc = string.Empty;
        
        private string _dcys = string.Empty;
        
        private byte _zt = global::eroStandComm.DefaultValue.DefaultValueForByte;
        
        private string _dwid = string.Empty;
        
        private System.DateTime _cjrq = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string _cjczyxm = string.Empty;
        
        private System.DateTime _gxrq = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string _gxczyxm = string.Empty;
        
        private System.DateTime _scrq = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string _scczyid = string.Empty;
        
        private string _scczyxm = string.Empty;
        
        private System.DateTime _last_modified = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        public HouseholdRecord() {
        }
        
        /// <summary>
        /// 用户ID
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string UserId {
            get {
                return this._yhid;
            }
            set {
                this._yhid = value;
            }
        }
        
        /// <summary>
        /// 随访ID
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ItemId {
            get {
                return this._sjid;
            }
            set {
                this._sjid = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string EntryId {
            get {
                return this._etid;
            }
            set {
                this._etid = value;
            }
        }
        
        /// <summary>
        /// 父亲年龄
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public byte FatherAge {
            get {
                return this._fq_nl;
            }
            set {
                this._fq_nl = value;
            }
        }
        
        /// <summary>
        /// 父亲文化程度
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string FatherEducation {
            get {
                return this._fq_whcd;
            }
            set {
                this._fq_whcd = value;
            }
        }
        
        /// <summary>
        /// 母亲年龄
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public byte MotherAge {
            get {
                return this._mq_nl;
            }
            set {
                this._mq_nl = value;
            }
        }
        
        /// <summary>
        /// 母亲文化程度
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string MotherEducation {
            get {
                return this._mq_whcd;
            }
            set {
                this._mq_whcd = value;
            }
        }
        
        /// <summary>
        /// 户口地址行政区划
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string RegisteredAreaId {
            get {
                return this._hkdz_arrdqid;
            }
            set {
                this._hkdz_arrdqid = value;
            }
        }
        
        /// <summary>
        /// 户口地区
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string RegisteredRegionId {
            get {
                return this._hkdz_dqid;
            }
            set {
                this._hkdz_dqid = value;
            }
        }
        
        /// <summary>
        /// 户口地址
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string RegisteredRegionName {
            get {
                return this._hkdz_dqfhmc;
            }
            set {
                this._hkdz_dqfhmc = value;
            }
        }
        
        /// <summary>
        /// 家庭住址行政区划
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ResidenceAreaId {
            get {
                return this._jtzz_arrdqid;
            }
            set {
                this._jtzz_arrdqid = value;
            }
        }
        
        /// <summary>
        /// 家庭住址地区
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ResidenceRegionId {
            get {
                return this._jtzz_dqid;
            }
            set {
                this._jtzz_dqid = value;
            }
        }
        
        /// <summary>
        /// 家庭住址地区
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ResidenceRegionName {
            get {
                return this._jtzz_dqfhmc;
            }
            set {
                this._jtzz_dqfhmc = value;
            }
        }
        
        /// <summary>
        /// 家庭住址详细地址
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ResidenceDetail {
            get {
                return this._jtzz_mx;
            }
            set {
                this._jtzz_mx = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string OriginCity {
            get {
                return this._ycs;
            }
            set {
                this._ycs = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string OriginCityDetail {
            get {
                return this._ycs_mx;
            }
            set {
                this._ycs_mx = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string NativePlace {
            get {
                return this._jzs;
            }
            set {
                this._jzs = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string NativePlaceDetail {
            get {
                return this._jzs_mx;
            }
            set {
                this._jzs_mx = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public byte PregnancyCount {
            get {
                return this._yc;
            }
            set {
                this._yc = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public byte ChildCount {
            get {
                return this._cc;
            }
            set {
                this._cc = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Occupation {
            get {
                return this._yz;
            }
            set {
                this._yz = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string QualificationShortName {
            get {
                return this._yq_yyjc;
            }
            set {
                this._yq_yyjc = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string QualificationCategory {
            get {
                return this._yq_xg;
            }
            set {
                this._yq_xg = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string QualificationLevel {
            get {
                return this._yq_ys;
            }
            set {
                this._yq_ys = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string OccupationCategory {
            get {
                return this._yz_gfjc;
            }
            set {
                this._yz_gfjc = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string OccupationCode {
            get {
                return this._yz_hb;
            }
            set {
                this._yz_hb = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string OccupationTitle {
            get {
                return this._yz_yw;
            }
            set {
                this._yz_yw = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string OccupationDuty {
            get {
                return this._yz_yd;
            }
            set {
                this._yz_yd = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string FamilyRelation {
            get {
                return this._fm_zx;
            }
            set {
                this._fm_zx = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string FamilyMember {
            get {
                return this._fm_qj;
            }
            set {
                this._fm_qj = value;
            }
        }
        
        /// <summary>
        /// 调查日期
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime SurveyDate {
            get {
                return this._dcrq;
            }
            set {
                this._dcrq = value;
            }
        }
        
        /// <summary>
        /// 年龄
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public byte Age {
            get {
                return this._nl;
            }
            set {
                this._nl = value;
            }
        }
        
        /// <summary>
        /// 月龄
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public byte EducationLevel {
            get {
                return this._yl;
            }
            set {
                this._yl = value;
            }
        }
        
        /// <summary>
        /// 实足年龄
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Stage {
            get {
                return this._sznl;
            }
            set {
                this._sznl = value;
            }
        }
        
        /// <summary>
        /// 调查单位id
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string SurveyUnitId {
            get {
                return this._dcdwid;
            }
            set {
                this._dcdwid = value;
            }
        }
        
        /// <summary>
        /// 调查单位名称
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string SurveyUnitName {
            get {
                return this._dcdwmc;
            }
            set {
                this._dcdwmc = value;
            }
        }
        
        /// <summary>
        /// 调查医生
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string SurveyorName {
            get {
                return this._dcys;
            }
            set {
                this._dcys = value;
            }
        }
        
        /// <summary>
        /// 状态
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public byte Status {
            get {
                return this._zt;
            }
            set {
                this._zt = value;
            }
        }
        
        /// <summary>
        /// 单位ID
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId {
            get {
                return this._dwid;
            }
            set {
                this._dwid = value;
            }
        }
        
        /// <summary>
        /// 创建日期
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime CreatedDate {
            get {
                return this._cjrq;
            }
            set {
                this._cjrq = value;
            }
        }
        
        /// <summary>
        /// 创建操作姓名
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatedByName {
            get {
                return this._cjczyxm;
            }
            set {
                this._cjczyxm = value;
            }
        }
        
        /// <summary>
        /// 更新日期
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime UpdatedDate {
            get {
                return this._gxrq;
            }
            set {
                this._gxrq = value;
            }
        }
        
        /// <summary>
        /// 更新操作姓名
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string UpdatedByName {
            get {
                return this._gxczyxm;
            }
            set {
                this._gxczyxm = value;
            }
        }
        
        /// <summary>
        /// 删除日期
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ReviewDate {
            get {
                return this._scrq;
            }
            set {
                this._scrq = value;
            }
        }
        
        /// <summary>
        /// 删除操作人id
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ReviewerId {
            get {
                return this._scczyid;
            }
            set {
                this._scczyid = value;
            }
        }
        
        /// <summary>
        /// 删除操作人姓名
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ReviewerName {
            get {
                return this._scczyxm;
            }
            set {
                this._scczyxm = value;
            }
        }
        
        /// <summary>
        /// last_modified
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime last_modified {
            get {
                return this._last_modified;
            }
            set {
                this._last_modified = value;
            }
        }
    }
    
    [global::System.Runtime.Serialization.DataContractAttribute()]
    public class BasicRecord {
        
        private string _yhid = string.Empty;
        
        private string _sjid = string.Empty;
        
        private string _etid = string.Empty;
        
        private string _sjmc = string.Empty;
        
        private System.DateTime _jdrq = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string _sznl = string.Empty;
        
        private byte _nl = global::eroStandComm.DefaultValue.DefaultValueForByte;
        
        private byte _yl = global::eroStandComm.DefaultValue.DefaultValueForByte;
        
        private decimal _xxb_xybhd_ysz = global::eroStandComm.DefaultValue.DefaultValueForDecimal;
        
        private decimal _xxb_xybhd_yxz = global::eroStandComm.DefaultValue.DefaultValueForDecimal;
        
        private string _xybhd_jg = string.Empty;
        
        private string _xxb_xzcc = string.Empty;
        
        private string _xxb_xzcc_ts = string.Empty;
        
        private string _sfjl = string.Empty;
        
        private string _zd_dqd = string.Empty;
        
        private string _zd_qtdqd = string.Empty;
        
        private string _zd_qd = string.Empty;
        
        private string _zd_qtqd = string.Empty;
        
        private string _jddwid = string.Empty;
        
        private string _jddwmc = string.Empty;
        
        private string _jdys = string.Empty;
        
        private string _ly = string.Empty;
        
        private bool _ja = false;
        
        private string _jasfid = string.Empty;
        
        private System.DateTime _jasj = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string _jayy = string.Empty;
        
        private string _jadwid = string.Empty;
        
        private string _jadwmc = string.Empty;
        
        private string _jays = string.Empty;
        
        private byte _zt = global::eroStandComm.DefaultValue.DefaultValueForByte;
        
        private string _dwid = string.Empty;
        
        private System.DateTime _cjrq = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string _cjczyid = string.Empty;
        
        private string _cjczyxm = string.Empty;
        
        private System.DateTime _gxrq = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string _gxczyxm = string.Empty;
        
        private System.DateTime _scrq = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string _scczyxm = string.Empty;
        
        private System.DateTime _last_modified = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string _lrr = string.Empty;
        
        private string _zdyyid = string.Empty;
        
        private string _zdyymc = string.Empty;
        
        private string _zdyy_wdyy = string.Empty;
        
        public BasicRecord() {
        }
        
        /// <summary>
        /// 用户ID
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string UserId {
            get {
                return this._yhid;
            }
            set {
                this._yhid = value;
            }
        }
        
        /// <summary>
        /// 随访ID
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ItemId {
            get {
                return this._sjid;
            }
            set {
                this._sjid = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string EntryId {
            get {
                return this._etid;
            }
            set {
                this._etid = value;
            }
        }
        
        /// <summary>
        /// 随访名称
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ItemName {
            get {
                return this._sjmc;
            }
            set {
                this._sjmc = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime InspectionDate {
            get {
                return this._jdrq;
            }
            set {
                this._jdrq = value;
            }
        }
        
        /// <summary>
        /// 实足年龄
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Stage {
            get {
                return this._sznl;
            }
            set {
                this._sznl = value;
            }
        }
        
        /// <summary>
        /// 年龄
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public byte Age {
            get {
                return this._nl;
            }
            set {
                this._nl = value;
            }
        }
        
        /// <summary>
        /// 月龄
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public byte EducationLevel {
            get {
                return this._yl;
            }
            set {
                this._yl = value;
            }
        }
        
        /// <summary>
        /// 先心病患儿_血氧饱和度（手指）
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public decimal XybhdRawValue {
            get {
                return this._xxb_xybhd_ysz;
            }
            set {
                this._xxb_xybhd_ysz = value;
            }
        }
        
        /// <summary>
        /// 先心病患儿_血氧饱和度（脚趾）
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public decimal XybhdAdjustedValue {
            get {
                return this._xxb_xybhd_yxz;
            }
            set {
                this._xxb_xybhd_yxz = value;
            }
        }
        
        /// <summary>
        /// 血氧饱和度检查结果
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string XybhdResult {
            get {
                return this._xybhd_jg;
            }
            set {
                this._xybhd_jg = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CheckCode {
            get {
                return this._xxb_xzcc;
            }
            set {
                this._xxb_xzcc = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CheckCodeNote {
            get {
                return this._xxb_xzcc_ts;
            }
            set {
                this._xxb_xzcc_ts = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string RecordStatus {
            get {
                return this._sfjl;
            }
            set {
                this._sfjl = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CurrentDiagnosis {
            get {
                return this._zd_dqd;
            }
            set {
                this._zd_dqd = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string OtherCurrentDiagnosis {
            get {
                return this._zd_qtdqd;
            }
            set {
                this._zd_qtdqd = value;
            }
        }
        
        /// <summary>
        /// 诊断_确诊
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Diagnosis {
            get {
                return this._zd_qd;
            }
            set {
                this._zd_qd = value;
            }
        }
        
        /// <summary>
        /// 诊断_其他确诊
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string OtherDiagnosis {
            get {
                return this._zd_qtqd;
            }
            set {
                this._zd_qtqd = value;
            }
        }
        
        /// <summary>
        /// 建档单位ID
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string jddwid {
            get {
                return this._jddwid;
            }
            set {
                this._jddwid = value;
            }
        }
        
        /// <summary>
        /// 建档单位名称
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ReportUnitName {
            get {
                return this._jddwmc;
            }
            set {
                this._jddwmc = value;
            }
        }
        
        /// <summary>
        /// 建档医生
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ReporterName {
            get {
                return this._jdys;
            }
            set {
                this._jdys = value;
            }
        }
        
        /// <summary>
        /// 来源
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Source {
            get {
                return this._ly;
            }
            set {
                this._ly = value;
            }
        }
        
        /// <summary>
        /// 结案
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsArchived {
            get {
                return this._ja;
            }
            set {
                this._ja = value;
            }
        }
        
        /// <summary>
        /// 结案随访ID
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string jasfid {
            get {
                return this._jasfid;
            }
            set {
                this._jasfid = value;
            }
        }
        
        /// <summary>
        /// 结案时间
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ArchiveTime {
            get {
                return this._jasj;
            }
            set {
                this._jasj = value;
            }
        }
        
        /// <summary>
        /// 结案原因
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ArchiveReason {
            get {
                return this._jayy;
            }
            set {
                this._jayy = value;
            }
        }
        
        /// <summary>
        /// 结案单位ID
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string jadwid {
            get {
                return this._jadwid;
            }
            set {
                this._jadwid = value;
            }
        }
        
        /// <summary>
        /// 结案单位名称
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ArchiveUnitName {
            get {
                return this._jadwmc;
            }
            set {
                this._jadwmc = value;
            }
        }
        
        /// <summary>
        /// 结案医生
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ArchiverName {
            get {
                return this._jays;
            }
            set {
                this._jays = value;
            }
        }
        
        /// <summary>
        /// 状态
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public byte Status {
            get {
                return this._zt;
            }
            set {
                this._zt = value;
            }
        }
        
        /// <summary>
        /// 单位ID
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId {
            get {
                return this._dwid;
            }
            set {
                this._dwid = value;
            }
        }
        
        /// <summary>
        /// 创建日期
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime CreatedDate {
            get {
                return this._cjrq;
            }
            set {
                this._cjrq = value;
            }
        }
        
        /// <summary>
        /// 创建操作人ID
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatedById {
            get {
                return this._cjczyid;
            }
            set {
                this._cjczyid = value;
            }
        }
        
        /// <summary>
        /// 创建操作姓名
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatedByName {
            get {
                return this._cjczyxm;
            }
            set {
                this._cjczyxm = value;
            }
        }
        
        /// <summary>
        /// 更新日期
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime UpdatedDate {
            get {
                return this._gxrq;
            }
            set {
                this._gxrq = value;
            }
        }
        
        /// <summary>
        /// 更新操作姓名
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string UpdatedByName {
            get {
                return this._gxczyxm;
            }
            set {
                this._gxczyxm = value;
            }
        }
        
        /// <summary>
        /// 删除日期
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ReviewDate {
            get {
                return this._scrq;
            }
            set {
                this._scrq = value;
            }
        }
        
        /// <summary>
        /// 删除操作人姓名
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ReviewerName {
            get {
                return this._scczyxm;
            }
            set {
                this._scczyxm = value;
            }
        }
        
        /// <summary>
        /// last_modified
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime last_modified {
            get {
                return this._last_modified;
            }
            set {
                this._last_modified = value;
            }
        }
        
        /// <summary>
        /// 录入人
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string EnteredBy {
            get {
                return this._lrr;
            }
            set {
                this._lrr = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CustomReasonId {
            get {
                return this._zdyyid;
            }
            set {
                this._zdyyid = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CustomReasonName {
            get {
                return this._zdyymc;
            }
            set {
                this._zdyymc = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CustomReasonOther {
            get {
                return this._zdyy_wdyy;
            }
            set {
                this._zdyy_wdyy = value;
            }
        }
    }
    
    /// <summary>
    /// 先心病筛查结果
    /// </summary>
    [global::System.Runtime.Serialization.DataContractAttribute()]
    public class ProcessRecord2 {
        
        private string _yhid = string.Empty;
        
        private string _sjid = string.Empty;
        
        private string _etid = string.Empty;
        
        private System.DateTime _scsj = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string _sznl = string.Empty;
        
        private string _xztz = string.Empty;
        
        private decimal _xybhd_ysz = global::eroStandComm.DefaultValue.DefaultValueForDecimal;
        
        private decimal _xybhd_yxz = global::eroStandComm.DefaultValue.DefaultValueForDecimal;
        
        private decimal _xybhd_ysz_fc = global::eroStandComm.DefaultValue.DefaultValueForDecimal;
        
        private decimal _xybhd_yxz_fc = global::eroStandComm.DefaultValue.DefaultValueForDecimal;
        
        private System.DateTime _xybhd_fcrq = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string _xybhd_jg = string.Empty;
        
        private string _scjg = string.Empty;
        
        private bool _zz = false;
        
        private string _scdwid = string.Empty;
        
        private string _scdwmc = string.Empty;
        
        private string _scys = string.Empty;
        
        private byte _zt = global::eroStandComm.DefaultValue.DefaultValueForByte;
        
        private string _dwid = string.Empty;
        
        private System.DateTime _cjrq = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string _cjczyxm = string.Empty;
        
        private System.DateTime _xgrq = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string _xgczyxm = string.Empty;
        
        private System.DateTime _scrq = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string _scczyid = string.Empty;
        
        private string _scczyxm = string.Empty;
        
        private System.DateTime _last_modified = global::eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        public ProcessRecord2() {
        }
        
        /// <summary>
        /// 用户ID
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string UserId {
            get {
                return this._yhid;
            }
            set {
                this._yhid = value;
            }
        }
        
        /// <summary>
        /// 随访ID
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ItemId {
            get {
                return this._sjid;
            }
            set {
                this._sjid = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string EntryId {
            get {
                return this._etid;
            }
            set {
                this._etid = value;
            }
        }
        
        /// <summary>
        /// 受检时间
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ProcessTime {
            get {
                return this._scsj;
            }
            set {
                this._scsj = value;
            }
        }
        
        /// <summary>
        /// 实足年龄
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Stage {
            get {
                return this._sznl;
            }
            set {
                this._sznl = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ClinicalFeatures {
            get {
                return this._xztz;
            }
            set {
                this._xztz = value;
            }
        }
        
        /// <summary>
        /// 先心病患儿_血氧饱和度（手指）
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public decimal XybhdRawValue {
            get {
                return this._xybhd_ysz;
            }
            set {
                this._xybhd_ysz = value;
            }
        }
        
        /// <summary>
        /// 先心病患儿_血氧饱和度（脚趾）
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public decimal XybhdAdjustedValue {
            get {
                return this._xybhd_yxz;
            }
            set {
                this._xybhd_yxz = value;
            }
        }
        
        /// <summary>
        /// 复查血氧饱和度_手指
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public decimal XybhdRawValueRecheck {
            get {
                return this._xybhd_ysz_fc;
            }
            set {
                this._xybhd_ysz_fc = value;
            }
        }
        
        /// <summary>
        /// 复查血氧饱和度_脚趾
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public decimal XybhdAdjustedValueRecheck {
            get {
                return this._xybhd_yxz_fc;
            }
            set {
                this._xybhd_yxz_fc = value;
            }
        }
        
        /// <summary>
        /// 复查血氧饱和度_复查日期
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime XybhdRecheckDate {
            get {
                return this._xybhd_fcrq;
            }
            set {
                this._xybhd_fcrq = value;
            }
        }
        
        /// <summary>
        /// 血氧饱和度检查结果
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string XybhdResult {
            get {
                return this._xybhd_jg;
            }
            set {
                this._xybhd_jg = value;
            }
        }
        
        /// <summary>
        /// 筛查结果
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ProcessResult {
            get {
                return this._scjg;
            }
            set {
                this._scjg = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsPositive {
            get {
                return this._zz;
            }
            set {
                this._zz = value;
            }
        }
        
        /// <summary>
        /// 筛查单位ID
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string scdwid {
            get {
                return this._scdwid;
            }
            set {
                this._scdwid = value;
            }
        }
        
        /// <summary>
        /// 筛查单位名称
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ProcessUnitName {
            get {
                return this._scdwmc;
            }
            set {
                this._scdwmc = value;
            }
        }
        
        /// <summary>
        /// 筛查医生
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ProcessorName {
            get {
                return this._scys;
            }
            set {
                this._scys = value;
            }
        }
        
        /// <summary>
        /// 状态
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public byte Status {
            get {
                return this._zt;
            }
            set {
                this._zt = value;
            }
        }
        
        /// <summary>
        /// 单位ID
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId {
            get {
                return this._dwid;
            }
            set {
                this._dwid = value;
            }
        }
        
        /// <summary>
        /// 创建日期
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime CreatedDate {
            get {
                return this._cjrq;
            }
            set {
                this._cjrq = value;
            }
        }
        
        /// <summary>
        /// 创建操作姓名
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatedByName {
            get {
                return this._cjczyxm;
            }
            set {
                this._cjczyxm = value;
            }
        }
        
        /// <summary>
        /// 更新日期
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ModifiedDate {
            get {
                return this._xgrq;
            }
            set {
                this._xgrq = value;
            }
        }
        
        /// <summary>
        /// 更新操作姓名
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ModifiedByName {
            get {
                return this._xgczyxm;
            }
            set {
                this._xgczyxm = value;
            }
        }
        
        /// <summary>
        /// 删除日期
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ReviewDate {
            get {
                return this._scrq;
            }
            set {
                this._scrq = value;
            }
        }
        
        /// <summary>
        /// 删除操作人ID
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ReviewerId {
            get {
                return this._scczyid;
            }
            set {
                this._scczyid = value;
            }
        }
        
        /// <summary>
        /// 删除操作人姓名
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ReviewerName {
            get {
                return this._scczyxm;
            }
            set {
                this._scczyxm = value;
            }
        }
        
        /// <summary>
        /// last_modified
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime last_modified {
            get {
                return this._last_modified;
            }
            set {
                this._last_modified = value;
            }
        }
    }
}
