/*
 * Carries the header of a diagnosis as a serialization data contract, with one private field per
 * value behind a [DataMember] pass-through property. It shares UserId, DiagnosisId, ArchiveId,
 * UnitId, Status and last_modified with DiagnosisDetail. Nothing in this class links the two
 * objects or checks that their ids match.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The member names on the wire are the property names, written alphabetically because no Order
    /// is set. Renaming a property breaks compatibility with existing serialized data and peers.
    /// </summary>
    [DataContract]
    public class DiagnosisRecord3
    {
        #region 与表 sj_dpsc_jyzd 对应的数据类型定义

            /// <summary>
            /// Field initializers run only on explicit construction. DataContractSerializer skips
            /// them, so strings absent from a payload deserialize as null rather than empty.
            /// </summary>
            private string _userId = string.Empty;									//用户编号
            private string _diagnosisId = string.Empty;								//诊断id
            private string _archiveId = string.Empty;								//档案编号
            private string _conclusion = string.Empty;								//诊断结果
            private string _conclusionNote = string.Empty;							//诊断结果说明
            /// <summary>
            /// DateTime has no null, so ReportDate starts at DefaultValue.DefaultValueForNullDate.
            /// Compare against that member, not against null, to tell whether a date was set.
            /// </summary>
            private DateTime _reportDate = DefaultValue.DefaultValueForNullDate;	//诊断填报日期
            private string _reportingUnitId = string.Empty;							//诊断填报单位id
            private string _reportingUnitName = string.Empty;						//诊断填报单位名称
            private string _reporter = string.Empty;								//诊断填报人
            /// <summary>
            /// Reporter and zd_tbrid are two separate strings; setting one leaves the other
            /// unchanged.
            /// </summary>
            private string _zd_tbrid = string.Empty;									//诊断填报人
            private string _opinion = string.Empty;
            private string _unitId = string.Empty;									//单位Id
            /// <summary>
            /// A byte, so Status is limited to 0 to 255; no values are defined in this class.
            /// </summary>
            private byte _status = DefaultValue.DefaultValueForByte;				//状态
            private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

            #endregion
        /// <summary>
        /// Empty constructor; every default comes from the field initializers above.
        /// </summary>
        public DiagnosisRecord3()
        {
        }

        #region 与表 sj_dpsc_jyzd 对应的数据类型定义

            /// <summary>
            /// 用户编号
            /// </summary>
            [DataMember]
            public string UserId { get { return _userId; } set { _userId = value; } }
            /// <summary>
            /// 诊断id
            /// </summary>
            [DataMember]
            public string DiagnosisId { get { return _diagnosisId; } set { _diagnosisId = value; } }
            /// <summary>
            /// 档案编号
            /// </summary>
            [DataMember]
            public string ArchiveId { get { return _archiveId; } set { _archiveId = value; } }
            /// <summary>
            /// 诊断结果
            /// </summary>
            [DataMember]
            public string Conclusion { get { return _conclusion; } set { _conclusion = value; } }
            /// <summary>
            /// 诊断结果说明
            /// </summary>
            [DataMember]
            public string ConclusionNote { get { return _conclusionNote; } set { _conclusionNote = value; } }
            /// <summary>
            /// 诊断填报日期
            /// </summary>
            [DataMember]
            public DateTime ReportDate { get { return _reportDate; } set { _reportDate = value; } }
            /// <summary>
            /// 诊断填报单位id
            /// </summary>
            [DataMember]
            public string ReportingUnitId { get { return _reportingUnitId; } set { _reportingUnitId = value; } }
            /// <summary>
            /// 诊断填报单位名称
            /// </summary>
            [DataMember]
            public string ReportingUnitName { get { return _reportingUnitName; } set { _reportingUnitName = value; } }
            /// <summary>
            /// 诊断填报人
            /// </summary>
            [DataMember]
            public string Reporter { get { return _reporter; } set { _reporter = value; } }
            /// <summary>
            /// 诊断填报人
            /// </summary>
            [DataMember]
            public string zd_tbrid { get { return _zd_tbrid; } set { _zd_tbrid = value; } }
            /// <summary>
            /// Opinion is free text with no length or content check.
            /// </summary>
            [DataMember]
            public string Opinion { get { return _opinion; } set { _opinion = value; } }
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
            /// Serialized under the lower-case name last_modified; nothing here refreshes it, so
            /// callers set it on change.
            /// </summary>
            [DataMember]
            public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }

            #endregion
    }
}
