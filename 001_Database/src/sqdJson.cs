/*
 * Data contract for a request form. It carries hospital, title, instrument, patient identity,
 * visit department, request type, exam site, specimen category, admission and bed numbers, the
 * cbzd, zssm and zztz texts, requested items, a list of warnings, and the visit date and doctor.
 * Its header fields overlap with hyjcReportJson and yxjcReportJson, but the classes share no base
 * type. All strings start empty and the warning list starts null.
 */
using System.Collections.Generic;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// sqd对象
    /// </summary>
    [DataContract]
    public class sqdJson
    {
        string _VisitHospital = string.Empty;
        [DataMember(Name = "jzyy")]
        public string VisitHospital{ set{  _VisitHospital=value ;}get{ return _VisitHospital; }}
        string _title = string.Empty;
        [DataMember]
        public string title{ set{  _title=value ;}get{ return _title; }}
        string _InstrumentName = string.Empty;
        [DataMember(Name = "yqmc")]
        public string InstrumentName{ set{  _InstrumentName=value ;}get{ return _InstrumentName; }}
        string _CardNo = string.Empty;
        [DataMember(Name = "kh")]
        public string CardNo { set { _CardNo = value; } get { return _CardNo; } }
        string _PatientName = string.Empty;
        [DataMember(Name = "xm")]
        public string PatientName { set { _PatientName = value; } get { return _PatientName; } }
        string _Gender = string.Empty;
        [DataMember(Name = "xb")]
        public string Gender { set { _Gender = value; } get { return _Gender; } }
        string _Age = string.Empty;
        [DataMember(Name = "nl")]
        public string Age{ set{  _Age=value ;}get{ return _Age; }}
        string _VisitDeptName = string.Empty;
        [DataMember(Name = "jzksmc")]
        public string VisitDeptName{ set{  _VisitDeptName=value ;}get{ return _VisitDeptName; }}
        /// <summary>
        /// Serialized as type, so consumers of the JSON see only that key and never the property
        /// name RequestType.
        /// </summary>
        string _RequestType = string.Empty;
        [DataMember(Name = "type")]
        public string RequestType{ set{  _RequestType=value ;}get{ return _RequestType; }}
        string _ExamSite = string.Empty;
        [DataMember(Name = "jcbw")]
        public string ExamSite { set { _ExamSite = value; } get { return _ExamSite; } }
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
        /// cbzd, zssm and zztz have no Name argument, so they are written under these exact
        /// property names.
        /// </summary>
        string _cbzd = string.Empty;
        [DataMember]
        public string cbzd{ set{  _cbzd=value ;}get{ return _cbzd; }}
        string _zssm = string.Empty;
        [DataMember]
        public string zssm { set { _zssm = value; } get { return _zssm; } }
        string _zztz = string.Empty;
        [DataMember]
        public string zztz{ set{  _zztz=value ;}get{ return _zztz; }}
        /// <summary>
        /// A single string, not a list, so several requested items must be combined into one text
        /// by the caller.
        /// </summary>
        string _RequestedItems = string.Empty;
        [DataMember(Name = "sqxm")]
        public string RequestedItems { set { _RequestedItems = value; } get { return _RequestedItems; } }
        /// <summary>
        /// Null until assigned. wxts serializes as null when no list is set, and adding a warning
        /// first requires creating the list.
        /// </summary>
        List<string> _Warnings = null;
        [DataMember(Name = "wxts")]
        public List<string> Warnings { set { _Warnings = value; } get { return _Warnings; } }
        /// <summary>
        /// The visit date is text; no parsing or format check is applied here.
        /// </summary>
        string _VisitDate = string.Empty;
        [DataMember(Name = "jzrq")]
        public string VisitDate { set { _VisitDate = value; } get { return _VisitDate; } }
        string _VisitDoctor = string.Empty;
        [DataMember(Name = "jzys")]
        public string VisitDoctor { set { _VisitDoctor = value; } get { return _VisitDoctor; } }
    }
}
