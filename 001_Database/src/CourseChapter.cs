/*
 * Carries one course chapter as a data contract. It links to its course only through the string
 * CourseId and to its owner through UserId, and holds no object references to the other types.
 * Properties pass straight through to fields named after the wire names, which start as empty
 * strings or eroStandComm.DefaultValue constants. Those initializers run only when code calls the
 * constructor. Data contract serializers create instances without running it, so a member missing
 * from incoming data is left as the CLR default (null, 0 or DateTime.MinValue).
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    [DataContractAttribute(Name = "sj_yfxx_kczj", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class CourseChapter
    {
        #region Constructure
        public CourseChapter() { }
        #endregion

        #region Public Properties

        [DataMember(Name = "yhid")]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember(Name = "zjid")]
        public string ChapterId { get { return _zjid; } set { _zjid = value; } }
        [DataMember(Name = "kcid")]
        public string CourseId { get { return _kcid; } set { _kcid = value; } }
        [DataMember(Name = "xh")]
        public int SortOrder { get { return _xh; } set { _xh = value; } }
        [DataMember(Name = "zjfm")]
        public string ChapterCover { get { return _zjfm; } set { _zjfm = value; } }
        [DataMember(Name = "zjmc")]
        public string ChapterName { get { return _zjmc; } set { _zjmc = value; } }
        [DataMember(Name = "zjsm")]
        public string ChapterDescription { get { return _zjsm; } set { _zjsm = value; } }
        [DataMember(Name = "rqfl")]
        public string ContentCategory { get { return _rqfl; } set { _rqfl = value; } }
        [DataMember(Name = "tag")]
        public string Tag { get { return _tag; } set { _tag = value; } }
        /// <summary>
        /// Members declared without a Name, here keyWord, flsd_begin, flsd_end and last_modified,
        /// go on the wire under the property name itself, so renaming these properties changes the
        /// format.
        /// </summary>
        [DataMember]
        public string keyWord { get { return _keyWord; } set { _keyWord = value; } }
        /// <summary>
        /// flsd_begin and flsd_end are stored exactly as given, and nothing in this class requires
        /// the first to be no greater than the second.
        /// </summary>
        [DataMember]
        public int flsd_begin { get { return _flsd_begin; } set { _flsd_begin = value; } }
        [DataMember]
        public int flsd_end { get { return _flsd_end; } set { _flsd_end = value; } }
        [DataMember(Name = "zjr")]
        public string AuthorName { get { return _zjr; } set { _zjr = value; } }
        [DataMember(Name = "zjrid")]
        public string AuthorId { get { return _zjrid; } set { _zjrid = value; } }
        [DataMember(Name = "lrjj")]
        public string EntryIntro { get { return _lrjj; } set { _lrjj = value; } }
        /// <summary>
        /// ViewCount is a long with an Int64 default, unlike the int SortOrder, so counts beyond
        /// the int range still fit.
        /// </summary>
        [DataMember(Name = "gkrc")]
        public long ViewCount { get { return _gkrc; } set { _gkrc = value; } }
        [DataMember(Name = "dwid")]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        [DataMember(Name = "zt")]
        public byte Status { get { return _zt; } set { _zt = value; } }
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
        #endregion

        #region Private Properties
        private string _yhid = string.Empty;
        private string _zjid = string.Empty;
        private string _kcid = string.Empty;
        private int _xh = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _zjfm = string.Empty;
        private string _zjmc = string.Empty;
        private string _zjsm = string.Empty;
        private string _rqfl = string.Empty;
        private string _tag = string.Empty;
        private string _keyWord = string.Empty;
        private int _flsd_begin = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _flsd_end = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _zjr = string.Empty;
        private string _zjrid = string.Empty;
        private string _lrjj = string.Empty;
        private long _gkrc = eroStandComm.DefaultValue.DefaultValueForInt64;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        #endregion
    }
}
