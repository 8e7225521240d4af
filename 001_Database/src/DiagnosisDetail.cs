/*
 * Holds one detail row of a diagnosis as a serialization data contract. Each value sits in a
 * private field with an initializer and is read and written through a matching property marked
 * [DataMember]. DataContractSerializer works through those properties, not the fields. No member
 * validates, converts or links to another member, so the class is a plain carrier. Its wire shape
 * is the set of property names and types; the field names do not appear in it.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// [DataContract] is opt-in, so only the [DataMember] properties are serialized and the private
    /// fields are not. No Name or Namespace is set, so the contract name is the class name and its
    /// namespace comes from the CLR namespace Database; renaming or moving the class changes what
    /// peers expect. No member sets Order, so DataContractSerializer writes the members
    /// alphabetically by name, not in declaration order.
    /// </summary>
    [DataContract]
    public class DiagnosisDetail
    {
        #region 与表 sj_dpsc_jyzd_mx 对应的数据类型定义

            /// <summary>
            /// Strings start as string.Empty so a newly constructed object has no null text.
            /// DataContractSerializer creates instances without running the constructor or these
            /// initializers, so a member missing from an incoming payload comes back null. Readers
            /// should not assume empty strings after deserialization.
            /// </summary>
            private string _userId = string.Empty;									//用户编号
            private string _diagnosisId = string.Empty;								//诊断id
            private string _archiveId = string.Empty;								//档案编号
            private string _personId = string.Empty;								//人员编号
            private string _versionNo = string.Empty;
            private string _examMethod = string.Empty;								//检测方法
            /// <summary>
            /// Explicitly false, which equals default(bool), so a flag missing from a payload ends
            /// up false either way.
            /// </summary>
            private bool _isExamRequired = false;
            private string _itemType = string.Empty;
            private string _itemCode = string.Empty;
            private string _itemName = string.Empty;
            private string _itemSpecimen = string.Empty;
            private string _itemCategory = string.Empty;
            private string _conclusionNote = string.Empty;								//诊断说明
            /// <summary>
            /// DateTime cannot be null, so an unset date holds
            /// DefaultValue.DefaultValueForNullDate. Code testing whether DiagnosisDate was filled
            /// in must compare against that same member. A date absent from a deserialized payload
            /// is default(DateTime) instead, because the initializer is skipped.
            /// </summary>
            private DateTime _diagnosisDate = DefaultValue.DefaultValueForNullDate;	//诊断日期
            private string _diagnosisHospital = string.Empty;						//诊断医院
            private string _diagnosisHospitalId = string.Empty;						//诊断医院id
            private string _diagnosisDoctor = string.Empty;							//诊断医师
            private string _zd_ysid = string.Empty;									//诊断医师id
            private string _remark = string.Empty;									//备注
            private string _unitId = string.Empty;									//单位id
            /// <summary>
            /// A byte, so Status only holds 0 to 255. It starts at
            /// DefaultValue.DefaultValueForByte, and no meaning for its values is defined in this
            /// class.
            /// </summary>
            private byte _status = DefaultValue.DefaultValueForByte;					//状态
            private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

            #endregion
        /// <summary>
        /// Only explicit construction runs the field initializers above; deserialization bypasses
        /// this constructor.
        /// </summary>
        public DiagnosisDetail()
        {
        }

        #region 与表 sj_dpsc_jyzd_mx 对应的数据类型定义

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
            /// 人员编号
            /// </summary>
            [DataMember]
            public string PersonId { get { return _personId; } set { _personId = value; } }
            /// <summary>
            /// Like every property here, this is a plain pass-through with no check: assigning null
            /// stores null and replaces the string.Empty start value.
            /// </summary>
            [DataMember]
            public string VersionNo { get { return _versionNo; } set { _versionNo = value; } }
            /// <summary>
            /// 检测方法
            /// </summary>
            [DataMember]
            public string ExamMethod { get { return _examMethod; } set { _examMethod = value; } }
            [DataMember]
            public bool IsExamRequired { get { return _isExamRequired; } set { _isExamRequired = value; } }
            [DataMember]
            public string ItemType { get { return _itemType; } set { _itemType = value; } }
            [DataMember]
            public string ItemCode { get { return _itemCode; } set { _itemCode = value; } }
            [DataMember]
            public string ItemName { get { return _itemName; } set { _itemName = value; } }
            [DataMember]
            public string ItemSpecimen { get { return _itemSpecimen; } set { _itemSpecimen = value; } }
            [DataMember]
            public string ItemCategory { get { return _itemCategory; } set { _itemCategory = value; } }
            /// <summary>
            /// 诊断说明
            /// </summary>
            [DataMember]
            public string ConclusionNote { get { return _conclusionNote; } set { _conclusionNote = value; } }
            /// <summary>
            /// 诊断日期
            /// </summary>
            [DataMember]
            public DateTime DiagnosisDate { get { return _diagnosisDate; } set { _diagnosisDate = value; } }
            /// <summary>
            /// 诊断医院
            /// </summary>
            [DataMember]
            public string DiagnosisHospital { get { return _diagnosisHospital; } set { _diagnosisHospital = value; } }
            /// <summary>
            /// 诊断医院id
            /// </summary>
            [DataMember]
            public string DiagnosisHospitalId { get { return _diagnosisHospitalId; } set { _diagnosisHospitalId = value; } }
            /// <summary>
            /// 诊断医师
            /// </summary>
            [DataMember]
            public string DiagnosisDoctor { get { return _diagnosisDoctor; } set { _diagnosisDoctor = value; } }
            /// <summary>
            /// 诊断医师id
            /// </summary>
            [DataMember]
            public string zd_ysid { get { return _zd_ysid; } set { _zd_ysid = value; } }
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
            /// Serialized under exactly the name last_modified because DataMember sets no Name.
            /// Nothing in this class updates it when another property changes, so callers set it
            /// themselves.
            /// </summary>
            [DataMember]
            public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }

            #endregion
    }
}
