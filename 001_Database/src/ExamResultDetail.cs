/*
 * Carries one detail row of an examination result as a serialization data contract. The row holds
 * six decimal measurement values plus identifiers, result text and code, and the exam date and
 * place. Each value is a private field behind a [DataMember] pass-through property. Nothing
 * computes, range-checks or cross-checks the values, and ResultText and ResultCode are stored
 * independently of the numbers. The property names and types make up the contract.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only the [DataMember] properties are serialized, named as declared and ordered
    /// alphabetically, since no Name or Order is given.
    /// </summary>
    [DataContract]
    public class ExamResultDetail
    {
        #region 与表 sj_dpsc_dyjg_mx 对应的数据类型定义

            /// <summary>
            /// Strings start empty on construction. A payload lacking a member deserializes it to
            /// null, because DataContractSerializer skips field initializers.
            /// </summary>
            private string _userId = string.Empty;										//用户编号
            private string _recordId = string.Empty;									//调阅记录id
            private string _archiveId = string.Empty;									//档案编号
            private string _personId = string.Empty;									//人员编号
            /// <summary>
            /// IsFinal and VersionNo are independent; setting IsFinal does not touch VersionNo or
            /// any other record.
            /// </summary>
            private bool _isFinal = false;
            private string _versionNo = string.Empty;
            private string _resultText = string.Empty;
            private string _resultCode = string.Empty;
            /// <summary>
            /// decimal is a value type, so a reading that was never taken cannot be null. Each
            /// reading starts at DefaultValue.DefaultValueForDecimal, and code must compare against
            /// that member to tell a missing reading from a real one. A deserialized object missing
            /// the member gets 0m instead, because the initializer does not run.
            /// </summary>
            private decimal _hbA1c = DefaultValue.DefaultValueForDecimal;				//血红蛋白A
            private decimal _hbF = DefaultValue.DefaultValueForDecimal;					//血红蛋白F
            private decimal _hbA2 = DefaultValue.DefaultValueForDecimal;				//血红蛋白A2
            /// <summary>
            /// HbH and HbE share the type and start value of the readings above; no sum or limit
            /// across the readings is enforced.
            /// </summary>
            private decimal _hbH = DefaultValue.DefaultValueForDecimal;
            private decimal _hbE = DefaultValue.DefaultValueForDecimal;
            /// <summary>
            /// Hemoglobin is stored separately; nothing here derives it from the Hb fractions or
            /// checks it against them.
            /// </summary>
            private decimal _hemoglobin = DefaultValue.DefaultValueForDecimal;
            /// <summary>
            /// ExamDate starts at DefaultValue.DefaultValueForNullDate because DateTime cannot be
            /// null; test against that member to see whether it was set.
            /// </summary>
            private DateTime _examDate = DefaultValue.DefaultValueForNullDate;			//检测日期
            private string _examHospital = string.Empty;								//检测医院
            /// <summary>
            /// ExamHospitalId is its own field; nothing keeps it consistent with ExamHospital.
            /// </summary>
            private string _examHospitalId = string.Empty;     							//检测医院
            /// <summary>
            /// dy_jcys and dy_jcysid are serialized under exactly these lower-case names, so
            /// renaming them changes the contract.
            /// </summary>
            private string _dy_jcys = string.Empty;										//检测医师
            private string _dy_jcysid = string.Empty;     								//检测医师
            private string _remark = string.Empty;										//备注
            private string _unitId = string.Empty;										//单位id
            /// <summary>
            /// A byte, so 0 to 255; no meaning for its values is defined here.
            /// </summary>
            private byte _status = DefaultValue.DefaultValueForByte;					//状态
            private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

            #endregion
        /// <summary>
        /// Parameterless constructor; only explicit construction applies the initializers above.
        /// </summary>
        public ExamResultDetail()
        {
        }

        #region 与表 sj_dpsc_dyjg_mx 对应的数据类型定义

            /// <summary>
            /// 用户编号
            /// </summary>
            [DataMember]
            public string UserId { get { return _userId; } set { _userId = value; } }
            /// <summary>
            /// 调阅记录id
            /// </summary>
            [DataMember]
            public string RecordId { get { return _recordId; } set { _recordId = value; } }
            /// <summary>
            /// 档案编号
            /// </summary>
            [DataMember]
            public string ArchiveId { get { return _archiveId; } set { _archiveId = value; } }
            /// <summary>
            /// 人员编号
            /// </summary>
            [DataMember]
            public string PersonId { get { return _personId; } set { _personId = value; } }
            /// <summary>
            /// Plain pass-through; there is no rule tying IsFinal to Status.
            /// </summary>
            [DataMember]
            public bool IsFinal { get { return _isFinal; } set { _isFinal = value; } }
            [DataMember]
            public string VersionNo { get { return _versionNo; } set { _versionNo = value; } }
            [DataMember]
            public string ResultText { get { return _resultText; } set { _resultText = value; } }
            /// <summary>
            /// ResultCode and ResultText are plain strings, and this class defines no mapping
            /// between them.
            /// </summary>
            [DataMember]
            public string ResultCode { get { return _resultCode; } set { _resultCode = value; } }
            /// <summary>
            /// 血红蛋白A
            /// </summary>
            [DataMember]
            public decimal HbA1c { get { return _hbA1c; } set { _hbA1c = value; } }
            /// <summary>
            /// 血红蛋白F
            /// </summary>
            [DataMember]
            public decimal HbF { get { return _hbF; } set { _hbF = value; } }
            /// <summary>
            /// 血红蛋白A2
            /// </summary>
            [DataMember]
            public decimal HbA2 { get { return _hbA2; } set { _hbA2 = value; } }
            [DataMember]
            public decimal HbH { get { return _hbH; } set { _hbH = value; } }
            [DataMember]
            public decimal HbE { get { return _hbE; } set { _hbE = value; } }
            /// <summary>
            /// Accepts any decimal, including negative values; no range is checked.
            /// </summary>
            [DataMember]
            public decimal Hemoglobin { get { return _hemoglobin; } set { _hemoglobin = value; } }
            /// <summary>
            /// 检测日期
            /// </summary>
            [DataMember]
            public DateTime ExamDate { get { return _examDate; } set { _examDate = value; } }
            /// <summary>
            /// 检测医院
            /// </summary>
            [DataMember]
            public string ExamHospital { get { return _examHospital; } set { _examHospital = value; } }
            /// <summary>
            /// 检测医院
            /// </summary>
            [DataMember]
            public string ExamHospitalId { get { return _examHospitalId; } set { _examHospitalId = value; } }
            /// <summary>
            /// 检测医师
            /// </summary>
            [DataMember]
            public string dy_jcys { get { return _dy_jcys; } set { _dy_jcys = value; } }
            /// <summary>
            /// 检测医师
            /// </summary>
            [DataMember]
            public string dy_jcysid { get { return _dy_jcysid; } set { _dy_jcysid = value; } }
            /// <summary>
            /// 备注
            /// </summary>
            [DataMember]
            public string Remark { get { return _remark; } set { _remark = value; } }
            /// <summary>
            /// 单位id
            /// </summary>
            [DataMember]
            public string UnitId { get { return _unitId; } set { _unitId = value; } }
            /// <summary>
            /// 状态
            /// </summary>
            [DataMember]
            public byte Status { get { return _status; } set { _status = value; } }
            /// <summary>
            /// Serialized as last_modified; callers update it themselves, since no setter here
            /// touches it.
            /// </summary>
            [DataMember]
            public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }

            #endregion
    }
}
