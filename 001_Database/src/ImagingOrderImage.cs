/*
 * Serializable holder for one image entry, with pass-through properties over private fields and no
 * logic. It carries ImagingId, OrderId and MedicalRecordId like ImagingOrderRecord, so entries can
 * be matched to a record by those values. The HasImages flag on that record is separate, and
 * nothing here keeps the two in step.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    [DataContract]
    public class ImagingOrderImage
    {
        string _yhid = string.Empty;
        string _sjid = string.Empty;
        string _yxid = string.Empty;
        string _jzid = string.Empty;
        string _yzid = string.Empty;
        string _yxlx = string.Empty;
        /// <summary>
        /// The image is kept as a string, not bytes. The class does no encoding or size check, so
        /// whatever text the caller stores is serialized as is.
        /// </summary>
        string _img = string.Empty;
        byte _zt = DefaultValue.DefaultValueForByte;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        public ImagingOrderImage()
        {
        }
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string EventId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        [DataMember]
        public string ImagingId
        {
            get { return _yxid; }
            set { _yxid = value; }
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
        public string ImagingType
        {
            get { return _yxlx; }
            set { _yxlx = value; }
        }
        [DataMember]
        public string ImageData
        {
            get { return _img; }
            set { _img = value; }
        }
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
