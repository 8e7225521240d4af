/*
 * Describes one vaccination plan row: plan and vaccine type ids, an inoculation time and an age
 * unit as strings, two reserved bytes, a dose count and a modified date. It is Serializable with
 * no data contract, so field-based serialization writes every private field. The properties pass
 * values through without checks.
 */
using System;
using eroStandComm;

namespace Database
{
    [Serializable()]
    public class VaccinationPlan
    {
        private string _planId = string.Empty;
        private string _vaccineTypeId = string.Empty;
        /// <summary>
        /// InoculationTime and AgeUnit are separate pieces of text, and this class neither combines
        /// nor parses them.
        /// </summary>
        private string _inoculationTime = string.Empty;
        private string _ageUnit = string.Empty;
        private byte _reserved1 = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _reserved2 = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// DoseCount is a byte, so it holds 0 to 255. It is not checked against InoculationTimes on
        /// VaccineType.
        /// </summary>
        private byte _doseCount = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        #region 构造函数
        public VaccinationPlan()
        { }
        #endregion
        #region Public Properties
        public string PlanId
        {
            get { return _planId; }
            set { _planId = value; }
        }
        public string VaccineTypeId
        {
            get { return _vaccineTypeId; }
            set { _vaccineTypeId = value; }
        }
        public string InoculationTime
        {
            get { return _inoculationTime; }
            set { _inoculationTime = value; }
        }
        public string AgeUnit
        {
            get { return _ageUnit; }
            set { _ageUnit = value; }
        }
        public byte Reserved1
        {
            get { return _reserved1; }
            set { _reserved1 = value; }
        }
        public byte Reserved2
        {
            get { return _reserved2; }
            set { _reserved2 = value; }
        }
        public byte DoseCount
        {
            get { return _doseCount; }
            set { _doseCount = value; }
        }
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion
    }
}
