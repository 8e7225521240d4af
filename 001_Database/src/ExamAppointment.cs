/*
 * Holds one exam appointment record as a plain data carrier, where each property wraps a private
 * backing field and stores any value, including null, as given. The [DataContract] and
 * [DataMember] attributes let DataContractSerializer read and write it, using each property's name
 * as the serialized element name. String fields start as String.Empty, while the DateTime and Byte
 * fields take their start values from DefaultValue in the eroStandComm namespace.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No Name or Namespace is set, so the contract name is the class name and its namespace comes
    /// from the CLR namespace Database. Renaming either one changes the serialized form.
    /// </summary>
    [DataContract]
    
    public class ExamAppointment
    {
        /// <summary>
        /// Empty body, because the start values come from the field initializers.
        /// DataContractSerializer runs neither this constructor nor those initializers when it
        /// builds an instance, so a member missing from the payload comes back as null or
        /// default(T) instead.
        /// </summary>
        public ExamAppointment()
        {
        }

        private String _userId = String.Empty;
        [DataMember]
        public String UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
       
        private String _examId = String.Empty;
        [DataMember]
        public String ExamId
        {
            get { return _examId; }
            set { _examId = value; }
        }
       
        private String _categoryId = String.Empty;
        [DataMember]
        public String CategoryId
        {
            get { return _categoryId; }
            set { _categoryId = value; }
        }

        private String _categoryName = String.Empty;
        [DataMember]
        public String CategoryName
        {
            get { return _categoryName; }
            set { _categoryName = value; }
        }
       
        private String _itemId = String.Empty;
        [DataMember]
        public String ItemId
        {
            get { return _itemId; }
            set { _itemId = value; }
        }
       
        private String _itemName = String.Empty;
        [DataMember]
        public String ItemName
        {
            get { return _itemName; }
            set { _itemName = value; }
        }
       
        private String _precautions = String.Empty;
        [DataMember]
        public String Precautions
        {
            get { return _precautions; }
            set { _precautions = value; }
        }
       
        private String _dateCategory = String.Empty;
        [DataMember]
        public String DateCategory
        {
            get { return _dateCategory; }
            set { _dateCategory = value; }
        }
       
        private String _openType = String.Empty;
        [DataMember]
        public String OpenType
        {
            get { return _openType; }
            set { _openType = value; }
        }
       
        private String _remark = String.Empty;
        [DataMember]
        public String Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }
       
        private DateTime _createdTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CreatedTime
        {
            get { return _createdTime; }
            set { _createdTime = value; }
        }
       
        private String _creatorName = String.Empty;
        [DataMember]
        public String CreatorName
        {
            get { return _creatorName; }
            set { _creatorName = value; }
        }
       
        /// <summary>
        /// Serialized as cjrid, separate from CreatorName. No member here sets an Order, so the
        /// serializer writes all of them alphabetically rather than in source order.
        /// </summary>
        private String _cjrid = String.Empty;
        [DataMember]
        public String cjrid
        {
            get { return _cjrid; }
            set { _cjrid = value; }
        }
       
        private String _unitId = String.Empty;
        [DataMember]
        public String UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
       
        private Byte _statusCode = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte StatusCode
        {
            get { return _statusCode; }
            set { _statusCode = value; }
        }
       
        /// <summary>
        /// Only stored, never updated by this class when another property changes.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    }
}
