/*
 * Describes one course as a data contract: identity, cover, name, description, categories,
 * creator, owning unit, and a stored chapter count. The count is a plain int set by whoever fills
 * the object. Nothing here derives it from CourseChapter objects with the same CourseId, so the
 * two can disagree. Property names serve C# code only; the DataMember names are what goes on the
 * wire.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// When no Order is set, DataContractSerializer writes members in alphabetical order of their
    /// wire names. The XML order therefore follows names like cjdwid and cjr rather than the
    /// declaration order below.
    /// </summary>
    [DataContractAttribute(Name = "sj_yfxx_kc", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class CourseRecord
    {
        #region Constructure
        public CourseRecord() { }
        #endregion

        #region Public Properties

        [DataMember(Name = "yhid")]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember(Name = "kcid")]
        public string CourseId { get { return _kcid; } set { _kcid = value; } }
        [DataMember(Name = "kcfm")]
        public string CourseCover { get { return _kcfm; } set { _kcfm = value; } }
        [DataMember(Name = "kcmc")]
        public string CourseName { get { return _kcmc; } set { _kcmc = value; } }
        [DataMember(Name = "kczj")]
        public int CourseChapterCount { get { return _kczj; } set { _kczj = value; } }
        [DataMember(Name = "kcsm")]
        public string CourseDescription { get { return _kcsm; } set { _kcsm = value; } }
        [DataMember(Name = "rqfl")]
        public string ContentCategory { get { return _rqfl; } set { _rqfl = value; } }
        [DataMember(Name = "kflx")]
        public string OpenType { get { return _kflx; } set { _kflx = value; } }
        [DataMember(Name = "kcfl")]
        public string CourseCategory { get { return _kcfl; } set { _kcfl = value; } }
        [DataMember(Name = "cjrq")]
        public DateTime CreatedDate { get { return _cjrq; } set { _cjrq = value; } }
        [DataMember(Name = "cjr")]
        public string CreatorName { get { return _cjr; } set { _cjr = value; } }
        /// <summary>
        /// cjrid has no Name, so its short property name is also its wire name, and renaming it
        /// changes the format.
        /// </summary>
        [DataMember]
        public string cjrid { get { return _cjrid; } set { _cjrid = value; } }
        [DataMember(Name = "cjdwid")]
        public string CreatorUnitId { get { return _cjdwid; } set { _cjdwid = value; } }
        [DataMember(Name = "cjdwmc")]
        public string CreatorUnitName { get { return _cjdwmc; } set { _cjdwmc = value; } }
        [DataMember(Name = "dwid")]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        [DataMember(Name = "zt")]
        public byte Status { get { return _zt; } set { _zt = value; } }
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
        #endregion

        #region Private Properties
        private string _yhid = string.Empty;
        private string _kcid = string.Empty;
        private string _kcfm = string.Empty;
        private string _kcmc = string.Empty;
        private int _kczj = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _kcsm = string.Empty;
        private string _rqfl = string.Empty;
        private string _kflx = string.Empty;
        private string _kcfl = string.Empty;
        /// <summary>
        /// CreatedDate and last_modified start at the shared null-date constant only when built
        /// through the constructor. When a serializer creates the object and the member is absent,
        /// they hold DateTime.MinValue instead, so the two creation paths can leave different unset
        /// values.
        /// </summary>
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjr = string.Empty;
        private string _cjrid = string.Empty;
        private string _cjdwid = string.Empty;
        private string _cjdwmc = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        #endregion
    }
}
