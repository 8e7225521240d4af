/*
 * Holds one task record: module, year, name, start and end times, total and completed counts, a
 * batch flag with an administrative level, and the person and unit that created it. The class is a
 * set of pass-through properties over private fields, so counts, dates and level are never
 * reconciled here. For example, a TaskTotal of 10 and a CompletedTotal of 12 are both stored as
 * given. dm_xtgl_lasc_rws_mx carries the same TaskId property together with RegionId and its own
 * int counts.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    // 类名： dm_xtgl_lasc_rws 实体类(属性说明自动提取数据库字段的描述信息）
    //，虽然与eroERP类结构相同，但是为了解除DLL之间相互引用，重新定义了该类。
    [DataContract]
    public class dm_xtgl_lasc_rws
    {

        #region Model
        private string _yhid = string.Empty;
        private string _rwid = string.Empty;
        private string _mkid = string.Empty;
        /// <summary>
        /// _nf backs Year as an int, with no range check applied.
        /// </summary>
        private int _nf = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _rwmc = string.Empty;
        /// <summary>
        /// _rw_kssj and _rw_jssj back TaskStartTime and TaskEndTime. Both start at the shared
        /// null-date default, and nothing checks that the start falls before the end.
        /// </summary>
        private DateTime _rw_kssj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _rw_jssj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _rwzs and _wczs back TaskTotal and CompletedTotal as long, while dm_xtgl_lasc_rws_mx
        /// uses int for its counts. Copying a total above int.MaxValue into one of those ints needs
        /// an explicit cast, and the value would not fit.
        /// </summary>
        private long _rwzs = eroStandComm.DefaultValue.DefaultValueForInt64;
        private bool _rw_pqrw = false;
        /// <summary>
        /// _rw_pq_xzjb backs BatchLevel as a byte, so any value from 0 to 255 is accepted. It is
        /// stored apart from BatchLevelName, so the number and the name can disagree.
        /// </summary>
        private byte _rw_pq_xzjb = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _rw_pq_xzjbmc = string.Empty;
        private long _wczs = eroStandComm.DefaultValue.DefaultValueForInt64;
        /// <summary>
        /// _rw_zdrq backs TaskCreatedDate, which is distinct from last_modified; both are set only
        /// by callers.
        /// </summary>
        private DateTime _rw_zdrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _rw_zddwid backs CreatorUnitId, separate from _dwid behind UnitId, so a record can name
        /// a creating unit that differs from its UnitId.
        /// </summary>
        private string _rw_zddwid = string.Empty;
        private string _rw_zddwmc = string.Empty;
        private string _rw_zdr = string.Empty;
        private string _rw_zdrid = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        /// <summary>
        /// 任务id
        /// </summary>
        [DataMember]
        public string TaskId
        {
            set { _rwid = value; }
            get { return _rwid; }
        }
        /// <summary>
        /// 模块id
        /// </summary>
        [DataMember]
        public string ModuleId
        {
            set { _mkid = value; }
            get { return _mkid; }
        }
        /// <summary>
        /// 年份
        /// </summary>
        [DataMember]
        public int Year
        {
            set { _nf = value; }
            get { return _nf; }
        }
        /// <summary>
        /// 任务名称
        /// </summary>
        [DataMember]
        public string TaskName
        {
            set { _rwmc = value; }
            get { return _rwmc; }
        }
        /// <summary>
        /// 任务开始时间
        /// </summary>
        [DataMember]
        public DateTime TaskStartTime
        {
            set { _rw_kssj = value; }
            get { return _rw_kssj; }
        }
        /// <summary>
        /// 任务结束时间
        /// </summary>
        [DataMember]
        public DateTime TaskEndTime
        {
            set { _rw_jssj = value; }
            get { return _rw_jssj; }
        }
        /// <summary>
        /// 任务总数
        /// </summary>
        [DataMember]
        public long TaskTotal
        {
            set { _rwzs = value; }
            get { return _rwzs; }
        }
        /// <summary>
        /// 是否区域任务
        /// </summary>
        [DataMember]
        public bool IsBatchTask
        {
            // IsBatchTask is stored independently; BatchLevel and BatchLevelName keep their values
            // when it is false.
            set { _rw_pqrw = value; }
            get { return _rw_pqrw; }
        }
        /// <summary>
        /// 行政级别，1市，2县，3镇，4村
        /// </summary>
        [DataMember]
        public byte BatchLevel
        {
            set { _rw_pq_xzjb = value; }
            get { return _rw_pq_xzjb; }
        }
        /// <summary>
        /// 行政级别名称
        /// </summary>
        [DataMember]
        public string BatchLevelName
        {
            set { _rw_pq_xzjbmc = value; }
            get { return _rw_pq_xzjbmc; }
        }
        /// <summary>
        /// 完成总数
        /// </summary>
        [DataMember]
        public long CompletedTotal
        {
            set { _wczs = value; }
            get { return _wczs; }
        }
        /// <summary>
        /// 制定日期
        /// </summary>
        [DataMember]
        public DateTime TaskCreatedDate
        {
            set { _rw_zdrq = value; }
            get { return _rw_zdrq; }
        }
        /// <summary>
        /// 制定单位id
        /// </summary>
        [DataMember]
        public string CreatorUnitId
        {
            set { _rw_zddwid = value; }
            get { return _rw_zddwid; }
        }
        /// <summary>
        /// 制定单位名称
        /// </summary>
        [DataMember]
        public string CreatorUnitName
        {
            set { _rw_zddwmc = value; }
            get { return _rw_zddwmc; }
        }
        /// <summary>
        /// 制定人
        /// </summary>
        [DataMember]
        public string Creator
        {
            set { _rw_zdr = value; }
            get { return _rw_zdr; }
        }
        /// <summary>
        /// 制定人id
        /// </summary>
        [DataMember]
        public string rw_zdrid
        {
            // rw_zdrid keeps its raw property name, which is also its member name in the
            // serialized form, unlike Creator beside it.
            set { _rw_zdrid = value; }
            get { return _rw_zdrid; }
        }
        /// <summary>
        /// 发送单位id
        /// </summary>
        [DataMember]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// 状态，0表示正常，其他为删除
        /// </summary>
        [DataMember]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// 服务器更新时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model

    }
}
