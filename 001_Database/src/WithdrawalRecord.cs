/*
 * Holds one record's data as a data-contract object, with each private field exposed through a
 * [DataMember] property that returns or stores the field unchanged. The members fall into groups:
 * event and dispatch details, and a withdrawal block (reason, date, unit, operator, address,
 * history). There are also creation, update and production audit members, machine ids, and two
 * parallel address groups, Address* and WithdrawAddr*. Fields start at string.Empty, false, or the
 * eroStandComm.DefaultValue constants. No member validates values or keeps related members
 * consistent, so callers must set each related member themselves.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With [DataContract], only [DataMember] members are serialized. Every property here carries
    /// the attribute, and the property names are the serialized names.
    /// </summary>
    [DataContract]
    public class WithdrawalRecord
    {
        //属性
        private string _ycfid = string.Empty;
        /// <summary>
        /// Strings start empty rather than null, but the setters accept null, so an empty value is
        /// guaranteed only until the first assignment.
        /// </summary>
        private string _sjmc = string.Empty;
        /// <summary>
        /// Every DateTime field starts at eroStandComm.DefaultValue.DefaultValueForNullDate. To
        /// tell an unset date from a real one, compare it with that constant.
        /// </summary>
        private DateTime _sjsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private bool _dfp = false;
        private bool _dfs = false;
        /// <summary>
        /// CurrentLevel and Status are bytes that start at DefaultValueForByte and can hold only 0
        /// to 255.
        /// </summary>
        private byte _dqjb = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _fsyyid = string.Empty;
        private string _fsyymc = string.Empty;
        private string _fsys = string.Empty;
        private DateTime _fprq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _aprq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The withdrawal fields are plain storage. Setting IsWithdrawn does not fill WithdrawDate,
        /// the reason, or the withdrawal address, unit or operator.
        /// </summary>
        private bool _zc = false;
        private DateTime _zcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _zcyy = string.Empty;
        private string _zc_xydz_dqid = string.Empty;
        private string _zc_xydz_dqfhmc = string.Empty;
        private string _zc_xydz_mx = string.Empty;
        private string _zc_dwid = string.Empty;
        private string _zc_dwmc = string.Empty;
        private string _zc_czyid = string.Empty;
        private string _zc_czyxm = string.Empty;
        private string _zc_lsjl = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        /// <summary>
        /// _bbh backs Version and is a DateTime, so Version compares as a timestamp, not as a
        /// counter.
        /// </summary>
        private DateTime _bbh = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        private DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _gxczyxm = string.Empty;
        private DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        private string _cjjqid = string.Empty;
        private string _jqid = string.Empty;
        /// <summary>
        /// The _xydz_ fields and the _zc_xydz_ fields form two parallel address groups: region id,
        /// district id, district name and detail. The _zc_xydz_xzdqid field declared further down
        /// belongs to the second group. The two groups are stored separately and never copied into
        /// each other.
        /// </summary>
        private string _xydz_xzdqid = string.Empty;
        private string _xydz_dqid = string.Empty;
        private string _xydz_dqfhmc = string.Empty;
        private string _xydz_mx = string.Empty;
        private string _zc_xydz_xzdqid = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private bool _tb_ysc = false;

        /// <summary>
        /// The empty constructor relies wholly on the field initializers.
        /// </summary>
        public WithdrawalRecord() { }
     
        /// <summary>
        /// RecordId is a plain string with no format or uniqueness check here.
        /// </summary>
        [DataMember]
        public string RecordId
        {
            get
            {
                return _ycfid;
            }
            set
            {
                _ycfid = value;
            }
        }

        [DataMember]
        public string EventName
        {
            get
            {
                return _sjmc;
            }
            set
            {
                _sjmc = value;
            }
        }

        [DataMember]
        public DateTime EventTime
        {
            get
            {
                return _sjsj;
            }
            set
            {
                _sjsj = value;
            }
        }

        /// <summary>
        /// IsPending and IsPendingSend are independent flags. Both start false, and setting one
        /// never clears the other.
        /// </summary>
        [DataMember]
        public bool IsPending
        {
            get
            {
                return _dfp;
            }
            set
            {
                _dfp = value;
            }
        }

        [DataMember]
        public bool IsPendingSend
        {
            get
            {
                return _dfs;
            }
            set
            {
                _dfs = value;
            }
        }

        [DataMember]
        public byte CurrentLevel
        {
            get
            {
                return _dqjb;
            }
            set
            {
                _dqjb = value;
            }
        }

        [DataMember]
        public string IssuingOrgId
        {
            get
            {
                return _fsyyid;
            }
            set
            {
                _fsyyid = value;
            }
        }

        [DataMember]
        public string IssuingOrgName
        {
            get
            {
                return _fsyymc;
            }
            set
            {
                _fsyymc = value;
            }
        }

        [DataMember]
        public string IssuingSystem
        {
            get
            {
                return _fsys;
            }
            set
            {
                _fsys = value;
            }
        }

        /// <summary>
        /// DispatchDate and ApprovalDate are separate dates with no ordering check, so ApprovalDate
        /// may be earlier than DispatchDate.
        /// </summary>
        [DataMember]
        public DateTime DispatchDate
        {
            get
            {
                return _fprq;
            }
            set
            {
                _fprq = value;
            }
        }

        [DataMember]
        public DateTime ApprovalDate
        {
            get
            {
                return _aprq;
            }
            set
            {
                _aprq = value;
            }
        }

        /// <summary>
        /// IsWithdrawn is a plain flag. Clearing it leaves WithdrawDate, WithdrawReason and the
        /// other withdrawal members as they were.
        /// </summary>
        [DataMember]
        public bool IsWithdrawn
        {
            get
            {
                return _zc;
            }
            set
            {
                _zc = value;
            }
        }

        [DataMember]
        public DateTime WithdrawDate
        {
            get
            {
                return _zcrq;
            }
            set
            {
                _zcrq = value;
            }
        }

        [DataMember]
        public string WithdrawReason
        {
            get
            {
                return _zcyy;
            }
            set
            {
                _zcyy = value;
            }
        }

        [DataMember]
        public string WithdrawAddrDistrictId
        {
            get
            {
                return _zc_xydz_dqid;
            }
            set
            {
                _zc_xydz_dqid = value;
            }
        }

        [DataMember]
        public string WithdrawAddrDistrictName
        {
            get
            {
                return _zc_xydz_dqfhmc;
            }
            set
            {
                _zc_xydz_dqfhmc = value;
            }
        }

        [DataMember]
        public string WithdrawAddrDetail
        {
            get
            {
                return _zc_xydz_mx;
            }
            set
            {
                _zc_xydz_mx = value;
            }
        }

        /// <summary>
        /// zc_dwid keeps its lower-case name as the serialized member name. It is stored apart from
        /// WithdrawUnitName, so the id and the name may disagree.
        /// </summary>
        [DataMember]
        public string zc_dwid
        {
            get
            {
                return _zc_dwid;
            }
            set
            {
                _zc_dwid = value;
            }
        }

        [DataMember]
        public string WithdrawUnitName
        {
            get
            {
                return _zc_dwmc;
            }
            set
            {
                _zc_dwmc = value;
            }
        }

        [DataMember]
        public string WithdrawOperatorId
        {
            get
            {
                return _zc_czyid;
            }
            set
            {
                _zc_czyid = value;
            }
        }

        [DataMember]
        public string WithdrawOperatorName
        {
            get
            {
                return _zc_czyxm;
            }
            set
            {
                _zc_czyxm = value;
            }
        }

        /// <summary>
        /// WithdrawHistory is a single string, and nothing here appends to it. Each assignment
        /// replaces the whole value.
        /// </summary>
        [DataMember]
        public string WithdrawHistory
        {
            get
            {
                return _zc_lsjl;
            }
            set
            {
                _zc_lsjl = value;
            }
        }

        /// <summary>
        /// Status accepts any byte value, with no enum or range check.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get
            {
                return _zt;
            }
            set
            {
                _zt = value;
            }
        }

        /// <summary>
        /// UnitId is separate from zc_dwid, so the withdrawal unit and this unit are held in
        /// different fields.
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get
            {
                return _dwid;
            }
            set
            {
                _dwid = value;
            }
        }

        [DataMember]
        public DateTime Version
        {
            get
            {
                return _bbh;
            }
            set
            {
                _bbh = value;
            }
        }

        /// <summary>
        /// The creation, update and production audit members are set only by callers. No setter
        /// stamps a date or an operator automatically.
        /// </summary>
        [DataMember]
        public DateTime CreatedDate
        {
            get
            {
                return _cjrq;
            }
            set
            {
                _cjrq = value;
            }
        }

        [DataMember]
        public string CreatorId
        {
            get
            {
                return _cjczyid;
            }
            set
            {
                _cjczyid = value;
            }
        }

        [DataMember]
        public string CreatorName
        {
            get
            {
                return _cjczyxm;
            }
            set
            {
                _cjczyxm = value;
            }
        }

        /// <summary>
        /// UpdatedDate and UpdaterName change only when assigned, and updating other members does
        /// not touch them.
        /// </summary>
        [DataMember]
        public DateTime UpdatedDate
        {
            get
            {
                return _gxrq;
            }
            set
            {
                _gxrq = value;
            }
        }

        [DataMember]
        public string UpdaterName
        {
            get
            {
                return _gxczyxm;
            }
            set
            {
                _gxczyxm = value;
            }
        }

        [DataMember]
        public DateTime ProducedDate
        {
            get
            {
                return _scrq;
            }
            set
            {
                _scrq = value;
            }
        }

        [DataMember]
        public string ProducerId
        {
            get
            {
                return _scczyid;
            }
            set
            {
                _scczyid = value;
            }
        }

        [DataMember]
        public string ProducerName
        {
            get
            {
                return _scczyxm;
            }
            set
            {
                _scczyxm = value;
            }
        }

        /// <summary>
        /// CreatedMachineId and MachineId are separate strings, so the creating machine's id is
        /// kept after MachineId is reassigned.
        /// </summary>
        [DataMember]
        public string CreatedMachineId
        {
            get
            {
                return _cjjqid;
            }
            set
            {
                _cjjqid = value;
            }
        }

        [DataMember]
        public string MachineId
        {
            get
            {
                return _jqid;
            }
            set
            {
                _jqid = value;
            }
        }

        /// <summary>
        /// AddressRegionId through AddressDetail mirror WithdrawAddrRegionId and the other
        /// WithdrawAddr members, but each group is set on its own.
        /// </summary>
        [DataMember]
        public string AddressRegionId
        {
            get
            {
                return _xydz_xzdqid;
            }
            set
            {
                _xydz_xzdqid = value;
            }
        }

        [DataMember]
        public string AddressDistrictId
        {
            get
            {
                return _xydz_dqid;
            }
            set
            {
                _xydz_dqid = value;
            }
        }

        [DataMember]
        public string AddressDistrictName
        {
            get
            {
                return _xydz_dqfhmc;
            }
            set
            {
                _xydz_dqfhmc = value;
            }
        }

        [DataMember]
        public string AddressDetail
        {
            get
            {
                return _xydz_mx;
            }
            set
            {
                _xydz_mx = value;
            }
        }

        [DataMember]
        public string WithdrawAddrRegionId
        {
            get
            {
                return _zc_xydz_xzdqid;
            }
            set
            {
                _zc_xydz_xzdqid = value;
            }
        }

        /// <summary>
        /// No other setter touches last_modified; it changes only on direct assignment.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            set
            {
                _last_modified = value;
            }
        }

        /// <summary>
        /// IsSynced starts false and is not reset when other members change.
        /// </summary>
        [DataMember]
        public bool IsSynced
        {
            get
            {
                return _tb_ysc;
            }
            set
            {
                _tb_ysc = value;
            }
        }

    }
}
