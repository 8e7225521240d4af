/*
 * Holds one consumable-log row as a serializable data contract. Each value lives in a private
 * field that gets its default at construction, and each public property is a plain get/set
 * pass-through marked [DataMember], so a DataContractSerializer reads and writes the properties
 * rather than the fields. No member checks or converts what it is given, so any rule about the
 * values must be enforced by whoever fills or stores the object. When the serializer deserializes,
 * it creates the object without running field initializers, so any member absent from the payload
 * comes back as null, DateTime.MinValue or zero instead of these defaults.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Table:rz_sj_ycf_ck_hljl_crl
    /// </summary>
    #region NursingRecordConsumableLog
    [DataContract]
    public class NursingRecordConsumableLog
    {
        #region Model
        /// <summary>
        /// Strings start empty rather than null, so an object built with new can be read without
        /// null checks. The setters still accept null and will overwrite this.
        /// </summary>
        private string _recordId = string.Empty; 
        private string _operatorId = string.Empty; 
        private string _operatorName = string.Empty; 
        /// <summary>
        /// The date default comes from the shared DefaultValue constant rather than from
        /// default(DateTime), so test for an unset date by comparing with that same constant.
        /// </summary>
        private DateTime _recordDate = DefaultValue.DefaultValueForNullDate; 
        /// <summary>
        /// _status is a string and is separate from the byte _state further down; this class never
        /// keeps the two in step.
        /// </summary>
        private string _status = string.Empty; 
        private string _recordNote = string.Empty; 
        private string _userId = string.Empty; 
        private string _itemId = string.Empty; 
        private string _warehouseId = string.Empty; 
        private string _nurseId = string.Empty; 
        private string _itemName = string.Empty; 
        /// <summary>
        /// Amounts are decimal, so fractional quantities keep exact base-10 values: 0.1 plus 0.2
        /// stays exactly 0.3, which a double would not guarantee.
        /// </summary>
        private decimal _rl_liang = DefaultValue.DefaultValueForDecimal; 
        private string _itemUnit = string.Empty; 
        /// <summary>
        /// No amount is derived from another here. Setting ConsumedAmount to 3 leaves
        /// ResidualAmount unchanged, so any balance has to be computed by the caller.
        /// </summary>
        private decimal _consumedAmount = DefaultValue.DefaultValueForDecimal; 
        /// <summary>
        /// This is a decimal, so only numbers can be stored here.
        /// </summary>
        private decimal _consumedBatch = DefaultValue.DefaultValueForDecimal; 
        private decimal _consumedWaste = DefaultValue.DefaultValueForDecimal; 
        private decimal _residualAmount = DefaultValue.DefaultValueForDecimal; 
        private decimal _residualYield = DefaultValue.DefaultValueForDecimal; 
        /// <summary>
        /// Free text, unlike the numeric consumed members around it.
        /// </summary>
        private string _consumedOther = string.Empty; 
        private string _remark = string.Empty; 
        /// <summary>
        /// Kept apart from _recordDate; nothing requires the two to fall on the same day.
        /// </summary>
        private DateTime _recordTime = DefaultValue.DefaultValueForNullDate; 
        private string _recorderId = string.Empty; 
        private string _recorderName = string.Empty; 
        private string _unitId = string.Empty; 
        /// <summary>
        /// A byte holds 0 to 255, so a caller with an int must cast, and an unchecked cast of 256
        /// yields 0.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte; 
        /// <summary>
        /// No setter in this class updates this field; it changes only when last_modified is
        /// assigned directly.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; 
        /// <summary>
        /// 记录单ID
        /// </summary>
        [DataMember]
        public string RecordId
        {
            // The serializer needs both accessors on a [DataMember] property, so removing a setter
            // breaks deserialization.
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
            // With no Name on the attribute, this member serializes as lowercase "status" beside
            // "State". Renaming either property changes its name in the payload.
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
        /// 条目ID
        /// </summary>
        [DataMember]
        public string ItemId
        {
            set{ _itemId=value;}
            get{return _itemId;}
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
        /// 入量名称
        /// </summary>
        [DataMember]
        public string ItemName
        {
            set{ _itemName=value;}
            get{return _itemName;}
        }

        /// <summary>
        /// 入量量
        /// </summary>
        [DataMember]
        public decimal rl_liang
        {
            // Serialized under exactly this name, because the attribute gives no Name.
            set{ _rl_liang=value;}
            get{return _rl_liang;}
        }

        /// <summary>
        /// 入量单位
        /// </summary>
        [DataMember]
        public string ItemUnit
        {
            set{ _itemUnit=value;}
            get{return _itemUnit;}
        }

        /// <summary>
        /// 消耗量
        /// </summary>
        [DataMember]
        public decimal ConsumedAmount
        {
            set{ _consumedAmount=value;}
            get{return _consumedAmount;}
        }

        /// <summary>
        /// 消耗批次
        /// </summary>
        [DataMember]
        public decimal ConsumedBatch
        {
            set{ _consumedBatch=value;}
            get{return _consumedBatch;}
        }

        /// <summary>
        /// 消耗损耗
        /// </summary>
        [DataMember]
        public decimal ConsumedWaste
        {
            set{ _consumedWaste=value;}
            get{return _consumedWaste;}
        }

        /// <summary>
        /// 余量
        /// </summary>
        [DataMember]
        public decimal ResidualAmount
        {
            set{ _residualAmount=value;}
            get{return _residualAmount;}
        }

        /// <summary>
        /// 余量产出
        /// </summary>
        [DataMember]
        public decimal ResidualYield
        {
            set{ _residualYield=value;}
            get{return _residualYield;}
        }

        /// <summary>
        /// 消耗其他
        /// </summary>
        [DataMember]
        public string ConsumedOther
        {
            set{ _consumedOther=value;}
            get{return _consumedOther;}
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
            set{ _last_modified=value;}
            get{return _last_modified;}
        }
        #endregion Model
    }
    #endregion
}
