/*
 * Holds one template detail row as a data-contract object whose [DataMember] properties only read
 * and write their private fields.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With no Order set, DataContractSerializer writes the members alphabetically: CreatedByName,
    /// CreatedDate, IsActive, ItemId, ParentId, SortOrder, Status, TemplateId, UserId.
    /// </summary>
    [DataContract]
    public class TemplateDetailRecord
    {
        public TemplateDetailRecord()
        { }
        #region Model
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _mbid = string.Empty;
        private string _xmid = string.Empty;
        /// <summary>
        /// SortOrder is a short starting at DefaultValue.DefaultValueForInt16. Nothing here keeps
        /// values unique, so two details can share the same position.
        /// </summary>
        private short _sx = DefaultValue.DefaultValueForInt16;
        private bool _ty = false;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        private string _scczyxm = string.Empty;
        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        [DataMember]
        public string ParentId
        {
            set { _sjid = value; }
            get { return _sjid; }
        }
        [DataMember]
        public string TemplateId
        {
            set { _mbid = value; }
            get { return _mbid; }
        }
        [DataMember]
        public string ItemId
        {
            set { _xmid = value; }
            get { return _xmid; }
        }
        [DataMember]
        public short SortOrder
        {
            set { _sx = value; }
            get { return _sx; }
        }
        [DataMember]
        public bool IsActive
        {
            // IsActive starts false, so a newly built detail reads as inactive until a caller sets
            // it.
            set { _ty = value; }
            get { return _ty; }
        }
        [DataMember]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }
        [DataMember]
        public DateTime CreatedDate
        {
            set { _scrq = value; }
            get { return _scrq; }
        }
        [DataMember]
        public string CreatedByName
        {
            set { _scczyxm = value; }
            get { return _scczyxm; }
        }
        #endregion Model
    }
}
