/*
 * Holds one quality-check entry as a serializable set of values, one private field per
 * [DataMember] property, with pass-through accessors. It carries the same log-header and trailing
 * UnitId, StateCode and last_modified members as HandoverRecord, copied rather than inherited.
 * Event, plan and abnormal-form identifiers sit beside the check's date, item, department, checker
 * and recorder fields. No member validates or derives another.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 数据实体类 QualityRecordEntry
    /// </summary>
    [DataContract]
    public class QualityRecordEntry
    {
        /// <summary>
        /// Strings start empty, not null, but the setters store whatever they receive, including
        /// null.
        /// </summary>
        private string _rzid = string.Empty;

        private string _czyid = string.Empty;

        private string _czyxm = string.Empty;

        /// <summary>
        /// Both this date and _zlrq start at DefaultValue.DefaultValueForNullDate, because DateTime
        /// has no null. Compare against that member to tell whether a caller ever set the date.
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;

        private string _status = string.Empty;

        private string _rzbz = string.Empty;

        private string _yhid = string.Empty;

        private string _sjid = string.Empty;

        private string _jhid = string.Empty;

        private string _ycfid = string.Empty;

        private DateTime _zlrq = DefaultValue.DefaultValueForNullDate;

        private string _zlxm_id = string.Empty;

        private string _zlxm_mc = string.Empty;

        private string _zllr = string.Empty;

        private string _brqk = string.Empty;

        private string _zlksid = string.Empty;

        private string _zlksmc = string.Empty;

        private string _zlr = string.Empty;

        private string _zlrid = string.Empty;

        /// <summary>
        /// The bool and the string _zl_state are stored separately. Setting IsQualified does not
        /// change zl_state, and the reverse is also true.
        /// </summary>
        private bool _zl = false;

        private string _zl_state = string.Empty;

        private string _jlr = string.Empty;

        private string _jlrid = string.Empty;

        private string _dwid = string.Empty;

        private string _bzsm = string.Empty;

        private byte _zt = DefaultValue.DefaultValueForByte;

        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        ///构造函数
        /// </summary>
        public QualityRecordEntry()
        {
        }

        /// <summary>
        /// Serialized names are the property names, written in ordinal order when no Order is
        /// given. Here last_modified, status and zl_state therefore come after all capitalized
        /// members. Adding or renaming a property shifts that order, and an order-sensitive reader
        /// then skips misplaced elements.
        /// </summary>
        [DataMember]
        public string LogId
        {
            get
            {
                return _rzid;
            }
            set { _rzid = value; }
        }

        /// <summary>
        /// Deserialization through DataContractSerializer bypasses the constructor and
        /// initializers, so a missing string member arrives as null rather than string.Empty.
        /// </summary>
        [DataMember]
        public string OperatorId
        {
            get
            {
                return _czyid;
            }
            set { _czyid = value; }
        }

        [DataMember]
        public string OperatorName
        {
            get
            {
                return _czyxm;
            }
            set { _czyxm = value; }
        }

        [DataMember]
        public DateTime LogDate
        {
            get
            {
                return _rq;
            }
            set { _rq = value; }
        }

        [DataMember]
        public string status
        {
            get
            {
                return _status;
            }
            set { _status = value; }
        }

        [DataMember]
        public string LogRemark
        {
            get
            {
                return _rzbz;
            }
            set { _rzbz = value; }
        }

        [DataMember]
        public string UserId
        {
            get
            {
                return _yhid;
            }
            set { _yhid = value; }
        }

        [DataMember]
        public string EventId
        {
            get
            {
                return _sjid;
            }
            set { _sjid = value; }
        }

        [DataMember]
        public string PlanId
        {
            get
            {
                return _jhid;
            }
            set { _jhid = value; }
        }

        [DataMember]
        public string AbnormalFormId
        {
            get
            {
                return _ycfid;
            }
            set { _ycfid = value; }
        }

        [DataMember]
        public DateTime QualityCheckDate
        {
            get
            {
                return _zlrq;
            }
            set { _zlrq = value; }
        }

        /// <summary>
        /// QualityItemId and QualityItemName are independent values. Nothing here looks one up from
        /// the other or keeps them matched.
        /// </summary>
        [DataMember]
        public string QualityItemId
        {
            get
            {
                return _zlxm_id;
            }
            set { _zlxm_id = value; }
        }

        [DataMember]
        public string QualityItemName
        {
            get
            {
                return _zlxm_mc;
            }
            set { _zlxm_mc = value; }
        }

        [DataMember]
        public string QualityRecorder
        {
            get
            {
                return _zllr;
            }
            set { _zllr = value; }
        }

        [DataMember]
        public string PatientCondition
        {
            get
            {
                return _brqk;
            }
            set { _brqk = value; }
        }

        [DataMember]
        public string QualityDeptId
        {
            get
            {
                return _zlksid;
            }
            set { _zlksid = value; }
        }

        [DataMember]
        public string QualityDeptName
        {
            get
            {
                return _zlksmc;
            }
            set { _zlksmc = value; }
        }

        [DataMember]
        public string QualityChecker
        {
            get
            {
                return _zlr;
            }
            set { _zlr = value; }
        }

        /// <summary>
        /// The checker's name and id are stored separately, like RecordedBy and RecordedById, with
        /// no check that they refer to the same person.
        /// </summary>
        [DataMember]
        public string QualityCheckerId
        {
            get
            {
                return _zlrid;
            }
            set { _zlrid = value; }
        }

        [DataMember]
        public bool IsQualified
        {
            get
            {
                return _zl;
            }
            set { _zl = value; }
        }

        [DataMember]
        public string zl_state
        {
            get
            {
                return _zl_state;
            }
            set { _zl_state = value; }
        }

        [DataMember]
        public string RecordedBy
        {
            get
            {
                return _jlr;
            }
            set { _jlr = value; }
        }

        [DataMember]
        public string RecordedById
        {
            get
            {
                return _jlrid;
            }
            set { _jlrid = value; }
        }

        [DataMember]
        public string UnitId
        {
            get
            {
                return _dwid;
            }
            set { _dwid = value; }
        }

        [DataMember]
        public string Remark
        {
            get
            {
                return _bzsm;
            }
            set { _bzsm = value; }
        }

        /// <summary>
        /// The byte range 0 to 255 bounds this code. A cast such as (byte)300 in an unchecked
        /// context yields 44, because 300 minus 256 is 44.
        /// </summary>
        [DataMember]
        public byte StateCode
        {
            get
            {
                return _zt;
            }
            set { _zt = value; }
        }

        /// <summary>
        /// Plain storage: it is not refreshed when other properties change.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            set { _last_modified = value; }
        }
    }
}
