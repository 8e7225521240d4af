/*
 * Carries one plan row between the data layer and its callers as a serializable data contract,
 * with one private field and one public property per column and the column name in each summary.
 * The class holds no behaviour of its own. Its only logic is the field initializers, which on
 * construction with new give strings String.Empty, the flag false, and numbers and dates the
 * shared eroDefaultValue defaults. The completion and review members are set one at a time, and
 * nothing here keeps them in step: Completed, zlwc_state, CompletedTime, ReviewTime, Review,
 * Reviewer, ReviewerId and CompletionNote.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using eroSQLHelper = eroStandComm.SqlHelper;
using eroDefaultValue = eroStandComm.DefaultValue;

namespace Database
{
    /// <summary>
    /// Serialization is opt-in: only DataMember properties are written, each under its property
    /// name. PlanId and title therefore travel under those exact spellings, and a rename breaks the
    /// contract with stored or remote data.
    /// </summary>
    [DataContract()]
    public class QualityPlan
    {
        #region - 定义数据项 -

        #region 数据库字段

        /// <summary>
        /// A serializer of this contract creates the object without running initializers. Any
        /// string absent from the payload comes back null instead of String.Empty, and this applies
        /// to every field in the class.
        /// </summary>
        private string _yhid = String.Empty;
        /// <summary>
        /// yhid
        /// </summary>
        [DataMember()]
        public string UserId
        {
            get { return _yhid; }
            // Setters store the value exactly as given, including null or whitespace, with no
            // trimming or length check.
            set { _yhid = value; }
        }

        /// <summary>
        /// PlanId and UserId are plain strings; nothing here requires a plan to have an id before
        /// it is saved or sent.
        /// </summary>
        private string _jhid = String.Empty;
        /// <summary>
        /// jhid
        /// </summary>
        [DataMember()]
        public string PlanId
        {
            get { return _jhid; }
            set { _jhid = value; }
        }

        /// <summary>
        /// OrderId and TargetId are plain strings with no format check, so "007" and "7" count as
        /// different values.
        /// </summary>
        private string _ycfid = String.Empty;
        /// <summary>
        /// ycfid
        /// </summary>
        [DataMember()]
        public string OrderId
        {
            get { return _ycfid; }
            set { _ycfid = value; }
        }

        private string _mbid = String.Empty;
        /// <summary>
        /// mbid
        /// </summary>
        [DataMember()]
        public string TargetId
        {
            get { return _mbid; }
            set { _mbid = value; }
        }

        /// <summary>
        /// PlanDate keeps the full DateTime, including time of day and Kind, so code that groups
        /// plans by day has to drop the time itself.
        /// </summary>
        private DateTime _jhrq = eroDefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// jhrq
        /// </summary>
        [DataMember()]
        public DateTime PlanDate
        {
            get { return _jhrq; }
            set { _jhrq = value; }
        }

        /// <summary>
        /// title keeps its column name as both its property name and its serialized member name.
        /// </summary>
        private string _title = String.Empty;
        /// <summary>
        /// title
        /// </summary>
        [DataMember()]
        public string title
        {
            get { return _title; }
            set { _title = value; }
        }

        private string _zjjpd = String.Empty;
        /// <summary>
        /// zjjpd
        /// </summary>
        [DataMember()]
        public string InspectionJudgement
        {
            get { return _zjjpd; }
            set { _zjjpd = value; }
        }

        private string _zlmd = String.Empty;
        /// <summary>
        /// zlmd
        /// </summary>
        [DataMember()]
        public string QualityGoal
        {
            get { return _zlmd; }
            set { _zlmd = value; }
        }

        private string _zlbw = String.Empty;
        /// <summary>
        /// zlbw
        /// </summary>
        [DataMember()]
        public string QualityArea
        {
            get { return _zlbw; }
            set { _zlbw = value; }
        }

        private string _zysx = String.Empty;
        /// <summary>
        /// zysx
        /// </summary>
        [DataMember()]
        public string Precautions
        {
            get { return _zysx; }
            set { _zysx = value; }
        }

        private string _kfzllb = String.Empty;
        /// <summary>
        /// kfzllb
        /// </summary>
        [DataMember()]
        public string ControlCategory
        {
            get { return _kfzllb; }
            set { _kfzllb = value; }
        }

        private string _kfzlxm = String.Empty;
        /// <summary>
        /// kfzlxm
        /// </summary>
        [DataMember()]
        public string ControlItem
        {
            get { return _kfzlxm; }
            set { _kfzlxm = value; }
        }

        /// <summary>
        /// MeasureCount is an int seeded from eroDefaultValue.DefaultValueForInt. The setter
        /// accepts negatives and does not compare the count with Frequency, which is free text.
        /// </summary>
        private int _zlcs = eroDefaultValue.DefaultValueForInt;
        /// <summary>
        /// zlcs
        /// </summary>
        [DataMember()]
        public int MeasureCount
        {
            get { return _zlcs; }
            set { _zlcs = value; }
        }

        private string _zlpl = String.Empty;
        /// <summary>
        /// zlpl
        /// </summary>
        [DataMember()]
        public string Frequency
        {
            get { return _zlpl; }
            set { _zlpl = value; }
        }

        private string _zlksid = String.Empty;
        /// <summary>
        /// zlksid
        /// </summary>
        [DataMember()]
        public string DeptId
        {
            get { return _zlksid; }
            set { _zlksid = value; }
        }

        private string _zlksmc = String.Empty;
        /// <summary>
        /// zlksmc
        /// </summary>
        [DataMember()]
        public string DeptName
        {
            get { return _zlksmc; }
            set { _zlksmc = value; }
        }

        private string _zldd = String.Empty;
        /// <summary>
        /// zldd
        /// </summary>
        [DataMember()]
        public string Location
        {
            get { return _zldd; }
            set { _zldd = value; }
        }

        private string _kfys = String.Empty;
        /// <summary>
        /// kfys
        /// </summary>
        [DataMember()]
        public string PrescribingDoctor
        {
            get { return _kfys; }
            set { _kfys = value; }
        }

        private string _kfysid = String.Empty;
        /// <summary>
        /// kfysid
        /// </summary>
        [DataMember()]
        public string kfysid
        {
            get { return _kfysid; }
            set { _kfysid = value; }
        }

        /// <summary>
        /// Completed, zlwc_state and CompletedTime are independent. Setting Completed to true
        /// leaves CompletedTime at the default date unless the caller also sets it, and the text in
        /// zlwc_state is never derived from the flag.
        /// </summary>
        private Boolean _zlwc = false;
        /// <summary>
        /// zlwc
        /// </summary>
        [DataMember()]
        public Boolean Completed
        {
            get { return _zlwc; }
            set { _zlwc = value; }
        }

        private string _zlwc_state = String.Empty;
        /// <summary>
        /// zlwc_state
        /// </summary>
        [DataMember()]
        public string zlwc_state
        {
            get { return _zlwc_state; }
            set { _zlwc_state = value; }
        }

        private DateTime _zlwc_sj = eroDefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// zlwc_sj
        /// </summary>
        [DataMember()]
        public DateTime CompletedTime
        {
            get { return _zlwc_sj; }
            set { _zlwc_sj = value; }
        }

        /// <summary>
        /// ReviewTime may be set while Completed is false. No order between CompletedTime and
        /// ReviewTime is checked, so a review dated before completion is stored as is.
        /// </summary>
        private DateTime _zlwc_kfpdsj = eroDefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// zlwc_kfpdsj
        /// </summary>
        [DataMember()]
        public DateTime ReviewTime
        {
            get { return _zlwc_kfpdsj; }
            set { _zlwc_kfpdsj = value; }
        }

        private string _zlwc_lczd = String.Empty;
        /// <summary>
        /// zlwc_lczd
        /// </summary>
        [DataMember()]
        public string ClinicalDiagnosis
        {
            get { return _zlwc_lczd; }
            set { _zlwc_lczd = value; }
        }

        private string _zlwc_kfpd = String.Empty;
        /// <summary>
        /// zlwc_kfpd
        /// </summary>
        [DataMember()]
        public string Review
        {
            get { return _zlwc_kfpd; }
            set { _zlwc_kfpd = value; }
        }

        private string _zlwc_kfpdys = String.Empty;
        /// <summary>
        /// zlwc_kfpdys
        /// </summary>
        [DataMember()]
        public string Reviewer
        {
            get { return _zlwc_kfpdys; }
            set { _zlwc_kfpdys = value; }
        }

        /// <summary>
        /// Reviewer and ReviewerId are separate strings, and changing one does not update the
        /// other; callers must set both to keep them in agreement.
        /// </summary>
        private string _zlwc_kfpdysid = String.Empty;
        /// <summary>
        /// zlwc_kfpdysid
        /// </summary>
        [DataMember()]
        public string ReviewerId
        {
            get { return _zlwc_kfpdysid; }
            set { _zlwc_kfpdysid = value; }
        }

        private string _zlwc_sm = String.Empty;
        /// <summary>
        /// zlwc_sm
        /// </summary>
        [DataMember()]
        public string CompletionNote
        {
            get { return _zlwc_sm; }
            set { _zlwc_sm = value; }
        }

        private string _dwid = String.Empty;
        /// <summary>
        /// dwid
        /// </summary>
        [DataMember()]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// Status is a Byte, so 0 to 255; the meaning of its values is not defined in this class.
        /// </summary>
        private Byte _zt = eroDefaultValue.DefaultValueForByte;
        /// <summary>
        /// zt
        /// </summary>
        [DataMember()]
        public Byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// last_modified is an ordinary member here: no setter refreshes it, so the caller has to
        /// supply it.
        /// </summary>
        private DateTime _last_modified = eroDefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// last_modified
        /// </summary>
        [DataMember()]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion

        #endregion
    }
}
