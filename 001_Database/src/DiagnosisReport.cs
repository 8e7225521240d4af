/*
 * Holds one diagnosis entry as a plain data contract. Each value sits in a private backing field
 * and is exposed through a public get/set property marked [DataMember], and only those properties
 * are read and written by a DataContractSerializer. The fields themselves are not serialized.
 * There is no logic, validation or reference to other objects, so any agreement between members,
 * such as a physician name and its id, is up to the callers that fill it.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// [DataContract] makes serialization opt-in: a property added later without [DataMember] is
    /// silently left out of the data. With no Order given, members are written in alphabetical
    /// order of their names.
    /// </summary>
    [DataContract]
    public class DiagnosisReport
    {
        /// <summary>
        /// Does nothing itself; a new instance gets its starting values from the field
        /// initializers. DataContractSerializer runs neither this constructor nor the initializers
        /// when it deserializes, so a member missing from the incoming data ends up null, zero or
        /// DateTime.MinValue instead.
        /// </summary>
        public DiagnosisReport() { }
        /// <summary>
        /// 用户自己的id
        /// </summary>
        string _yhid = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        string _zdid = string.Empty;
        [DataMember]
        public string ReportId
        {
            get { return _zdid; }
            set { _zdid = value; }
        }
        string _ckid = string.Empty;
        [DataMember]
        public string CheckId
        {
            get { return _ckid; }
            set { _ckid = value; }
        }
        string _grid = string.Empty;
        [DataMember]
        public string PatientId
        {
            get { return _grid; }
            set { _grid = value; }
        }

        /// <summary>
        /// Starts at DefaultValue.DefaultValueForNullDate. Code that tests whether a date was set
        /// should compare against that same constant, not against a value of its own.
        /// </summary>
        DateTime _zdrq = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ReportDate
        {
            get { return _zdrq; }
            set { _zdrq = value; }
        }

        string _zdys = string.Empty;
        [DataMember]
        public string Physician
        {
            get { return _zdys; }
            set { _zdys = value; }
        }
        /// <summary>
        /// Stored apart from Physician, and nothing keeps the name and the id in step, so change
        /// them together.
        /// </summary>
        string _zdysid = string.Empty;
        [DataMember]
        public string PhysicianId
        {
            get { return _zdysid; }
            set { _zdysid = value; }
        }
        string _zs = string.Empty;
        [DataMember]
        public string ChiefComplaint
        {
            get { return _zs; }
            set { _zs = value; }
        }
        string _bs = string.Empty;
        [DataMember]
        public string MedicalHistory
        {
            get { return _bs; }
            set { _bs = value; }
        }
        string _bqzd = string.Empty;
        [DataMember]
        public string DiseaseDiagnosis
        {
            get { return _bqzd; }
            set { _bqzd = value; }
        }
        string _bqdj = string.Empty;
        [DataMember]
        public string DiseaseGrade
        {
            get { return _bqdj; }
            set { _bqdj = value; }
        }

        string _bzsm = string.Empty;
        [DataMember]
        public string Remarks
        {
            get { return _bzsm; }
            set { _bzsm = value; }
        }
        bool _hljh = false;
        [DataMember]
        public bool NursingPlanRequired
        {
            get { return _hljh; }
            set { _hljh = value; }
        }
        string _hljh_dybid = string.Empty;
        /// <summary>
        /// With no Name on [DataMember], the property name hljh_dybid is also the serialized member
        /// name, so renaming the property changes the data contract.
        /// </summary>
        [DataMember]
        public string hljh_dybid
        {
            get { return _hljh_dybid; }
            set { _hljh_dybid = value; }
        }
        bool _yz = false;
        [DataMember]
        public bool IsPrescribed
        {
            get { return _yz; }
            set { _yz = value; }
        }
        bool _yz_zx = false;
        /// <summary>
        /// Independent of IsPrescribed: either flag can be true or false whatever the other holds.
        /// </summary>
        [DataMember]
        public bool IsPrescribedNow
        {
            get { return _yz_zx; }
            set { _yz_zx = value; }
        }
        /// <summary>
        /// 当前记录单位的id
        /// </summary>
        string _dwid = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// 最后更新时间
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// No setter in this class touches this value, so whoever changes the record must set it.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// A byte holds 0 to 255. Converting an int needs a cast, and an unchecked (byte)300 wraps
        /// to 44.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
    }
}
