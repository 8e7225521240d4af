/*
 * Holds one inspection record as a flat set of private backing fields, each exposed through a
 * get/set property marked for data-contract serialization. Nothing in the class computes or
 * validates anything. Every property reads and writes only its own field, so whatever a caller or
 * a deserializer stores comes back unchanged. Field initializers give strings an empty value and
 * give dates and bytes the constants from DefaultValue, which comes from the eroStandComm import.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Under [DataContract], only members marked [DataMember] are serialized and the private fields
    /// below are not, so each value travels under its property name. Renaming a property changes
    /// its serialized name and breaks exchange with any peer that still uses the old name.
    /// </summary>
    [DataContract]
    public class InspectionRecord2
    {
        #region 属性相关变量
        /// <summary>
        /// Strings start as empty rather than null, so a freshly constructed record can be read
        /// without null checks. The setters accept null, so that holds only until a caller assigns
        /// null.
        /// </summary>
        private string _yhid = string.Empty;
        private string _daid = string.Empty;
        private string _grid = string.Empty;
        /// <summary>
        /// Both byte fields start at DefaultValue.DefaultValueForByte, set by this initializer
        /// rather than by the type default. A check for an unset value should compare with that
        /// constant, not with a literal.
        /// </summary>
        private byte _ywc = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Each DateTime field starts at DefaultValue.DefaultValueForNullDate.
        /// DataContractSerializer runs neither constructors nor field initializers, so a
        /// deserialized record whose data lacks a date member holds default(DateTime) instead. Code
        /// testing for an unset date must allow for both values.
        /// </summary>
        private DateTime _jcrq = DefaultValue.DefaultValueForNullDate;
        private string _jcdwid = string.Empty;
        private string _jcdwmc = string.Empty;
        /// <summary>
        /// The fields from here through _fkjc_kdsj share the _fkjc_ prefix. Many come in pairs,
        /// where a base field is followed by one with a _qt or _sm suffix, and their properties sit
        /// next to each other in the same order.
        /// </summary>
        private string _fkjc_wy = string.Empty;
        private string _fkjc_wy_qt = string.Empty;
        private string _fkjc_yd = string.Empty;
        private string _fkjc_yd_qt = string.Empty;
        private string _fkjc_gj = string.Empty;
        private string _fkjc_gj_qt = string.Empty;
        /// <summary>
        /// The seven _fkjc_gt_ fields form one group, and each is exposed as its own Pipe-prefixed
        /// string property rather than as a combined value.
        /// </summary>
        private string _fkjc_gt_wz = string.Empty;
        private string _fkjc_gt_dx = string.Empty;
        private string _fkjc_gt_hd = string.Empty;
        private string _fkjc_gt_zw = string.Empty;
        private string _fkjc_gt_tc = string.Empty;
        private string _fkjc_gt_yt = string.Empty;
        private string _fkjc_gt_qt = string.Empty;
        private string _fkjc_fj_z = string.Empty;
        private string _fkjc_fj_z_sm = string.Empty;
        private string _fkjc_fj_y = string.Empty;
        private string _fkjc_fj_y_sm = string.Empty;
        private string _fkjc_rx_z = string.Empty;
        private string _fkjc_rx_z_sm = string.Empty;
        private string _fkjc_rx_y = string.Empty;
        private string _fkjc_rx_y_sm = string.Empty;
        private string _fkjc_zgbc = string.Empty;
        private string _fkjc_zgbc_sm = string.Empty;
        private string _fkjc_gjsc = string.Empty;
        private string _fkjc_gjsc_sm = string.Empty;
        private string _fkjc_bd = string.Empty;
        private string _fkjc_bd_sm = string.Empty;
        private string _fkjc_jcys = string.Empty;
        private string _fkjc_jcysid = string.Empty;
        private string _fkjc_kdys = string.Empty;
        private DateTime _fkjc_kdsj = DefaultValue.DefaultValueForNullDate;
        private string _jcjg = string.Empty;
        /// <summary>
        /// The seven _zdjg_ fields back the seven Diagnosis-prefixed properties, one to one, in the
        /// same order.
        /// </summary>
        private string _zdjg_wy = string.Empty;
        private string _zdjg_yd = string.Empty;
        private string _zdjg_gj = string.Empty;
        private string _zdjg_gt = string.Empty;
        private string _zdjg_nc = string.Empty;
        private string _zdjg_rx = string.Empty;
        private string _zdjg_qt = string.Empty;
        private string _jbzd = string.Empty;
        private string _clyj = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private string _cjczyxm = string.Empty;
        private string _cjczyid = string.Empty;
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        private string _gxczyxm = string.Empty;
        private string _gxczyid = string.Empty;
        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        private string _scczyxm = string.Empty;
        private string _scczyid = string.Empty;
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The only bool field starts false. A deserialized record that lacks this member also ends
        /// up false, because false is the type default, so the two construction paths agree here.
        /// </summary>
        private bool _ytz = false;
        #endregion

        /// <summary>
        /// The body is empty, and all initial state comes from the field initializers, which run
        /// before it. DataContractSerializer does not call this constructor when it builds an
        /// instance.
        /// </summary>
        public InspectionRecord2()
        { }

        #region 属性相关方法
        [DataMember]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember]
        public string ArchiveId { get { return _daid; } set { _daid = value; } }
        [DataMember]
        public string GridId { get { return _grid; } set { _grid = value; } }
        [DataMember]
        public byte CompletionStatus { get { return _ywc; } set { _ywc = value; } }
        [DataMember]
        public DateTime InspectionDate { get { return _jcrq; } set { _jcrq = value; } }
        [DataMember]
        public string InspectingUnitId { get { return _jcdwid; } set { _jcdwid = value; } }
        [DataMember]
        public string InspectingUnitName { get { return _jcdwmc; } set { _jcdwmc = value; } }
        [DataMember]
        public string MosquitoFlyInspection { get { return _fkjc_wy; } set { _fkjc_wy = value; } }
        [DataMember]
        public string MosquitoFlyOther { get { return _fkjc_wy_qt; } set { _fkjc_wy_qt = value; } }
        [DataMember]
        public string RatBurrowInspection { get { return _fkjc_yd; } set { _fkjc_yd = value; } }
        [DataMember]
        public string RatBurrowOther { get { return _fkjc_yd_qt; } set { _fkjc_yd_qt = value; } }
        [DataMember]
        public string CabinetInspection { get { return _fkjc_gj; } set { _fkjc_gj = value; } }
        [DataMember]
        public string CabinetOther { get { return _fkjc_gj_qt; } set { _fkjc_gj_qt = value; } }
        [DataMember]
        public string PipeSite { get { return _fkjc_gt_wz; } set { _fkjc_gt_wz = value; } }
        [DataMember]
        public string PipeSizeCode { get { return _fkjc_gt_dx; } set { _fkjc_gt_dx = value; } }
        [DataMember]
        public string PipeHole { get { return _fkjc_gt_hd; } set { _fkjc_gt_hd = value; } }
        [DataMember]
        public string PipeSurface { get { return _fkjc_gt_zw; } set { _fkjc_gt_zw = value; } }
        [DataMember]
        public string PipeSealing { get { return _fkjc_gt_tc; } set { _fkjc_gt_tc = value; } }
        [DataMember]
        public string PipeDrainage { get { return _fkjc_gt_yt; } set { _fkjc_gt_yt = value; } }
        [DataMember]
        public string PipeOther { get { return _fkjc_gt_qt; } set { _fkjc_gt_qt = value; } }
        [DataMember]
        public string WallFrontInspection { get { return _fkjc_fj_z; } set { _fkjc_fj_z = value; } }
        [DataMember]
        public string WallFrontRemark { get { return _fkjc_fj_z_sm; } set { _fkjc_fj_z_sm = value; } }
        [DataMember]
        public string WallRearInspection { get { return _fkjc_fj_y; } set { _fkjc_fj_y = value; } }
        [DataMember]
        public string WallRearRemark { get { return _fkjc_fj_y_sm; } set { _fkjc_fj_y_sm = value; } }
        [DataMember]
        public string RxFrontInspection { get { return _fkjc_rx_z; } set { _fkjc_rx_z = value; } }
        [DataMember]
        public string RxFrontRemark { get { return _fkjc_rx_z_sm; } set { _fkjc_rx_z_sm = value; } }
        [DataMember]
        public string RxRearInspection { get { return _fkjc_rx_y; } set { _fkjc_rx_y = value; } }
        [DataMember]
        public string RxRearRemark { get { return _fkjc_rx_y_sm; } set { _fkjc_rx_y_sm = value; } }
        [DataMember]
        public string Rectification { get { return _fkjc_zgbc; } set { _fkjc_zgbc = value; } }
        [DataMember]
        public string RectificationRemark { get { return _fkjc_zgbc_sm; } set { _fkjc_zgbc_sm = value; } }
        [DataMember]
        public string SewerInspection { get { return _fkjc_gjsc; } set { _fkjc_gjsc = value; } }
        [DataMember]
        public string SewerRemark { get { return _fkjc_gjsc_sm; } set { _fkjc_gjsc_sm = value; } }
        [DataMember]
        public string PatchInspection { get { return _fkjc_bd; } set { _fkjc_bd = value; } }
        [DataMember]
        public string PatchRemark { get { return _fkjc_bd_sm; } set { _fkjc_bd_sm = value; } }
        [DataMember]
        public string InspectorName { get { return _fkjc_jcys; } set { _fkjc_jcys = value; } }
        /// <summary>
        /// This property keeps a lowercase, underscored name. DataMember uses the property name by
        /// default, so fkjc_jcysid is also its serialized name and must stay as it is unless every
        /// peer changes with it.
        /// </summary>
        [DataMember]
        public string fkjc_jcysid { get { return _fkjc_jcysid; } set { _fkjc_jcysid = value; } }
        [DataMember]
        public string IssuerName { get { return _fkjc_kdys; } set { _fkjc_kdys = value; } }
        [DataMember]
        public DateTime IssueTime { get { return _fkjc_kdsj; } set { _fkjc_kdsj = value; } }
        [DataMember]
        public string InspectionResult { get { return _jcjg; } set { _jcjg = value; } }
        [DataMember]
        public string DiagnosisMosquitoFly { get { return _zdjg_wy; } set { _zdjg_wy = value; } }
        [DataMember]
        public string DiagnosisRatBurrow { get { return _zdjg_yd; } set { _zdjg_yd = value; } }
        [DataMember]
        public string DiagnosisCabinet { get { return _zdjg_gj; } set { _zdjg_gj = value; } }
        [DataMember]
        public string DiagnosisPipe { get { return _zdjg_gt; } set { _zdjg_gt = value; } }
        [DataMember]
        public string DiagnosisRural { get { return _zdjg_nc; } set { _zdjg_nc = value; } }
        [DataMember]
        public string DiagnosisRx { get { return _zdjg_rx; } set { _zdjg_rx = value; } }
        [DataMember]
        public string DiagnosisOther { get { return _zdjg_qt; } set { _zdjg_qt = value; } }
        [DataMember]
        public string BasicGuidance { get { return _jbzd; } set { _jbzd = value; } }
        [DataMember]
        public string TreatmentOpinion { get { return _clyj; } set { _clyj = value; } }
        /// <summary>
        /// State is another unchecked byte, and nothing in this class ties it to CompletionStatus
        /// or IsUploaded.
        /// </summary>
        [DataMember]
        public byte State { get { return _zt; } set { _zt = value; } }
        [DataMember]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        /// <summary>
        /// VersionNumber returns a DateTime, not an integer, so any ordering of versions built on
        /// it compares time values.
        /// </summary>
        [DataMember]
        public DateTime VersionNumber { get { return _bbh; } set { _bbh = value; } }
        /// <summary>
        /// The serialized name last_modified is lowercase, like fkjc_jcysid. It is a separate field
        /// from UpdatedDate, and no code here keeps the two in step.
        /// </summary>
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
        /// <summary>
        /// The Created, Updated and Deleted groups each hold a name, an id and a date. Setting one
        /// member does not touch the other two, so a caller that records an action has to assign
        /// all three.
        /// </summary>
        [DataMember]
        public string CreatedByName { get { return _cjczyxm; } set { _cjczyxm = value; } }
        [DataMember]
        public string CreatedById { get { return _cjczyid; } set { _cjczyid = value; } }
        [DataMember]
        public DateTime CreatedDate { get { return _cjrq; } set { _cjrq = value; } }
        [DataMember]
        public string UpdatedByName { get { return _gxczyxm; } set { _gxczyxm = value; } }
        [DataMember]
        public string UpdatedById { get { return _gxczyid; } set { _gxczyid = value; } }
        [DataMember]
        public DateTime UpdatedDate { get { return _gxrq; } set { _gxrq = value; } }
        [DataMember]
        public string DeletedByName { get { return _scczyxm; } set { _scczyxm = value; } }
        [DataMember]
        public string DeletedById { get { return _scczyid; } set { _scczyid = value; } }
        [DataMember]
        public DateTime DeletedDate { get { return _scrq; } set { _scrq = value; } }
        /// <summary>
        /// IsUploaded is a plain flag. No setter in this class changes it when other fields change,
        /// so any reset after an edit is up to callers.
        /// </summary>
        [DataMember]
        public bool IsUploaded { get { return _ytz; } set { _ytz = value; } }
        #endregion
    }
}
