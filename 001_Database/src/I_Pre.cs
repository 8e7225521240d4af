/*
 * Holds one prescription: header values for patient, visit, prescriber, complaint, diagnosis,
 * dispensing and review, plus a list of ObjPreMx drug items. The header members match those of
 * ObjPre, and this class adds Supplement and PreMx. Strings start empty, the three times start at
 * the construction moment and the item list starts empty. Each property stores its value as given,
 * with no cross-checks between members.
 */
using System;
using System.Collections.Generic;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 处方主表推送（包含附表）
    /// </summary>
    public class I_Pre
    {
        #region 属性
        /// <summary>
        /// PatientID and RegisterId tie the prescription to a patient and a visit. Nothing here
        /// checks that they agree with any I_Patiens object.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 患者ID
        /// </summary>
        private string _PatientID = string.Empty;
        public string PatientID
        {
            get { return _PatientID; }
            set { _PatientID = value; }
        }
        [DataMember]
        /// <summary>
        /// 本次挂号ID
        /// </summary>
        private string _RegisterId = string.Empty;
        public string RegisterId
        {
            get { return _RegisterId; }
            set { _RegisterId = value; }
        }
        /// <summary>
        /// In this class Number is labelled as the outpatient number, while the same property name
        /// in I_Lis and I_Pacs is labelled as a test number. The name alone does not tell which
        /// meaning applies.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 门诊号
        /// </summary>
        private string _Number = string.Empty;
        public string Number
        {
            get { return _Number; }
            set { _Number = value; }
        }
        [DataMember]
        /// <summary>
        /// 标本ID
        /// </summary>
        private string _KeyValue = string.Empty;
        public string KeyValue
        {
            get { return _KeyValue; }
            set { _KeyValue = value; }
        }

        /// <summary>
        /// PreNo is a string with no uniqueness check here; two objects may carry the same
        /// prescription number.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 处方编号
        /// </summary>
        private string _PreNo = string.Empty;
        public string PreNo
        {
            get { return _PreNo; }
            set { _PreNo = value; }
        }
        [DataMember]
        /// <summary>
        /// 处方科室
        /// </summary>
        private string _PreDepartmentsName = string.Empty;
        public string PreDepartmentsName
        {
            get { return _PreDepartmentsName; }
            set { _PreDepartmentsName = value; }
        }

        [DataMember]
        /// <summary>
        /// 处方医生
        /// </summary>
        private string _PreDoctor = string.Empty;
        public string PreDoctor
        {
            get { return _PreDoctor; }
            set { _PreDoctor = value; }
        }
        /// <summary>
        /// PreTime, DispensingTime and ReviewerTime each take DateTime.Now at construction. A
        /// prescription that was never dispensed or reviewed still shows times close to its
        /// creation moment, not an empty value.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 处方时间
        /// </summary>
        private DateTime _PreTime = DateTime.Now;
        public DateTime PreTime
        {
            get { return _PreTime; }
            set { _PreTime = value; }
        }

        [DataMember]
        /// <summary>
        /// 主诉
        /// </summary>
        private string _ChiefComplaint = string.Empty;
        public string ChiefComplaint
        {
            get { return _ChiefComplaint; }
            set { _ChiefComplaint = value; }
        }
        /// <summary>
        /// Diagnosis and Supplement are separate strings, and nothing combines them. A reader
        /// wanting the full diagnosis must read both.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 初步诊断
        /// </summary>
        private string _Diagnosis = string.Empty;
        public string Diagnosis
        {
            get { return _Diagnosis; }
            set { _Diagnosis = value; }
        }

        [DataMember]
        /// <summary>
        /// 发药人
        /// </summary>
        private string _DispensingPerson = string.Empty;
        public string DispensingPerson
        {
            get { return _DispensingPerson; }
            set { _DispensingPerson = value; }
        }
        [DataMember]
        /// <summary>
        /// 发药时间
        /// </summary>
        private DateTime _DispensingTime = DateTime.Now;
        public DateTime DispensingTime
        {
            get { return _DispensingTime; }
            set { _DispensingTime = value; }
        }

        [DataMember]
        /// <summary>
        /// 审核人
        /// </summary>
        private string _Reviewer = string.Empty;
        public string Reviewer
        {
            get { return _Reviewer; }
            set { _Reviewer = value; }
        }
        [DataMember]
        /// <summary>
        /// 审核时间
        /// </summary>
        private DateTime _ReviewerTime = DateTime.Now;
        public DateTime ReviewerTime
        {
            get { return _ReviewerTime; }
            set { _ReviewerTime = value; }
        }

        [DataMember]
        /// <summary>
        /// 住院病区
        /// </summary>
        private string _InpatientArea = string.Empty;
        public string InpatientArea
        {
            get { return _InpatientArea; }
            set { _InpatientArea = value; }
        }


        /// <summary>
        /// Supplement exists on this class but not on ObjPre, so code that copies an I_Pre into an
        /// ObjPre has nowhere to put it.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 补充诊断
        /// </summary>
        private string _Supplement = string.Empty;
        public string Supplement
        {
            get { return _Supplement; }
            set { _Supplement = value; }
        }

        /// <summary>
        /// PreMx starts as an empty list, and the getter returns the same instance each time, so
        /// items added through it belong to this prescription.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 药品信息
        /// </summary>
        private List<ObjPreMx> _PreMx = new List<ObjPreMx>();
        public List<ObjPreMx> PreMx
        {
            get { return _PreMx; }
            // Assigning replaces the list object. If null is assigned, later Add calls through
            // PreMx throw.
            set { _PreMx = value; }
        }
        #endregion
    }
}
