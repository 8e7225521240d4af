/*
 * Serializable header for one prescription, keyed by PrescriptionId. It carries PrescriptionNo,
 * department, prescriber, ChiefComplaint and Diagnosis text, and its PrescriptionOrderItem lines
 * share PrescriptionId, MedicalRecordId and OrderId. Each property simply reads or writes its
 * private field, so no relationship between the prescriber, dispenser and reviewer fields is
 * enforced. As in the sibling classes, initial values from eroStandComm's DefaultValue constants
 * hold only for objects built with new.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    [DataContract]
    public class PrescriptionOrderRecord
    {
        string _yhid = string.Empty;
        string _cfid = string.Empty;
        string _jzid = string.Empty;
        string _yzid = string.Empty;
        /// <summary>
        /// PrescriptionNo is a separate string from PrescriptionId. Nothing here derives one from
        /// the other or checks that either is unique.
        /// </summary>
        string _cfdh = string.Empty;
        string _cfksid = string.Empty;
        string _cfksmc = string.Empty;
        /// <summary>
        /// This is the only date besides last_modified: dispensing and review have names and ids
        /// here but no times.
        /// </summary>
        DateTime _cfsj = DefaultValue.DefaultValueForNullDate;
        string _cfysid = string.Empty;
        string _cfys = string.Empty;
        string _zs = string.Empty;
        string _zd = string.Empty;
        /// <summary>
        /// For the dispenser and reviewer, the name comes before the id, the reverse of cfysid
        /// before PrescriberName. This does not affect serialization, which sorts DataMember names
        /// alphabetically.
        /// </summary>
        string _fyys = string.Empty;
        string _fyysid = string.Empty;
        string _shys = string.Empty;
        string _shysid = string.Empty;
        string _bzsm = string.Empty;
        string _dwid = string.Empty;
        byte _zt = DefaultValue.DefaultValueForByte;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        public PrescriptionOrderRecord()
        {
        }
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string PrescriptionId
        {
            get { return _cfid; }
            set { _cfid = value; }
        }
        [DataMember]
        public string MedicalRecordId
        {
            get { return _jzid; }
            set { _jzid = value; }
        }
        [DataMember]
        public string OrderId
        {
            get { return _yzid; }
            set { _yzid = value; }
        }
        [DataMember]
        public string PrescriptionNo
        {
            get { return _cfdh; }
            set { _cfdh = value; }
        }
        [DataMember]
        public string DepartmentId
        {
            get { return _cfksid; }
            set { _cfksid = value; }
        }
        [DataMember]
        public string DepartmentName
        {
            get { return _cfksmc; }
            set { _cfksmc = value; }
        }
        [DataMember]
        public DateTime PrescribedAt
        {
            get { return _cfsj; }
            set { _cfsj = value; }
        }
        /// <summary>
        /// Lowercase names such as cfysid, fyysid and shysid are used verbatim as serialized
        /// element names, so renaming them changes the contract.
        /// </summary>
        [DataMember]
        public string cfysid
        {
            get { return _cfysid; }
            set { _cfysid = value; }
        }
        [DataMember]
        public string PrescriberName
        {
            get { return _cfys; }
            set { _cfys = value; }
        }
        [DataMember]
        public string ChiefComplaint
        {
            get { return _zs; }
            set { _zs = value; }
        }
        [DataMember]
        public string Diagnosis
        {
            get { return _zd; }
            set { _zd = value; }
        }
        [DataMember]
        public string DispenserName
        {
            get { return _fyys; }
            set { _fyys = value; }
        }
        [DataMember]
        public string fyysid
        {
            get { return _fyysid; }
            set { _fyysid = value; }
        }
        [DataMember]
        public string ReviewerName
        {
            get { return _shys; }
            set { _shys = value; }
        }
        [DataMember]
        public string shysid
        {
            get { return _shysid; }
            set { _shysid = value; }
        }
        [DataMember]
        public string Remarks
        {
            get { return _bzsm; }
            set { _bzsm = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// Any byte value is stored unchecked; the meaning of each code is not defined in this
        /// class.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
