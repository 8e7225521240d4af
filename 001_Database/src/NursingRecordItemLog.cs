/*
 * Carries one procedure-log row as a data contract, built the same way as the consumable log:
 * private fields with construction-time defaults, exposed through [DataMember] properties whose
 * setters store whatever they receive. Both classes share members with the same names and types.
 * These are the leading record, operator, date, status, note and user members, the warehouse and
 * nurse identifiers, and the trailing remark, recorder, unit, state and last-modified members.
 * Values in these members can therefore be assigned across without conversion. The session,
 * procedure and change-flag members exist only here.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Table:rz_sj_ycf_ck_hljl_dg
    /// </summary>
    #region NursingRecordItemLog
    [DataContract]
    public class NursingRecordItemLog
    {
        #region Model
        private string _recordId = string.Empty; 
        private string _operatorId = string.Empty; 
        private string _operatorName = string.Empty; 
        private DateTime _recordDate = DefaultValue.DefaultValueForNullDate; 
        private string _status = string.Empty; 
        private string _recordNote = string.Empty; 
        private string _userId = string.Empty; 
        /// <summary>
        /// This takes the position that ItemId has in the consumable log; it is a plain string with
        /// no format check.
        /// </summary>
        private string _sessionId = string.Empty; 
        private string _warehouseId = string.Empty; 
        private string _nurseId = string.Empty; 
        private string _procedureName = string.Empty; 
        /// <summary>
        /// Free text, independent of both status and State.
        /// </summary>
        private string _procedureStatus = string.Empty; 
        /// <summary>
        /// This starts false for objects made with new. Nothing in this class sets it when another
        /// property changes, so it is true only after a caller assigns true.
        /// </summary>
        private bool _isChanged = false; 
        private string _remark = string.Empty; 
        private DateTime _recordTime = DefaultValue.DefaultValueForNullDate; 
        private string _recorderId = string.Empty; 
        private string _recorderName = string.Empty; 
        private string _unitId = string.Empty; 
        /// <summary>
        /// Limited to 0 through 255 by its byte type, as in the other log classes.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte; 
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; 
        /// <summary>
        /// 记录单ID
        /// </summary>
        [DataMember]
        public string RecordId
        {
            // Stores the value unchanged, and every property here does the same, so null or
            // over-long strings reach the field as given.
            set{ _recordId=value;}
            get{return _recordId;}
        }

        /// <summary>
        /// 操作员ID
        /// </summary>
        [DataMember]
        public string OperatorId
        {
            set{ _operatorId=value;}
            get{return _operatorId;}
        }

        /// <summary>
        /// 操作员姓名
        /// </summary>
        [DataMember]
        public string OperatorName
        {
            set{ _operatorName=value;}
            get{return _operatorName;}
        }

        /// <summary>
        /// 日期
        /// </summary>
        [DataMember]
        public DateTime RecordDate
        {
            set{ _recordDate=value;}
            get{return _recordDate;}
        }

        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public string status
        {
            // Serialized as lowercase "status", distinct from "State", because no Name is set on
            // the attribute.
            set{ _status=value;}
            get{return _status;}
        }

        /// <summary>
        /// 日志备注
        /// </summary>
        [DataMember]
        public string RecordNote
        {
            set{ _recordNote=value;}
            get{return _recordNote;}
        }

        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember]
        public string UserId
        {
            set{ _userId=value;}
            get{return _userId;}
        }

        /// <summary>
        /// 会话ID
        /// </summary>
        [DataMember]
        public string SessionId
        {
            set{ _sessionId=value;}
            get{return _sessionId;}
        }

        /// <summary>
        /// 仓库ID
        /// </summary>
        [DataMember]
        public string WarehouseId
        {
            set{ _warehouseId=value;}
            get{return _warehouseId;}
        }

        /// <summary>
        /// 护理记录ID
        /// </summary>
        [DataMember]
        public string NurseId
        {
            set{ _nurseId=value;}
            get{return _nurseId;}
        }

        /// <summary>
        /// 操作名称
        /// </summary>
        [DataMember]
        public string ProcedureName
        {
            set{ _procedureName=value;}
            get{return _procedureName;}
        }

        /// <summary>
        /// 操作情况
        /// </summary>
        [DataMember]
        public string ProcedureStatus
        {
            set{ _procedureStatus=value;}
            get{return _procedureStatus;}
        }

        /// <summary>
        /// 是否变更
        /// </summary>
        [DataMember]
        public bool IsChanged
        {
            // A payload that omits this member deserializes as false, which matches the
            // construction default, unlike the string members that come back null.
            set{ _isChanged=value;}
            get{return _isChanged;}
        }

        /// <summary>
        /// 备注说明
        /// </summary>
        [DataMember]
        public string Remark
        {
            set{ _remark=value;}
            get{return _remark;}
        }

        /// <summary>
        /// 记录时间
        /// </summary>
        [DataMember]
        public DateTime RecordTime
        {
            set{ _recordTime=value;}
            get{return _recordTime;}
        }

        /// <summary>
        /// 记录护士ID
        /// </summary>
        [DataMember]
        public string RecorderId
        {
            set{ _recorderId=value;}
            get{return _recorderId;}
        }

        /// <summary>
        /// 记录护士
        /// </summary>
        [DataMember]
        public string RecorderName
        {
            set{ _recorderName=value;}
            get{return _recorderName;}
        }

        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember]
        public string UnitId
        {
            set{ _unitId=value;}
            get{return _unitId;}
        }

        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public byte State
        {
            set{ _state=value;}
            get{return _state;}
        }

        /// <summary>
        /// 最后修改时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            // Assigning this does not touch any other member.
            set{ _last_modified=value;}
            get{return _last_modified;}
        }
        #endregion Model
    }
    #endregion
}
