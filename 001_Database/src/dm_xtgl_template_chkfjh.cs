/*
 * Holds one template record as mutable DataMember properties for DataContractSerializer. The
 * fields group into text for the check, open-state values, a check count and frequency, department
 * id and name, creation data, a disabled flag, a status byte and a modification date. Every
 * property is a plain read and write of its private field, so defaults come only from the
 * initializers and no value is checked or kept in step with another.
 */
using System;
using System.Xml.Serialization;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Formatters.Binary;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Property names are the wire names, so the lowercase members title and cjrid serialize in
    /// lowercase, and members are written alphabetically because none sets Order.
    /// </summary>
    [DataContract]
    public class dm_xtgl_template_chkfjh
    {
        /// <summary>
        /// DataContractSerializer skips this constructor and the field initializers, so a member
        /// missing from a payload comes back null, false or zero instead of these defaults.
        /// </summary>
        public dm_xtgl_template_chkfjh()
        {
        }
        private string _userId = string.Empty;
        private string _templateId = string.Empty;
        /// <summary>
        /// IsOpen starts false and is independent of OpenCategory and OpenItem; setting it does not
        /// clear or fill them.
        /// </summary>
        private bool _isOpen = false;
        private string _title = string.Empty;
        private string _checkJudgement = string.Empty;
        private string _qualityTarget = string.Empty;
        private string _qualitySite = string.Empty;
        private string _requirement = string.Empty;
        private string _openCategory = string.Empty;
        private string _openItem = string.Empty;
        /// <summary>
        /// CheckCount starts from DefaultValue.DefaultValueForInt and is a plain int, not derived
        /// from CheckFrequency, which is free text.
        /// </summary>
        private int _checkCount = DefaultValue.DefaultValueForInt;
        private string _checkFrequency = string.Empty;
        /// <summary>
        /// DepartmentId and DepartmentName are stored separately. Changing the id does not update
        /// the name, so the caller must set both to keep them in step.
        /// </summary>
        private string _departmentId = string.Empty;
        private string _departmentName = string.Empty;
        private string _checkLocation = string.Empty;
        /// <summary>
        /// CreatedDate cannot be null, so an unset creation date holds this DefaultValue constant.
        /// </summary>
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Creator and cjrid are two independent strings, and setting one leaves the other as it
        /// was.
        /// </summary>
        private string _creator = string.Empty;
        private string _cjrid = string.Empty;
        private string _unitId = string.Empty;
        /// <summary>
        /// IsDisabled and IsOpen are separate flags that both start false; the class does not stop
        /// both from being true.
        /// </summary>
        private bool _isDisabled = false;
        /// <summary>
        /// Status is a byte, limited to 0 through 255; an unchecked (byte)256 stores 0.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// last_modified is not updated when other properties change, so the caller must set it.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        [DataMember]
        public string TemplateId
        {
            get { return _templateId; }
            set { _templateId = value; }
        }
        [DataMember]
        public bool IsOpen
        {
            get { return _isOpen; }
            set { _isOpen = value; }
        }
        [DataMember]
        public string title
        {
            get { return _title; }
            set { _title = value; }
        }
        [DataMember]
        public string CheckJudgement
        {
            get { return _checkJudgement; }
            set { _checkJudgement = value; }
        }
        [DataMember]
        public string QualityTarget
        {
            get { return _qualityTarget; }
            set { _qualityTarget = value; }
        }
        [DataMember]
        public string QualitySite
        {
            get { return _qualitySite; }
            set { _qualitySite = value; }
        }
        [DataMember]
        public string Requirement
        {
            get { return _requirement; }
            set { _requirement = value; }
        }
        [DataMember]
        public string OpenCategory
        {
            get { return _openCategory; }
            set { _openCategory = value; }
        }
        [DataMember]
        public string OpenItem
        {
            get { return _openItem; }
            set { _openItem = value; }
        }
        [DataMember]
        public int CheckCount
        {
            get { return _checkCount; }
            set { _checkCount = value; }
        }
        [DataMember]
        public string CheckFrequency
        {
            get { return _checkFrequency; }
            set { _checkFrequency = value; }
        }
        [DataMember]
        public string DepartmentId
        {
            get { return _departmentId; }
            set { _departmentId = value; }
        }
        [DataMember]
        public string DepartmentName
        {
            get { return _departmentName; }
            set { _departmentName = value; }
        }
        [DataMember]
        public string CheckLocation
        {
            get { return _checkLocation; }
            set { _checkLocation = value; }
        }
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        [DataMember]
        public string Creator
        {
            get { return _creator; }
            set { _creator = value; }
        }
        [DataMember]
        public string cjrid
        {
            get { return _cjrid; }
            set { _cjrid = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        [DataMember]
        public bool IsDisabled
        {
            get { return _isDisabled; }
            set { _isDisabled = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    } //end class

}
