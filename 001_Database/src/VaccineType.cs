/*
 * Holds one vaccine type: id, number, pinyin code and name strings, and a byte count of
 * inoculations. It also has free-text fields for site, method, dose, instructions, notes and
 * adverse reactions, plus a status, an in-use flag and a modified date. It is Serializable without
 * a data contract, so serializers using that model write each private field by name. Its
 * VaccineTypeId matches the field of the same name on VaccinationPlan, but neither class enforces
 * that link.
 */
using System;
using eroStandComm;

namespace Database
{
    [Serializable()]
    public class VaccineType
    {
        private string _vaccineTypeId = string.Empty;
        private string _vaccineNumber = string.Empty;
        private string _pinyinCode = string.Empty;
        private string _vaccineName = string.Empty;
        /// <summary>
        /// InoculationTimes is a byte, so values above 255 cannot be stored, and no minimum is
        /// enforced.
        /// </summary>
        private byte _inoculationTimes = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _inoculationSite = string.Empty;
        private string _inoculationMethod = string.Empty;
        /// <summary>
        /// InoculationDose is a string, so any numeric dose is kept as text and not parsed here.
        /// </summary>
        private string _inoculationDose = string.Empty;
        private string _inoculationInstructions = string.Empty;
        private string _managementNote = string.Empty;
        private string _notes = string.Empty;
        private string _adverseReaction = string.Empty;
        /// <summary>
        /// Status and IsInUse are separate: setting either one leaves the other unchanged, and
        /// IsInUse starts false.
        /// </summary>
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private bool _isInUse = false;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        #region 构造函数
        /// <summary>
        /// The constructor is empty, so every field keeps its initializer until a setter runs.
        /// </summary>
        public VaccineType()
        { }
        #endregion
        #region Public Properties
        public string VaccineTypeId
        {
            get { return _vaccineTypeId; }
            set { _vaccineTypeId = value; }
        }
        public string VaccineNumber
        {
            get { return _vaccineNumber; }
            set { _vaccineNumber = value; }
        }
        public string PinyinCode
        {
            get { return _pinyinCode; }
            set { _pinyinCode = value; }
        }
        public string VaccineName
        {
            get { return _vaccineName; }
            set { _vaccineName = value; }
        }
        public byte InoculationTimes
        {
            get { return _inoculationTimes; }
            set { _inoculationTimes = value; }
        }
        public string InoculationSite
        {
            get { return _inoculationSite; }
            set { _inoculationSite = value; }
        }
        public string InoculationMethod
        {
            get { return _inoculationMethod; }
            set { _inoculationMethod = value; }
        }
        public string InoculationDose
        {
            get { return _inoculationDose; }
            set { _inoculationDose = value; }
        }
        public string InoculationInstructions
        {
            get { return _inoculationInstructions; }
            set { _inoculationInstructions = value; }
        }
        public string ManagementNote
        {
            get { return _managementNote; }
            set { _managementNote = value; }
        }
        public string Notes
        {
            get { return _notes; }
            set { _notes = value; }
        }
        public string AdverseReaction
        {
            get { return _adverseReaction; }
            set { _adverseReaction = value; }
        }
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        public bool IsInUse
        {
            get { return _isInUse; }
            set { _isInUse = value; }
        }
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion
    }
}
