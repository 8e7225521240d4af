/*
 * Holds one definition record as plain mutable strings plus a status byte and a last-modified
 * date, each exposed as a DataMember property for DataContractSerializer. Defaults come only from
 * the field initializers, and no property validates or derives a value.
 */
using System;
using System.Xml.Serialization;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Formatters.Binary;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Property names double as wire names, and members serialize in alphabetical order because
    /// none sets Order.
    /// </summary>
    [DataContract]
    public class RtbwDefinition
    {
        /// <summary>
        /// When DataContractSerializer deserializes, it skips this constructor and the field
        /// initializers, so missing strings come back null.
        /// </summary>
        public RtbwDefinition()
        {
        }
        private string _userId = string.Empty;
        private string _code = string.Empty;
        private string _dateCategory = string.Empty;
        private string _sectionName = string.Empty;
        private string _sectionCode = string.Empty;
        private string _remark = string.Empty;
        private string _unitId = string.Empty;
        /// <summary>
        /// A byte limits Status to 0 through 255; an unchecked (byte)256 stores 0.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// An unset date holds this DefaultValue constant, because DateTime cannot be null.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        [DataMember]
        public string Code
        {
            get { return _code; }
            set { _code = value; }
        }
        [DataMember]
        public string DateCategory
        {
            get { return _dateCategory; }
            set { _dateCategory = value; }
        }
        [DataMember]
        public string SectionName
        {
            get { return _sectionName; }
            set { _sectionName = value; }
        }
        [DataMember]
        public string SectionCode
        {
            get { return _sectionCode; }
            set { _sectionCode = value; }
        }
        [DataMember]
        public string Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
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
