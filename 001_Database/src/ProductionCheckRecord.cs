/*
 * Holds one production check log entry as a data contract. Each private field starts at a default
 * and is exposed unchanged through a public [DataMember] property, with no validation, conversion
 * or computed values. It carries the log, operator, task, unit and state columns shared with the
 * other two record classes. It also holds sample and production details, five groups of four
 * measurements (value, high, low, result), and inspector, reviewer, report and apply-date columns.
 * Every measurement is text, so any numeric parsing, and any comparison of a value with its high
 * and low bounds, has to happen outside this class.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;
    using eroStandComm;

    /// <summary>ProductionCheckRecord</summary>
    [DataContract]
    public class ProductionCheckRecord
    {
        /// <summary>
        /// As in the other record classes, the log id starts as String.Empty, so reading LogId on a
        /// new record gives empty text rather than null.
        /// </summary>
        private string _rzid = String.Empty;///<summary>rzid</summary>
        private string _czyid = String.Empty;///<summary>操作员id</summary>
        /// <summary>
        /// Operator id and name are two independent strings. Neither is filled from the other.
        /// </summary>
        private string _czyxm = String.Empty;///<summary>操作员姓名</summary>
        /// <summary>
        /// LogDate starts at DefaultValue.DefaultValueForNullDate. Code that detects an unset date
        /// has to compare with that same constant, because a DateTime cannot be null.
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;///<summary>日期</summary>
        /// <summary>
        /// The string status is separate from the byte State backed by _zt, and the class never
        /// relates them.
        /// </summary>
        private string _status = String.Empty;///<summary>status</summary>
        private string _rzbz = String.Empty;///<summary>rzbz</summary>
        private string _yhid = String.Empty;///<summary>yhid</summary>
        /// <summary>
        /// _csid backs CheckId, _jzid backs BuildingId and _ycfid backs TaskId. They are three
        /// independent string ids with no format check.
        /// </summary>
        private string _csid = String.Empty;///<summary>csid</summary>
        private string _jzid = String.Empty;///<summary>jzid</summary>
        private string _ycfid = String.Empty;///<summary>ycfid</summary>
        /// <summary>
        /// The print template name and id are stored side by side. The id is exposed under its
        /// lowercase name dybid, which is also its serialized member name.
        /// </summary>
        private string _dyb = String.Empty;///<summary>dyb</summary>
        private string _dybid = String.Empty;///<summary>dybid</summary>
        /// <summary>
        /// _zdlb backs ItemType as plain text.
        /// </summary>
        private string _zdlb = String.Empty;///<summary>zdlb</summary>
        /// <summary>
        /// Of the production number, date and site, the date is a DateTime that starts at the
        /// null-date constant, while the number and site are strings that start empty.
        /// </summary>
        private string _scbh = String.Empty;///<summary>scbh</summary>
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;///<summary>scrq</summary>
        private string _scsd = String.Empty;///<summary>scsd</summary>
        /// <summary>
        /// SampleTime has the same DateTime type and null-date default as the other date columns.
        /// Any time of day it carries is stored exactly as given.
        /// </summary>
        private DateTime _cysj = DefaultValue.DefaultValueForNullDate;///<summary>cysj</summary>
        /// <summary>
        /// SampleItem (a string) and SampleItemCode (a byte, next line) are independent. Setting
        /// one does not update the other, and the byte limits the code to the range 0 to 255.
        /// </summary>
        private string _cyyz = String.Empty;///<summary>cyyz</summary>
        private byte _cyyz2 = DefaultValue.DefaultValueForByte;///<summary>cyyz2</summary>
        /// <summary>
        /// SampleNo and SampleStatus are plain strings. No list of allowed status values is
        /// enforced here.
        /// </summary>
        private string _ybbh = String.Empty;///<summary>ybbh</summary>
        private string _ybzt = String.Empty;///<summary>ybzt</summary>
        /// <summary>
        /// AnalysisMethod and ProductionItem are free text stored as given.
        /// </summary>
        private string _fxjs = String.Empty;///<summary>fxjs</summary>
        private string _scxm = String.Empty;///<summary>字段名称：scxm；</summary>
        /// <summary>
        /// This is the first of five measurement groups. Each group has value, high, low and result
        /// fields, all strings that start as String.Empty. Because they are text, an ordinal
        /// comparison of "9" with "10" puts "9" after "10" ('9' sorts above '1'), so numeric checks
        /// must parse the values first.
        /// </summary>
        private string _fxl_21_v = String.Empty;///<summary>fxl_21_v</summary>
        private string _fxl_21_h = String.Empty;///<summary>fxl_21_h</summary>
        private string _fxl_21_l = String.Empty;///<summary>fxl_21_l</summary>
        /// <summary>
        /// Level21Result is stored as given. Nothing here derives it from Level21Value and its high
        /// and low bounds.
        /// </summary>
        private string _fxl_21_jg = String.Empty;///<summary>fxl_21_jg</summary>
        /// <summary>
        /// The 18 group has the same four-field layout as the group above, exposed as Level18Value,
        /// Level18High, Level18Low and Level18Result.
        /// </summary>
        private string _fxl_18_v = String.Empty;///<summary>fxl_18_v</summary>
        private string _fxl_18_h = String.Empty;///<summary>fxl_18_h</summary>
        private string _fxl_18_l = String.Empty;///<summary>fxl_18_l</summary>
        private string _fxl_18_jg = String.Empty;///<summary>fxl_18_jg</summary>
        /// <summary>
        /// The 13 group has the same layout again, exposed through the Level13 properties.
        /// </summary>
        private string _fxl_13_v = String.Empty;///<summary>fxl_13_v</summary>
        private string _fxl_13_h = String.Empty;///<summary>fxl_13_h</summary>
        private string _fxl_13_l = String.Empty;///<summary>fxl_13_l</summary>
        private string _fxl_13_jg = String.Empty;///<summary>fxl_13_jg</summary>
        /// <summary>
        /// The ntd group has the same layout, exposed as LevelNtdValue, LevelNtdHigh, LevelNtdLow
        /// and LevelNtdResult.
        /// </summary>
        private string _fxl_ntd_v = String.Empty;///<summary>fxl_ntd_v</summary>
        private string _fxl_ntd_h = String.Empty;///<summary>fxl_ntd_h</summary>
        private string _fxl_ntd_l = String.Empty;///<summary>fxl_ntd_l</summary>
        private string _fxl_ntd_jg = String.Empty;///<summary>fxl_ntd_jg</summary>
        /// <summary>
        /// The nlz group is the last of the five measurement groups and follows the same layout
        /// through the LevelNlz properties.
        /// </summary>
        private string _fxl_nlz_v = String.Empty;///<summary>fxl_nlz_v</summary>
        private string _fxl_nlz_h = String.Empty;///<summary>fxl_nlz_h</summary>
        private string _fxl_nlz_l = String.Empty;///<summary>fxl_nlz_l</summary>
        private string _fxl_nlz_jg = String.Empty;///<summary>fxl_nlz_jg</summary>
        /// <summary>
        /// CertYear and CertMethod are both strings. CertYear is not a number or a date here, so no
        /// range of years is checked.
        /// </summary>
        private string _cqzd_yy = String.Empty;///<summary>cqzd_yy</summary>
        private string _cqzd_zdfs = String.Empty;///<summary>cqzd_zdfs</summary>
        /// <summary>
        /// _xz backs Category and _xdlx backs OrderType. Both are plain strings.
        /// </summary>
        private string _xz = String.Empty;///<summary>xz</summary>
        private string _xdlx = String.Empty;///<summary>xdlx</summary>
        /// <summary>
        /// ResultCount is held as a string, so it is never parsed, summed or range-checked in this
        /// class.
        /// </summary>
        private string _rstzs = String.Empty;///<summary>rstzs</summary>
        /// <summary>
        /// _xbs backs Notes and _rsthx backs ResultSummary. Both are free text.
        /// </summary>
        private string _xbs = String.Empty;///<summary>xbs</summary>
        private string _rsthx = String.Empty;///<summary>rsthx</summary>
        /// <summary>
        /// ProductionResult and ProcessFeedback are stored independently of the measurement result
        /// fields above. Nothing copies or combines them.
        /// </summary>
        private string _scjg = String.Empty;///<summary>scjg</summary>
        private string _lcjy = String.Empty;///<summary>lcjy</summary>
        /// <summary>
        /// The inspection reason name and id are kept as two strings. The class never looks one up
        /// from the other.
        /// </summary>
        private string _jcyy = String.Empty;///<summary>jcyy</summary>
        private string _jcyyid = String.Empty;///<summary>jcyyid</summary>
        /// <summary>
        /// The inspector name and id follow the same name-then-id pattern. The id property keeps
        /// the lowercase name jcryid, which is also its serialized member name.
        /// </summary>
        private string _jcry = String.Empty;///<summary>jcry</summary>
        private string _jcryid = String.Empty;///<summary>jcryid</summary>
        /// <summary>
        /// The reviewer name and id repeat the pattern, with the id exposed and serialized as
        /// shryid.
        /// </summary>
        private string _shry = String.Empty;///<summary>shry</summary>
        private string _shryid = String.Empty;///<summary>shryid</summary>
        /// <summary>
        /// ReportDate starts at the null-date constant until a caller sets it.
        /// </summary>
        private DateTime _bgrq = DefaultValue.DefaultValueForNullDate;///<summary>bgrq</summary>
        /// <summary>
        /// ApplyDate, ApplyWeek and ApplyPeriod are three separate fields. ApplyWeek is not
        /// computed from ApplyDate, so setting the date leaves the week value as it was.
        /// </summary>
        private DateTime _yyrq = DefaultValue.DefaultValueForNullDate;///<summary>yyrq</summary>
        /// <summary>
        /// ApplyWeek is a byte starting at DefaultValue.DefaultValueForByte and accepts any value
        /// from 0 to 255.
        /// </summary>
        private byte _yyrq_xqi = DefaultValue.DefaultValueForByte;///<summary>yyrq_xqi</summary>
        /// <summary>
        /// ApplyPeriod is plain text with no format check.
        /// </summary>
        private string _yyrq_sd = String.Empty;///<summary>yyrq_sd</summary>
        /// <summary>
        /// UnitId, State and last_modified end the class with the same types and defaults as in the
        /// other two record classes.
        /// </summary>
        private string _dwid = String.Empty;///<summary>单位ID</summary>
        private byte _zt = DefaultValue.DefaultValueForByte;///<summary>zt</summary>
        /// <summary>
        /// last_modified is not updated automatically when other properties change. It holds the
        /// caller's last assignment or the null-date constant.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;///<summary>更新日期</summary>

        /// <summary>
        /// Field initializers run before this empty body, so new ProductionCheckRecord() gives
        /// empty strings and the DefaultValue constants. A DataContractSerializer skips
        /// constructors and initializers when it deserializes, so members absent from the incoming
        /// data arrive as null, 0 or default(DateTime) instead.
        /// </summary>
        public ProductionCheckRecord()
        {
        }

        /// <summary>rzid</summary>
        [DataMember]
        public string LogId { get { return _rzid; } set { _rzid = value; } }///<summary>rzid</summary>

        /// <summary>操作员id</summary>
        [DataMember]
        public string OperatorId { get { return _czyid; } set { _czyid = value; } }///<summary>操作员id</summary>

        /// <summary>操作员姓名</summary>
        [DataMember]
        public string OperatorName { get { return _czyxm; } set { _czyxm = value; } }///<summary>操作员姓名</summary>

        /// <summary>日期</summary>
        [DataMember]
        public DateTime LogDate { get { return _rq; } set { _rq = value; } }///<summary>日期</summary>

        /// <summary>status</summary>
        [DataMember]
        public string status { get { return _status; } set { _status = value; } }///<summary>status</summary>

        /// <summary>rzbz</summary>
        [DataMember]
        public string LogRemark { get { return _rzbz; } set { _rzbz = value; } }///<summary>rzbz</summary>

        /// <summary>yhid</summary>
        [DataMember]
        public string UserId { get { return _yhid; } set { _yhid = value; } }///<summary>yhid</summary>

        /// <summary>csid</summary>
        [DataMember]
        public string CheckId { get { return _csid; } set { _csid = value; } }///<summary>csid</summary>

        /// <summary>jzid</summary>
        [DataMember]
        public string BuildingId { get { return _jzid; } set { _jzid = value; } }///<summary>jzid</summary>

        /// <summary>ycfid</summary>
        [DataMember]
        public string TaskId { get { return _ycfid; } set { _ycfid = value; } }///<summary>ycfid</summary>

        /// <summary>dyb</summary>
        [DataMember]
        public string PrintTemplate { get { return _dyb; } set { _dyb = value; } }///<summary>dyb</summary>

        /// <summary>dybid</summary>
        [DataMember]
        public string dybid { get { return _dybid; } set { _dybid = value; } }///<summary>dybid</summary>

        /// <summary>zdlb</summary>
        [DataMember]
        public string ItemType { get { return _zdlb; } set { _zdlb = value; } }///<summary>zdlb</summary>

        /// <summary>scbh</summary>
        [DataMember]
        public string ProductionNo { get { return _scbh; } set { _scbh = value; } }///<summary>scbh</summary>

        /// <summary>scrq</summary>
        [DataMember]
        public DateTime ProductionDate { get { return _scrq; } set { _scrq = value; } }///<summary>scrq</summary>

        /// <summary>scsd</summary>
        [DataMember]
        public string ProductionSite { get { return _scsd; } set { _scsd = value; } }///<summary>scsd</summary>

        /// <summary>cysj</summary>
        [DataMember]
        public DateTime SampleTime { get { return _cysj; } set { _cysj = value; } }///<summary>cysj</summary>

        /// <summary>cyyz</summary>
        [DataMember]
        public string SampleItem { get { return _cyyz; } set { _cyyz = value; } }///<summary>cyyz</summary>

        /// <summary>cyyz2</summary>
        [DataMember]
        public byte SampleItemCode { get { return _cyyz2; } set { _cyyz2 = value; } }///<summary>cyyz2</summary>

        /// <summary>ybbh</summary>
        [DataMember]
        public string SampleNo { get { return _ybbh; } set { _ybbh = value; } }///<summary>ybbh</summary>

        /// <summary>ybzt</summary>
        [DataMember]
        public string SampleStatus { get { return _ybzt; } set { _ybzt = value; } }///<summary>ybzt</summary>

        /// <summary>fxjs</summary>
        [DataMember]
        public string AnalysisMethod { get { return _fxjs; } set { _fxjs = value; } }///<summary>fxjs</summary>

        /// <summary>字段名称：scxm；</summary>
        [DataMember]
        public string ProductionItem { get { return _scxm; } set { _scxm = value; } }///<summary>字段名称：scxm；</summary>

        /// <summary>fxl_21_v</summary>
        [DataMember]
        public string Level21Value { get { return _fxl_21_v; } set { _fxl_21_v = value; } }///<summary>fxl_21_v</summary>

        /// <summary>fxl_21_h</summary>
        [DataMember]
        public string Level21High { get { return _fxl_21_h; } set { _fxl_21_h = value; } }///<summary>fxl_21_h</summary>

        /// <summary>fxl_21_l</summary>
        [DataMember]
        public string Level21Low { get { return _fxl_21_l; } set { _fxl_21_l = value; } }///<summary>fxl_21_l</summary>

        /// <summary>fxl_21_jg</summary>
        [DataMember]
        public string Level21Result { get { return _fxl_21_jg; } set { _fxl_21_jg = value; } }///<summary>fxl_21_jg</summary>

        /// <summary>fxl_18_v</summary>
        [DataMember]
        public string Level18Value { get { return _fxl_18_v; } set { _fxl_18_v = value; } }///<summary>fxl_18_v</summary>

        /// <summary>fxl_18_h</summary>
        [DataMember]
        public string Level18High { get { return _fxl_18_h; } set { _fxl_18_h = value; } }///<summary>fxl_18_h</summary>

        /// <summary>fxl_18_l</summary>
        [DataMember]
        public string Level18Low { get { return _fxl_18_l; } set { _fxl_18_l = value; } }///<summary>fxl_18_l</summary>

        /// <summary>fxl_18_jg</summary>
        [DataMember]
        public string Level18Result { get { return _fxl_18_jg; } set { _fxl_18_jg = value; } }///<summary>fxl_18_jg</summary>

        /// <summary>fxl_13_v</summary>
        [DataMember]
        public string Level13Value { get { return _fxl_13_v; } set { _fxl_13_v = value; } }///<summary>fxl_13_v</summary>

        /// <summary>fxl_13_h</summary>
        [DataMember]
        public string Level13High { get { return _fxl_13_h; } set { _fxl_13_h = value; } }///<summary>fxl_13_h</summary>

        /// <summary>fxl_13_l</summary>
        [DataMember]
        public string Level13Low { get { return _fxl_13_l; } set { _fxl_13_l = value; } }///<summary>fxl_13_l</summary>

        /// <summary>fxl_13_jg</summary>
        [DataMember]
        public string Level13Result { get { return _fxl_13_jg; } set { _fxl_13_jg = value; } }///<summary>fxl_13_jg</summary>

        /// <summary>fxl_ntd_v</summary>
        [DataMember]
        public string LevelNtdValue { get { return _fxl_ntd_v; } set { _fxl_ntd_v = value; } }///<summary>fxl_ntd_v</summary>

        /// <summary>fxl_ntd_h</summary>
        [DataMember]
        public string LevelNtdHigh { get { return _fxl_ntd_h; } set { _fxl_ntd_h = value; } }///<summary>fxl_ntd_h</summary>

        /// <summary>fxl_ntd_l</summary>
        [DataMember]
        public string LevelNtdLow { get { return _fxl_ntd_l; } set { _fxl_ntd_l = value; } }///<summary>fxl_ntd_l</summary>

        /// <summary>fxl_ntd_jg</summary>
        [DataMember]
        public string LevelNtdResult { get { return _fxl_ntd_jg; } set { _fxl_ntd_jg = value; } }///<summary>fxl_ntd_jg</summary>

        /// <summary>fxl_nlz_v</summary>
        [DataMember]
        public string LevelNlzValue { get { return _fxl_nlz_v; } set { _fxl_nlz_v = value; } }///<summary>fxl_nlz_v</summary>

        /// <summary>fxl_nlz_h</summary>
        [DataMember]
        public string LevelNlzHigh { get { return _fxl_nlz_h; } set { _fxl_nlz_h = value; } }///<summary>fxl_nlz_h</summary>

        /// <summary>fxl_nlz_l</summary>
        [DataMember]
        public string LevelNlzLow { get { return _fxl_nlz_l; } set { _fxl_nlz_l = value; } }///<summary>fxl_nlz_l</summary>

        /// <summary>fxl_nlz_jg</summary>
        [DataMember]
        public string LevelNlzResult { get { return _fxl_nlz_jg; } set { _fxl_nlz_jg = value; } }///<summary>fxl_nlz_jg</summary>

        /// <summary>cqzd_yy</summary>
        [DataMember]
        public string CertYear { get { return _cqzd_yy; } set { _cqzd_yy = value; } }///<summary>cqzd_yy</summary>

        /// <summary>cqzd_zdfs</summary>
        [DataMember]
        public string CertMethod { get { return _cqzd_zdfs; } set { _cqzd_zdfs = value; } }///<summary>cqzd_zdfs</summary>

        /// <summary>xz</summary>
        [DataMember]
        public string Category { get { return _xz; } set { _xz = value; } }///<summary>xz</summary>

        /// <summary>xdlx</summary>
        [DataMember]
        public string OrderType { get { return _xdlx; } set { _xdlx = value; } }///<summary>xdlx</summary>

        /// <summary>rstzs</summary>
        [DataMember]
        public string ResultCount { get { return _rstzs; } set { _rstzs = value; } }///<summary>rstzs</summary>

        /// <summary>xbs</summary>
        [DataMember]
        public string Notes { get { return _xbs; } set { _xbs = value; } }///<summary>xbs</summary>

        /// <summary>rsthx</summary>
        [DataMember]
        public string ResultSummary { get { return _rsthx; } set { _rsthx = value; } }///<summary>rsthx</summary>

        /// <summary>scjg</summary>
        [DataMember]
        public string ProductionResult { get { return _scjg; } set { _scjg = value; } }///<summary>scjg</summary>

        /// <summary>lcjy</summary>
        [DataMember]
        public string ProcessFeedback { get { return _lcjy; } set { _lcjy = value; } }///<summary>lcjy</summary>

        /// <summary>jcyy</summary>
        [DataMember]
        public string InspectionReason { get { return _jcyy; } set { _jcyy = value; } }///<summary>jcyy</summary>

        /// <summary>jcyyid</summary>
        [DataMember]
        public string InspectionReasonId { get { return _jcyyid; } set { _jcyyid = value; } }///<summary>jcyyid</summary>

        /// <summary>jcry</summary>
        [DataMember]
        public string Inspector { get { return _jcry; } set { _jcry = value; } }///<summary>jcry</summary>

        /// <summary>jcryid</summary>
        [DataMember]
        public string jcryid { get { return _jcryid; } set { _jcryid = value; } }///<summary>jcryid</summary>

        /// <summary>shry</summary>
        [DataMember]
        public string Reviewer { get { return _shry; } set { _shry = value; } }///<summary>shry</summary>

        /// <summary>shryid</summary>
        [DataMember]
        public string shryid { get { return _shryid; } set { _shryid = value; } }///<summary>shryid</summary>

        /// <summary>bgrq</summary>
        [DataMember]
        public DateTime ReportDate { get { return _bgrq; } set { _bgrq = value; } }///<summary>bgrq</summary>

        /// <summary>yyrq</summary>
        [DataMember]
        public DateTime ApplyDate { get { return _yyrq; } set { _yyrq = value; } }///<summary>yyrq</summary>

        /// <summary>yyrq_xqi</summary>
        [DataMember]
        public byte ApplyWeek { get { return _yyrq_xqi; } set { _yyrq_xqi = value; } }///<summary>yyrq_xqi</summary>

        /// <summary>yyrq_sd</summary>
        [DataMember]
        public string ApplyPeriod { get { return _yyrq_sd; } set { _yyrq_sd = value; } }///<summary>yyrq_sd</summary>

        /// <summary>单位ID</summary>
        [DataMember]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }///<summary>单位ID</summary>

        /// <summary>zt</summary>
        [DataMember]
        public byte State { get { return _zt; } set { _zt = value; } }///<summary>zt</summary>

        /// <summary>更新日期</summary>
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }///<summary>更新日期</summary>
    }
}
