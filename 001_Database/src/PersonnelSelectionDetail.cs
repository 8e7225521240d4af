/*
 * Describes one line item: a user, data and batch id, a sequence number, a category code, code and
 * name, a not-applicable flag, and the recorded result, score and remark, plus status and deletion
 * fields. Each property is a plain get/set over a private field and a DataMember, as in
 * PersonnelProfile. Strings start as string.Empty, and numbers and dates start from
 * eroStandComm.DefaultValue constants.
 */
using System;

namespace Database
{
    [System.Runtime.Serialization.DataContract]
    public class PersonnelSelectionDetail
    {
        /// <summary>
        /// Does nothing. DataContractSerializer skips both this constructor and the field
        /// initializers, so strings absent from the input come back null rather than empty.
        /// </summary>
        public PersonnelSelectionDetail()
        {
        }

        private string _userId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        private string _dataId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string DataId
        {
            get { return _dataId; }
            set { _dataId = value; }
        }

        private string _batchId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string BatchId
        {
            get { return _batchId; }
            set { _batchId = value; }
        }

        /// <summary>
        /// SequenceNo is a byte, so it can hold only 256 distinct values, 0 to 255. An unchecked
        /// cast from a larger int wraps: (byte)256 gives 0.
        /// </summary>
        private byte _sequenceNo = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte SequenceNo
        {
            get { return _sequenceNo; }
            set { _sequenceNo = value; }
        }

        private string _categoryCode = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string CategoryCode
        {
            get { return _categoryCode; }
            set { _categoryCode = value; }
        }

        private string _code = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Code
        {
            get { return _code; }
            set { _code = value; }
        }

        private string _name = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Name
        {
            get { return _name; }
            set { _name = value; }
        }

        /// <summary>
        /// Nothing here ties IsNotApplicable to Result or Score; setting the flag leaves both
        /// unchanged.
        /// </summary>
        private bool _isNotApplicable = false;
        [System.Runtime.Serialization.DataMember]
        public bool IsNotApplicable
        {
            get { return _isNotApplicable; }
            set { _isNotApplicable = value; }
        }

        private string _result = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Result
        {
            get { return _result; }
            set { _result = value; }
        }

        /// <summary>
        /// Score has the same 0 to 255 byte range and DefaultValueForByte seed as
        /// PersonnelProfile.Score.
        /// </summary>
        private byte _score = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte Score
        {
            get { return _score; }
            set { _score = value; }
        }

        private string _remark = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }

        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

        private string _unitId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// Unlike the other two classes, this one has no created or updated audit fields. Only
        /// Version, the deletion pair and last_modified carry that kind of data.
        /// </summary>
        private DateTime _version = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime Version
        {
            get { return _version; }
            set { _version = value; }
        }

        private DateTime _deletedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime DeletedDate
        {
            get { return _deletedDate; }
            set { _deletedDate = value; }
        }

        private string _deletedByName = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string DeletedByName
        {
            get { return _deletedByName; }
            set { _deletedByName = value; }
        }

        /// <summary>
        /// Serialized under the name last_modified exactly as spelled, so both sides of an exchange
        /// see this casing.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
