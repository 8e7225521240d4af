/*
 * Holds one per-region line of a task: TaskId, RegionId, a task count and a completed count, plus
 * owner, status and update time. The counts are int and can be set to any value, negatives
 * included. Nothing compares CompletedCount with TaskCount.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    // 类名： dm_xtgl_lasc_rws_mx 实体类(属性说明自动提取数据库字段的描述信息）
    //，虽然与eroERP类结构相同，但是为了解除DLL之间相互引用，重新定义了该类。
    [DataContract]
    public class dm_xtgl_lasc_rws_mx
    {

        #region Model
        private string _yhid = string.Empty;
        private string _rwid = string.Empty;
        /// <summary>
        /// _dqid backs RegionId. Nothing here keeps one line per TaskId and RegionId pair, so
        /// duplicates can exist in memory.
        /// </summary>
        private string _dqid = string.Empty;
        /// <summary>
        /// _rws and _wcs start at the shared DefaultValueForInt for instances built with new; a
        /// deserialized object lacking these members holds 0.
        /// </summary>
        private int _rws = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _wcs = eroStandComm.DefaultValue.DefaultValueForInt;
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
            // TaskId is a plain string, and no link to a dm_xtgl_lasc_rws record is enforced here.
            set { _rwid = value; }
            get { return _rwid; }
        }
        /// <summary>
        /// 地区id
        /// </summary>
        [DataMember]
        public string RegionId
        {
            set { _dqid = value; }
            get { return _dqid; }
        }
        /// <summary>
        /// 任务数
        /// </summary>
        [DataMember]
        public int TaskCount
        {
            set { _rws = value; }
            get { return _rws; }
        }
        /// <summary>
        /// 完成数
        /// </summary>
        [DataMember]
        public int CompletedCount
        {
            set { _wcs = value; }
            get { return _wcs; }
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
