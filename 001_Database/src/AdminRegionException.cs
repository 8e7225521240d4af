/*
 * A small serializable record with pass-through properties and no behaviour. Despite its name it
 * does not derive from System.Exception, so it cannot be thrown or caught.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Deserialized instances skip the field initializers below, so missing members arrive as null
    /// strings, a zero Status byte and default(DateTime).
    /// </summary>
    [DataContract]
    public class AdminRegionException
    {
        private string _yhid = string.Empty;
        private string _xzdqid = string.Empty;
        private string _pqyylb = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        public AdminRegionException() { }

        [DataMember]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember]
        public string RegionId { get { return _xzdqid; } set { _xzdqid = value; } }
        [DataMember]
        public string ExemptionCategory { get { return _pqyylb; } set { _pqyylb = value; } }
        [DataMember]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        [DataMember]
        public byte Status { get { return _zt; } set { _zt = value; } }
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
