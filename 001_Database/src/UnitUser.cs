/*
 * Links a system user to a unit as a serializable record. It holds the user id as key; unit and
 * region ids; unit and user codes; name, kind and level; contact data and flags; and the names of
 * the operators who created or last updated it. Every property reads and writes a single private
 * field without checks, and only the properties are data members. New objects start with empty
 * strings, false and DefaultValue constants, but DataContract deserialization does not run these
 * initializers, so absent members come back null or default.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 系统用户关系表
    /// </summary>
    [DataContract]
    public class UnitUser
    {
        private string _yhid = string.Empty;
        
        //用户ID[PK]
        [DataMember]
        public string UserId
        {
            get {return _yhid;}
            set {_yhid = value;}
        }

        /// <summary>
        /// UnitId and UnitCode are both kept; changing one does not update the other, so callers
        /// set them together.
        /// </summary>
        private string _dwid = string.Empty;
        
        //公司ID[NULL]
        [DataMember]
        public string UnitId
        {
            get {return _dwid;}
            set {_dwid = value;}
        }

        private string _dqid = string.Empty;
        
        //行政大区ID[NULL]
        [DataMember]
        public string RegionId
        {
            get {return _dqid;}
            set {_dqid = value;}
        }

        private string _dwdm = string.Empty;
        
        //单位代码[NULL]
        [DataMember]
        public string UnitCode
        {
            get {return _dwdm;}
            set {_dwdm = value;}
        }

        private string _yhdm = string.Empty;
        
        //用户代码[NULL]
        [DataMember]
        public string UserCode
        {
            get {return _yhdm;}
            set {_yhdm = value;}
        }

        private string _yhmc = string.Empty;
        
        //用户名称[NULL]
        [DataMember]
        public string UserName
        {
            get {return _yhmc;}
            set {_yhmc = value;}
        }

        private string _lx = string.Empty;
        
        //类型（企业、个人）[NULL]
        [DataMember]
        public string Kind
        {
            get {return _lx;}
            set {_lx = value;}
        }

        /// <summary>
        /// Level is a Byte, so any level number must fit in 0 to 255.
        /// </summary>
        private Byte _jb = DefaultValue.DefaultValueForByte;
        
        //级别（1级、2级）[NULL]
        [DataMember]
        public Byte Level
        {
            get {return _jb;}
            set {_jb = value;}
        }

        private string _yzbm = string.Empty;
        
        //邮政编码[NULL]
        [DataMember]
        public string PostalCode
        {
            get {return _yzbm;}
            set {_yzbm = value;}
        }

        private string _lxdh = string.Empty;
        
        //联系电话[NULL]
        [DataMember]
        public string Phone
        {
            get {return _lxdh;}
            set {_lxdh = value;}
        }

        private string _lxr = string.Empty;
        
        //联系人[NULL]
        [DataMember]
        public string Contact
        {
            get {return _lxr;}
            set {_lxr = value;}
        }

        private bool _sd = false;
        
        [DataMember]
        public bool IsPrimary
        {
            get {return _sd;}
            set {_sd = value;}
        }

        /// <summary>
        /// IsActive defaults to false, so a newly constructed user relation counts as inactive
        /// until it is set.
        /// </summary>
        private bool _zt = false;
        
        //是否启用[NULL]
        [DataMember]
        public bool IsActive
        {
            get {return _zt;}
            set {_zt = value;}
        }

        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        
        //创建日期[NULL]
        [DataMember]
        public DateTime CreatedDate
        {
            get {return _cjrq;}
            set {_cjrq = value;}
        }

        /// <summary>
        /// Audit here stores operator names, where OperationLogUnit stores operator ids, so the two
        /// records cannot be matched by operator without a lookup.
        /// </summary>
        private string _cjczyxm = string.Empty;
        
        //创建操作员姓名[NULL]
        [DataMember]
        public string CreatedByName
        {
            get {return _cjczyxm;}
            set {_cjczyxm = value;}
        }

        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        
        //更新日期[NULL]
        [DataMember]
        public DateTime UpdatedDate
        {
            get {return _gxrq;}
            set {_gxrq = value;}
        }

        private string _gxczyxm = string.Empty;
        
        //更新操作员姓名[NULL]
        [DataMember]
        public string UpdatedByName
        {
            get {return _gxczyxm;}
            set {_gxczyxm = value;}
        }

    }

}
