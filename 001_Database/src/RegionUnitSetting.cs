/*
 * Records a region's unit assignment: parent and region ids, a byte AdminLevel, the xian_dwid,
 * shi_dwid and shdwid strings, two booleans and a region name. Each is a data member passed
 * through unchanged.
 */
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class RegionUnitSetting
    {
        private string _parentId = string.Empty;
        private string _regionId = string.Empty;
        private byte _adminLevel = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The three unit id strings are stored separately, with no check that they are filled
        /// together or that they differ.
        /// </summary>
        private string _xian_dwid = string.Empty;
        private string _shi_dwid = string.Empty;
        /// <summary>
        /// direct and IsGeneral both start false and are independent, so nothing here stops both
        /// from being true at once.
        /// </summary>
        private bool _direct = false;
        private bool _isGeneral = false;
        private string _regionName = string.Empty;
        private string _shdwid = string.Empty;

        #region 构造函数
        public RegionUnitSetting()
        { }
        #endregion
        #region Public Properties
        [DataMember]
        public string ParentId
        {
            get { return _parentId; }
            set { _parentId = value; }
        }
        [DataMember]
        public string RegionId
        {
            get { return _regionId; }
            set { _regionId = value; }
        }
        [DataMember]
        public byte AdminLevel
        {
            get { return _adminLevel; }
            set { _adminLevel = value; }
        }
        [DataMember]
        public string xian_dwid
        {
            get { return _xian_dwid; }
            set { _xian_dwid = value; }
        }
        [DataMember]
        public string shi_dwid
        {
            get { return _shi_dwid; }
            set { _shi_dwid = value; }
        }
        [DataMember]
        public bool direct
        {
            get { return _direct; }
            set { _direct = value; }
        }
        [DataMember]
        public bool IsGeneral
        {
            get { return _isGeneral; }
            set { _isGeneral = value; }
        }
        [DataMember]
        public string RegionName
        {
            get { return _regionName; }
            set { _regionName = value; }
        }
        [DataMember]
        public string shdwid
        {
            get { return _shdwid; }
            set { _shdwid = value; }
        }
        #endregion
    }
}
