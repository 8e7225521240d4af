/*
 * Holds one infant checkup record as a flat, serializable data object keyed by user, record and
 * file ids. It stores a vaccine name with a byte dosage, a screening count, several yes/no
 * examination flags and a note. Each [DataMember] property only reads or writes its own field, so
 * no values are checked, and the flags start false until callers set them.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class InfantCheckupRecord
    {
        private string _userId = string.Empty;
        private string _recordId = string.Empty;
        private string _fileId = string.Empty;
        /// <summary>
        /// The done and checked flags start false, so a newly built record reads as though nothing
        /// was performed until each flag is set.
        /// </summary>
        private bool _skinTestDone = false;
        private string _vaccineName = string.Empty;
        /// <summary>
        /// Dosage and NeonatalScreenCount are bytes, holding 0 to 255. Both start from
        /// DefaultValue.DefaultValueForByte rather than 0.
        /// </summary>
        private byte _dosage = DefaultValue.DefaultValueForByte;
        private byte _neonatalScreenCount = DefaultValue.DefaultValueForByte;
        private bool _maternalRecordChecked = false;
        private bool _developmentChecked = false;
        private bool _eyeExamDone = false;
        private bool _hearingExamDone = false;
        private bool _hepatitisVaccinated = false;
        /// <summary>
        /// Free text that is not linked to any flag.
        /// </summary>
        private string _recordNote = string.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Skipped by DataContractSerializer during deserialization, so absent members do not
        /// receive the initial values above.
        /// </summary>
        public InfantCheckupRecord()
        {
        }
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        [DataMember]
        public string RecordId
        {
            get { return _recordId; }
            set { _recordId = value; }
        }
        [DataMember]
        public string FileId
        {
            get { return _fileId; }
            set { _fileId = value; }
        }
        [DataMember]
        public bool SkinTestDone
        {
            get { return _skinTestDone; }
            set { _skinTestDone = value; }
        }
        [DataMember]
        public string VaccineName
        {
            get { return _vaccineName; }
            set { _vaccineName = value; }
        }
        [DataMember]
        public byte Dosage
        {
            get { return _dosage; }
            set { _dosage = value; }
        }
        [DataMember]
        public byte NeonatalScreenCount
        {
            get { return _neonatalScreenCount; }
            set { _neonatalScreenCount = value; }
        }
        [DataMember]
        public bool MaternalRecordChecked
        {
            get { return _maternalRecordChecked; }
            set { _maternalRecordChecked = value; }
        }
        [DataMember]
        public bool DevelopmentChecked
        {
            get { return _developmentChecked; }
            set { _developmentChecked = value; }
        }
        [DataMember]
        public bool EyeExamDone
        {
            get { return _eyeExamDone; }
            set { _eyeExamDone = value; }
        }
        [DataMember]
        public bool HearingExamDone
        {
            get { return _hearingExamDone; }
            set { _hearingExamDone = value; }
        }
        [DataMember]
        public bool HepatitisVaccinated
        {
            get { return _hepatitisVaccinated; }
            set { _hepatitisVaccinated = value; }
        }
        [DataMember]
        public string RecordNote
        {
            get { return _recordNote; }
            set { _recordNote = value; }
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
            // Never updated by the other setters. Callers keep it current themselves.
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
