/*
 * Represents one nursing-record row as a data contract, with far more members than the two detail
 * logs. Besides the shared record, operator, user, nurse and warehouse identifiers, it carries
 * group and department identifiers and patient location. Most of the members hold observations of
 * the patient. As in the other log classes, each value sits in a private field initialised at
 * construction and is exposed through a [DataMember] property that only reads and writes that
 * field. The class therefore does no validation, unit conversion or cross-member checking. The
 * observation members mix decimal, int, DateTime and string, so the declared type of each one
 * decides what can be stored.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Table:rz_sj_ycf_ck_hljl
    /// </summary>
    #region NursingRecordLog
    [DataContract]
    public class NursingRecordLog
    {
        #region Model
        /// <summary>
        /// The leading block repeats the identifier members of the two detail logs with identical
        /// names and types.
        /// </summary>
        private string _recordId = string.Empty; 
        private string _operatorId = string.Empty; 
        private string _operatorName = string.Empty; 
        private DateTime _recordDate = DefaultValue.DefaultValueForNullDate; 
        private string _status = string.Empty; 
        private string _recordNote = string.Empty; 
        private string _userId = string.Empty; 
        /// <summary>
        /// _nurseId comes before _warehouseId here, the reverse of the other two classes. With no
        /// Order on any [DataMember], the serializer orders members by name, so field order does
        /// not affect the output.
        /// </summary>
        private string _nurseId = string.Empty; 
        private string _warehouseId = string.Empty; 
        private string _groupId = string.Empty; 
        private string _departmentName = string.Empty; 
        /// <summary>
        /// Name and identifier are stored independently; setting one does not look up or change the
        /// other.
        /// </summary>
        private string _departmentId = string.Empty; 
        private string _nursingLevel = string.Empty; 
        /// <summary>
        /// Two independent DateTimes. Nothing requires the next time to be later than this one, and
        /// nothing derives either from the nursing level.
        /// </summary>
        private DateTime _nursingTime = DefaultValue.DefaultValueForNullDate; 
        private DateTime _nursingNextTime = DefaultValue.DefaultValueForNullDate; 
        private string _nurseName = string.Empty; 
        private string _nurseStaffId = string.Empty; 
        /// <summary>
        /// These location values are strings, so leading zeros survive: "07" stays "07" rather than
        /// becoming 7.
        /// </summary>
        private string _inpatientNo = string.Empty; 
        private string _roomNo = string.Empty; 
        private string _bedNo = string.Empty; 
        private string _order = string.Empty; 
        /// <summary>
        /// The count is an int kept apart from _orderUnit; a count of 2 and a unit string are two
        /// separate members that nothing combines.
        /// </summary>
        private int _orderCount = DefaultValue.DefaultValueForInt; 
        private string _orderUnit = string.Empty; 
        private string _bowelNote = string.Empty; 
        private string _ward = string.Empty; 
        /// <summary>
        /// Temperature, pulse, both blood-pressure values and saturation are decimal, but
        /// _breathRate is int. A value of 36.5 fits here, while 18.5 cannot be stored as a
        /// breathing rate.
        /// </summary>
        private decimal _bodyTemperature = DefaultValue.DefaultValueForDecimal; 
        private decimal _pulseRate = DefaultValue.DefaultValueForDecimal; 
        private int _breathRate = DefaultValue.DefaultValueForInt; 
        /// <summary>
        /// The two blood-pressure members are independent, and no rule here orders one above the
        /// other.
        /// </summary>
        private decimal _bloodPressureHigh = DefaultValue.DefaultValueForDecimal; 
        private decimal _bloodPressureLow = DefaultValue.DefaultValueForDecimal; 
        private decimal _oxygenSaturation = DefaultValue.DefaultValueForDecimal; 
        private string _consciousness = string.Empty; 
        private string _sleepStatus = string.Empty; 
        /// <summary>
        /// An int, while _dietAmount below is a string, so intake is whole numbers only but diet
        /// amount is free text.
        /// </summary>
        private int _waterIntake = DefaultValue.DefaultValueForInt; 
        private string _excretion = string.Empty; 
        /// <summary>
        /// An int, not a DateTime, so it holds a number rather than a timestamp.
        /// </summary>
        private int _excretionTime = DefaultValue.DefaultValueForInt; 
        private string _excretionRemark = string.Empty; 
        /// <summary>
        /// A decimal, although most neighbouring condition members are strings.
        /// </summary>
        private decimal _skinCondition = DefaultValue.DefaultValueForDecimal; 
        /// <summary>
        /// Not computed from any other member; if it should reflect individual items, the caller
        /// must set it.
        /// </summary>
        private int _totalScore = DefaultValue.DefaultValueForInt; 
        private string _timing = string.Empty; 
        /// <summary>
        /// Paired with the text in _timing, but the two are stored separately and never kept in
        /// step.
        /// </summary>
        private DateTime _timingDate = DefaultValue.DefaultValueForNullDate; 
        private string _diet = string.Empty; 
        private string _dietAmount = string.Empty; 
        private string _treatment = string.Empty; 
        private string _tubeInfo = string.Empty; 
        private string _infusionStatus = string.Empty; 
        private string _activityStatus = string.Empty; 
        private string _movementStatus = string.Empty; 
        private string _procedureNote = string.Empty; 
        private string _complications = string.Empty; 
        private string _riskAssessment = string.Empty; 
        private string _riskStatus = string.Empty; 
        private string _grade = string.Empty; 
        /// <summary>
        /// Unlike rl_liang in the consumable log, this is a string. It can hold text as well as
        /// digits, and any arithmetic needs parsing first.
        /// </summary>
        private string _el_liang = string.Empty; 
        private string _exerciseStatus = string.Empty; 
        private string _educationStatus = string.Empty; 
        private string _nursingDiagnosis = string.Empty; 
        private string _nursingEffect = string.Empty; 
        /// <summary>
        /// This member and the ones through _stairs are strings, so any numbers they hold must be
        /// parsed before they can be added together.
        /// </summary>
        private string _bathing = string.Empty; 
        private string _eating = string.Empty; 
        private string _mrwy_myts = string.Empty; 
        private string _mrwy_axbr = string.Empty; 
        private string _grooming = string.Empty; 
        private string _mobility = string.Empty; 
        private string _walking = string.Empty; 
        private string _stairs = string.Empty; 
        private string _remark = string.Empty; 
        private string _unitId = string.Empty; 
        /// <summary>
        /// Limited to 0 through 255 by its byte type, independent of the string _status.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte; 
        /// <summary>
        /// Changes only when last_modified is assigned; no other setter touches it.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; 
        /// <summary>
        /// 记录单ID
        /// </summary>
        [DataMember]
        public string RecordId
        {
            // Stores the value unchanged: null, empty or over-long strings reach the field as
            // given, and every property in this class behaves this way.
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
            // Serialized as lowercase "status" alongside "State", because no Name is set on the
            // attribute.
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
        /// 护理记录ID
        /// </summary>
        [DataMember]
        public string NurseId
        {
            set{ _nurseId=value;}
            get{return _nurseId;}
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
        /// 团队ID
        /// </summary>
        [DataMember]
        public string GroupId
        {
            set{ _groupId=value;}
            get{return _groupId;}
        }

        /// <summary>
        /// 科室
        /// </summary>
        [DataMember]
        public string DepartmentName
        {
            set{ _departmentName=value;}
            get{return _departmentName;}
        }

        /// <summary>
        /// 科室ID
        /// </summary>
        [DataMember]
        public string DepartmentId
        {
            set{ _departmentId=value;}
            get{return _departmentId;}
        }

        /// <summary>
        /// 护理级别
        /// </summary>
        [DataMember]
        public string NursingLevel
        {
            set{ _nursingLevel=value;}
            get{return _nursingLevel;}
        }

        /// <summary>
        /// 护理时间
        /// </summary>
        [DataMember]
        public DateTime NursingTime
        {
            // The DateTime is stored as passed, including its Kind; the class does no local or UTC
            // conversion.
            set{ _nursingTime=value;}
            get{return _nursingTime;}
        }

        /// <summary>
        /// 下次护理时间
        /// </summary>
        [DataMember]
        public DateTime NursingNextTime
        {
            set{ _nursingNextTime=value;}
            get{return _nursingNextTime;}
        }

        /// <summary>
        /// 护理护士
        /// </summary>
        [DataMember]
        public string NurseName
        {
            set{ _nurseName=value;}
            get{return _nurseName;}
        }

        /// <summary>
        /// 护理护士ID
        /// </summary>
        [DataMember]
        public string NurseStaffId
        {
            set{ _nurseStaffId=value;}
            get{return _nurseStaffId;}
        }

        /// <summary>
        /// 住院号
        /// </summary>
        [DataMember]
        public string InpatientNo
        {
            set{ _inpatientNo=value;}
            get{return _inpatientNo;}
        }

        /// <summary>
        /// 病房号
        /// </summary>
        [DataMember]
        public string RoomNo
        {
            set{ _roomNo=value;}
            get{return _roomNo;}
        }

        /// <summary>
        /// 床号
        /// </summary>
        [DataMember]
        public string BedNo
        {
            set{ _bedNo=value;}
            get{return _bedNo;}
        }

        /// <summary>
        /// 医嘱
        /// </summary>
        [DataMember]
        public string Order
        {
            // "Order" here is the property and member name, not the ordering option of the
            // [DataMember] attribute, which is left unset.
            set{ _order=value;}
            get{return _order;}
        }

        /// <summary>
        /// 医嘱数量
        /// </summary>
        [DataMember]
        public int OrderCount
        {
            // Negative or zero counts are accepted without a range check.
            set{ _orderCount=value;}
            get{return _orderCount;}
        }

        /// <summary>
        /// 医嘱单位
        /// </summary>
        [DataMember]
        public string OrderUnit
        {
            set{ _orderUnit=value;}
            get{return _orderUnit;}
        }

        /// <summary>
        /// 排便说明
        /// </summary>
        [DataMember]
        public string BowelNote
        {
            set{ _bowelNote=value;}
            get{return _bowelNote;}
        }

        /// <summary>
        /// 病区
        /// </summary>
        [DataMember]
        public string Ward
        {
            set{ _ward=value;}
            get{return _ward;}
        }

        /// <summary>
        /// 体温
        /// </summary>
        [DataMember]
        public decimal BodyTemperature
        {
            set{ _bodyTemperature=value;}
            get{return _bodyTemperature;}
        }

        /// <summary>
        /// 脉搏
        /// </summary>
        [DataMember]
        public decimal PulseRate
        {
            set{ _pulseRate=value;}
            get{return _pulseRate;}
        }

        /// <summary>
        /// 呼吸
        /// </summary>
        [DataMember]
        public int BreathRate
        {
            // Only whole numbers can be stored here, because of the int type.
            set{ _breathRate=value;}
            get{return _breathRate;}
        }

        /// <summary>
        /// 血压1
        /// </summary>
        [DataMember]
        public decimal BloodPressureHigh
        {
            set{ _bloodPressureHigh=value;}
            get{return _bloodPressureHigh;}
        }

        /// <summary>
        /// 血压2
        /// </summary>
        [DataMember]
        public decimal BloodPressureLow
        {
            set{ _bloodPressureLow=value;}
            get{return _bloodPressureLow;}
        }

        /// <summary>
        /// 血氧
        /// </summary>
        [DataMember]
        public decimal OxygenSaturation
        {
            set{ _oxygenSaturation=value;}
            get{return _oxygenSaturation;}
        }

        /// <summary>
        /// 神志
        /// </summary>
        [DataMember]
        public string Consciousness
        {
            set{ _consciousness=value;}
            get{return _consciousness;}
        }

        /// <summary>
        /// 睡眠情况
        /// </summary>
        [DataMember]
        public string SleepStatus
        {
            set{ _sleepStatus=value;}
            get{return _sleepStatus;}
        }

        /// <summary>
        /// 饮水量
        /// </summary>
        [DataMember]
        public int WaterIntake
        {
            // No unit is attached, so a value of 500 is stored as 500 whatever unit the caller
            // meant.
            set{ _waterIntake=value;}
            get{return _waterIntake;}
        }

        /// <summary>
        /// 排泄
        /// </summary>
        [DataMember]
        public string Excretion
        {
            set{ _excretion=value;}
            get{return _excretion;}
        }

        /// <summary>
        /// 排泄时间
        /// </summary>
        [DataMember]
        public int ExcretionTime
        {
            set{ _excretionTime=value;}
            get{return _excretionTime;}
        }

        /// <summary>
        /// 排泄说明
        /// </summary>
        [DataMember]
        public string ExcretionRemark
        {
            set{ _excretionRemark=value;}
            get{return _excretionRemark;}
        }

        /// <summary>
        /// 皮肤情况
        /// </summary>
        [DataMember]
        public decimal SkinCondition
        {
            set{ _skinCondition=value;}
            get{return _skinCondition;}
        }

        /// <summary>
        /// 总评分
        /// </summary>
        [DataMember]
        public int TotalScore
        {
            // Any int, including a negative one, is stored without a check against the individual
            // items.
            set{ _totalScore=value;}
            get{return _totalScore;}
        }

        /// <summary>
        /// 定时
        /// </summary>
        [DataMember]
        public string Timing
        {
            set{ _timing=value;}
            get{return _timing;}
        }

        /// <summary>
        /// 定时日期
        /// </summary>
        [DataMember]
        public DateTime TimingDate
        {
            // Starts at the shared null-date default, so compare with that constant to tell
            // whether a timing date was set.
            set{ _timingDate=value;}
            get{return _timingDate;}
        }

        /// <summary>
        /// 饮食性质
        /// </summary>
        [DataMember]
        public string Diet
        {
            set{ _diet=value;}
            get{return _diet;}
        }

        /// <summary>
        /// 饮食量
        /// </summary>
        [DataMember]
        public string DietAmount
        {
            set{ _dietAmount=value;}
            get{return _dietAmount;}
        }

        /// <summary>
        /// 治疗措施
        /// </summary>
        [DataMember]
        public string Treatment
        {
            set{ _treatment=value;}
            get{return _treatment;}
        }

        /// <summary>
        /// 管道信息
        /// </summary>
        [DataMember]
        public string TubeInfo
        {
            set{ _tubeInfo=value;}
            get{return _tubeInfo;}
        }

        /// <summary>
        /// 输液情况
        /// </summary>
        [DataMember]
        public string InfusionStatus
        {
            set{ _infusionStatus=value;}
            get{return _infusionStatus;}
        }

        /// <summary>
        /// 活动情况
        /// </summary>
        [DataMember]
        public string ActivityStatus
        {
            set{ _activityStatus=value;}
            get{return _activityStatus;}
        }

        /// <summary>
        /// 运动情况
        /// </summary>
        [DataMember]
        public string MovementStatus
        {
            set{ _movementStatus=value;}
            get{return _movementStatus;}
        }

        /// <summary>
        /// 操作说明
        /// </summary>
        [DataMember]
        public string ProcedureNote
        {
            set{ _procedureNote=value;}
            get{return _procedureNote;}
        }

        /// <summary>
        /// 并发症
        /// </summary>
        [DataMember]
        public string Complications
        {
            set{ _complications=value;}
            get{return _complications;}
        }

        /// <summary>
        /// 风险评估
        /// </summary>
        [DataMember]
        public string RiskAssessment
        {
            set{ _riskAssessment=value;}
            get{return _riskAssessment;}
        }

        /// <summary>
        /// 风险状态
        /// </summary>
        [DataMember]
        public string RiskStatus
        {
            set{ _riskStatus=value;}
            get{return _riskStatus;}
        }

        /// <summary>
        /// 等级
        /// </summary>
        [DataMember]
        public string Grade
        {
            set{ _grade=value;}
            get{return _grade;}
        }

        /// <summary>
        /// Without a Name on the attribute, this member serializes as el_liang, exactly as the
        /// property is spelled.
        /// </summary>
        [DataMember]
        public string el_liang
        {
            set{ _el_liang=value;}
            get{return _el_liang;}
        }

        /// <summary>
        /// 锻炼情况
        /// </summary>
        [DataMember]
        public string ExerciseStatus
        {
            set{ _exerciseStatus=value;}
            get{return _exerciseStatus;}
        }

        /// <summary>
        /// 宣教情况
        /// </summary>
        [DataMember]
        public string EducationStatus
        {
            set{ _educationStatus=value;}
            get{return _educationStatus;}
        }

        /// <summary>
        /// 护理诊断
        /// </summary>
        [DataMember]
        public string NursingDiagnosis
        {
            set{ _nursingDiagnosis=value;}
            get{return _nursingDiagnosis;}
        }

        /// <summary>
        /// 护理效果
        /// </summary>
        [DataMember]
        public string NursingEffect
        {
            set{ _nursingEffect=value;}
            get{return _nursingEffect;}
        }

        /// <summary>
        /// 洗澡
        /// </summary>
        [DataMember]
        public string Bathing
        {
            set{ _bathing=value;}
            get{return _bathing;}
        }

        /// <summary>
        /// 进食
        /// </summary>
        [DataMember]
        public string Eating
        {
            set{ _eating=value;}
            get{return _eating;}
        }

        /// <summary>
        /// This member and mrwy_axbr below serialize under these exact lowercase names, so renaming
        /// either property changes the payload.
        /// </summary>
        [DataMember]
        public string mrwy_myts
        {
            set{ _mrwy_myts=value;}
            get{return _mrwy_myts;}
        }

        [DataMember]
        public string mrwy_axbr
        {
            set{ _mrwy_axbr=value;}
            get{return _mrwy_axbr;}
        }

        /// <summary>
        /// 修饰
        /// </summary>
        [DataMember]
        public string Grooming
        {
            set{ _grooming=value;}
            get{return _grooming;}
        }

        /// <summary>
        /// 转移
        /// </summary>
        [DataMember]
        public string Mobility
        {
            set{ _mobility=value;}
            get{return _mobility;}
        }

        /// <summary>
        /// 行走
        /// </summary>
        [DataMember]
        public string Walking
        {
            set{ _walking=value;}
            get{return _walking;}
        }

        /// <summary>
        /// 上下楼梯
        /// </summary>
        [DataMember]
        public string Stairs
        {
            set{ _stairs=value;}
            get{return _stairs;}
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
            // A byte setter, so values above 255 must be cast by the caller before assignment.
            set{ _state=value;}
            get{return _state;}
        }

        /// <summary>
        /// 最后修改时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            // Assigning this does not alter any other member; it is stored as given.
            set{ _last_modified=value;}
            get{return _last_modified;}
        }
        #endregion Model
    }
    #endregion
}
