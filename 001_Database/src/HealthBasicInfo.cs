/*
 * Carries a person's basic health record as a serialization data contract. The record holds body
 * measurements, blood pressure and a series of free-text lifestyle and history fields. Each value
 * is a private field behind a [DataMember] pass-through property. Measurements are numbers and
 * everything else is text. Nothing validates ranges or derives one value from another, so callers
 * keep related values consistent.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No Name, Namespace or Order is set, so the wire names are the property names, written
    /// alphabetically, under a namespace taken from Database.
    /// </summary>
    [DataContract]
    public class HealthBasicInfo
    {
        #region 与表 sj_dpsc_jbqk 对应的数据类型定义

            /// <summary>
            /// Identifier strings start empty on construction but arrive as null after
            /// deserialization if missing from the payload.
            /// </summary>
            private string _userId = string.Empty;									//用户编号
            private string _archiveId = string.Empty;								//档案编号
            private string _personId = string.Empty;								//人员编号
            /// <summary>
            /// Height and Weight are int, so fractional readings cannot be stored. Both start at
            /// DefaultValue.DefaultValueForInt, which code must compare against to tell an unset
            /// value from a real one.
            /// </summary>
            private int _height = DefaultValue.DefaultValueForInt;
            private int _weight = DefaultValue.DefaultValueForInt;					//体重
            /// <summary>
            /// Bmi is a separate decimal and is not computed from Height and Weight. Setting either
            /// of those leaves Bmi unchanged, so callers that change one keep Bmi in step.
            /// </summary>
            private decimal _bmi = DefaultValue.DefaultValueForDecimal;				//BMI
            /// <summary>
            /// SystolicBp and DiastolicBp are independent ints; nothing checks that systolic
            /// exceeds diastolic or that either is positive.
            /// </summary>
            private int _systolicBp = DefaultValue.DefaultValueForInt;				//血压1
            private int _diastolicBp = DefaultValue.DefaultValueForInt;				//血压2
            /// <summary>
            /// The strings from Symptoms to Vaccines are unstructured text with no length or format
            /// check. They start empty, but a payload lacking one deserializes it to null because
            /// DataContractSerializer skips initializers.
            /// </summary>
            private string _symptoms = string.Empty;
            private string _frequency = string.Empty;
            private string _nutrition = string.Empty;
            private string _exercise = string.Empty;
            private string _smoking = string.Empty;
            private string _drinking = string.Empty;
            private string _allergies = string.Empty;
            private string _surgery = string.Empty;
            private string _transfusion = string.Empty;
            private string _drugReaction = string.Empty;
            private string _coreProblem = string.Empty;
            private string _medication = string.Empty;
            private string _vaccines = string.Empty;
            private string _unitId = string.Empty;									//单位Id
            /// <summary>
            /// A byte, so Status holds 0 to 255; a payload value outside that range fails
            /// deserialization.
            /// </summary>
            private byte _status = DefaultValue.DefaultValueForByte;				//状态
            private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;	//最后更新日期

            #endregion
        /// <summary>
        /// Parameterless constructor; deserialization does not call it, so the initializers apply
        /// only to objects built in code.
        /// </summary>
        public HealthBasicInfo()
        {
        }

        #region 与表 sj_dpsc_jbqk 对应的数据类型定义

            /// <summary>
            /// 用户编号
            /// </summary>
            [DataMember]
            public string UserId { get { return _userId; } set { _userId = value; } }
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
            /// Plain pass-through; negative or zero heights are stored as given.
            /// </summary>
            [DataMember]
            public int Height { get { return _height; } set { _height = value; } }
            /// <summary>
            /// 体重
            /// </summary>
            [DataMember]
            public int Weight { get { return _weight; } set { _weight = value; } }
            /// <summary>
            /// BMI
            /// </summary>
            [DataMember]
            public decimal Bmi { get { return _bmi; } set { _bmi = value; } }
            /// <summary>
            /// 血压1
            /// </summary>
            [DataMember]
            public int SystolicBp { get { return _systolicBp; } set { _systolicBp = value; } }
            /// <summary>
            /// 血压2
            /// </summary>
            [DataMember]
            public int DiastolicBp { get { return _diastolicBp; } set { _diastolicBp = value; } }
            /// <summary>
            /// Symptoms and Frequency are separate strings; nothing pairs an entry in one with an
            /// entry in the other.
            /// </summary>
            [DataMember]
            public string Symptoms { get { return _symptoms; } set { _symptoms = value; } }
            [DataMember]
            public string Frequency { get { return _frequency; } set { _frequency = value; } }
            [DataMember]
            public string Nutrition { get { return _nutrition; } set { _nutrition = value; } }
            [DataMember]
            public string Exercise { get { return _exercise; } set { _exercise = value; } }
            [DataMember]
            public string Smoking { get { return _smoking; } set { _smoking = value; } }
            [DataMember]
            public string Drinking { get { return _drinking; } set { _drinking = value; } }
            /// <summary>
            /// Allergies, Surgery, Transfusion and DrugReaction each take any text, including null.
            /// </summary>
            [DataMember]
            public string Allergies { get { return _allergies; } set { _allergies = value; } }
            [DataMember]
            public string Surgery { get { return _surgery; } set { _surgery = value; } }
            [DataMember]
            public string Transfusion { get { return _transfusion; } set { _transfusion = value; } }
            [DataMember]
            public string DrugReaction { get { return _drugReaction; } set { _drugReaction = value; } }
            /// <summary>
            /// CoreProblem, Medication and Vaccines are free text like the fields above.
            /// </summary>
            [DataMember]
            public string CoreProblem { get { return _coreProblem; } set { _coreProblem = value; } }
            [DataMember]
            public string Medication { get { return _medication; } set { _medication = value; } }
            [DataMember]
            public string Vaccines { get { return _vaccines; } set { _vaccines = value; } }
            /// <summary>
            /// 单位Id
            /// </summary>
            [DataMember]
            public string UnitId { get { return _unitId; } set { _unitId = value; } }
            /// <summary>
            /// 状态
            /// </summary>
            [DataMember]
            public byte Status { get { return _status; } set { _status = value; } }
            /// <summary>
            /// 最后更新日期
            /// </summary>
            [DataMember]
            public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }

            #endregion
    }
}
