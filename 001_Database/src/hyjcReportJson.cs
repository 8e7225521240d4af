/*
 * Data contracts for a lab-style report. hyjcReportJson holds header fields and a list of
 * BloodItemObj rows under dataSource. The header covers hospital, title, instrument, patient
 * identity, department, specimen category, admission and bed numbers, and execution and review
 * details. Each BloodItemObj is one item line with sequence number, name, result, evaluation, unit
 * and reference flag. Header strings start empty, but the list starts null, so a caller must
 * create it before adding rows.
 */
using System.Collections.Generic;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class hyjcReportJson
    {
        string _VisitHospital = string.Empty;
        [DataMember(Name = "jzyy")]
        public string VisitHospital{ set{  _VisitHospital=value ;}get{ return _VisitHospital; }}
        /// <summary>
        /// title keeps its property name in the JSON because its DataMember has no Name; the other
        /// header members are renamed.
        /// </summary>
        string _title = string.Empty;
        [DataMember]
        public string title{ set{  _title=value ;}get{ return _title; }}
        string _InstrumentName = string.Empty;
        [DataMember(Name = "yqmc")]
        public string InstrumentName{ set{  _InstrumentName=value ;}get{ return _InstrumentName; }}
        string _CardNo = string.Empty;
        [DataMember(Name = "kh")]
        public string CardNo{ set{  _CardNo=value ;}get{ return _CardNo; }}
        string _PatientName = string.Empty;
        [DataMember(Name = "xm")]
        public string PatientName{ set{  _PatientName=value ;}get{ return _PatientName; }}
        string _Gender = string.Empty;
        [DataMember(Name = "xb")]
        public string Gender{ set{  _Gender=value ;}get{ return _Gender; }}
        string _Age = string.Empty;
        [DataMember(Name = "nl")]
        public string Age{ set{  _Age=value ;}get{ return _Age; }}
        string _VisitDeptName = string.Empty;
        [DataMember(Name = "jzksmc")]
        public string VisitDeptName{ set{  _VisitDeptName=value ;}get{ return _VisitDeptName; }}
        string _SpecimenCategory = string.Empty;
        [DataMember(Name = "bbfl")]
        public string SpecimenCategory { set { _SpecimenCategory = value; } get { return _SpecimenCategory; } }
        string _HospitalNo = string.Empty;
        [DataMember(Name = "zyh")]
        public string HospitalNo { set { _HospitalNo = value; } get { return _HospitalNo; } }
        string _BedNo = string.Empty;
        [DataMember(Name = "ch")]
        public string BedNo { set { _BedNo = value; } get { return _BedNo; } }
        /// <summary>
        /// Execution and review times are strings, so any date format supplied is written
        /// unchanged.
        /// </summary>
        string _ExecutedAt = string.Empty;
        [DataMember(Name = "zxsj")]
        public string ExecutedAt { set { _ExecutedAt = value; } get { return _ExecutedAt; } }
        string _ExecutingDoctor = string.Empty;
        [DataMember(Name = "zxys")]
        public string ExecutingDoctor { set { _ExecutingDoctor = value; } get { return _ExecutingDoctor; } }
        string _ReviewDoctor = string.Empty;
        [DataMember(Name = "shys")]
        public string ReviewDoctor { set { _ReviewDoctor = value; } get { return _ReviewDoctor; } }
        string _ReviewTime = string.Empty;
        [DataMember(Name = "shsj")]
        public string ReviewTime { set { _ReviewTime = value; } get { return _ReviewTime; } }
        /// <summary>
        /// Null by default rather than an empty list. dataSource serializes as null when no list is
        /// assigned, and calling Add before assigning a list throws NullReferenceException.
        /// </summary>
        List<BloodItemObj> _dataSource = null;
        [DataMember]
        public List<BloodItemObj> dataSource { set { _dataSource = value; } get { return _dataSource; } }
    }
    /// <summary>
    /// One row of dataSource, declared as its own data contract so each list element is written as
    /// an object with xh, xmmc, jg, pj, dw and ckbz.
    /// </summary>
    [DataContract]
    public class BloodItemObj
    {
        /// <summary>
        /// SequenceNo is a string here, while BloodDetailJson holds it as an int. Rows sorted by
        /// this field therefore compare as text, placing "10" before "2".
        /// </summary>
        string _SequenceNo = string.Empty;
        [DataMember(Name = "xh")]
        public string SequenceNo { set { _SequenceNo = value; } get { return _SequenceNo; } }
        string _ItemName = string.Empty;
        [DataMember(Name = "xmmc")]
        public string ItemName { set { _ItemName = value; } get { return _ItemName; } }
        string _Result = string.Empty;
        [DataMember(Name = "jg")]
        public string Result{set{ _Result = value; }get{ return _Result; }}
        string _Evaluation = string.Empty;
        [DataMember(Name = "pj")]
        public string Evaluation { set { _Evaluation = value; } get { return _Evaluation; } }
        string _MeasureUnit = string.Empty;
        [DataMember(Name = "dw")]
        public string MeasureUnit { set { _MeasureUnit = value; } get { return _MeasureUnit; } }
        /// <summary>
        /// Stored as free text; nothing here computes it from Result or the unit.
        /// </summary>
        string _ReferenceFlag = string.Empty;
        [DataMember(Name = "ckbz")]
        public string ReferenceFlag { set { _ReferenceFlag = value; } get { return _ReferenceFlag; } }
    }
}
