/*
 * Carries one nine-value record as a data contract. It is laid out like dm_xtgl_cyyz_gl, but yzid
 * takes the place of glmc and glys. Values are set only through the [DataMember] properties, with
 * no logic, validation or link between them.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class dm_xtgl_cyyz_mx
    {
        #region 变量域
        private string _yhid = String.Empty; 
        private string _sjid = String.Empty; 
        private string _mbid = String.Empty; 
        private string _yzid = String.Empty; 
        private bool _ty = false; 
        private string _dwid = String.Empty; 
        /// <summary>
        /// xh comes after dwid here, but the order of declaration has no effect on the wire. Data
        /// members without an Order are serialized alphabetically by name.
        /// </summary>
        private int _xh = DefaultValue.DefaultValueForInt; 
        private byte _zt = DefaultValue.DefaultValueForByte; 
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; 
        #endregion

        #region 构造函数
        public dm_xtgl_cyyz_mx()
        {
        } 
        #endregion
        
        #region 公共属性
        [DataMember]
        public string yhid { set { _yhid = value; } get { return _yhid; } }
        [DataMember]
        public string sjid { set { _sjid = value; } get { return _sjid; } }
        [DataMember]
        public string mbid { set { _mbid = value; } get { return _mbid; } }
        [DataMember]
        public string yzid { set { _yzid = value; } get { return _yzid; } }
        [DataMember]
        public bool ty { set { _ty = value; } get { return _ty; } }
        [DataMember]
        public string dwid { set { _dwid = value; } get { return _dwid; } }
        [DataMember]
        public int xh { set { _xh = value; } get { return _xh; } }
        /// <summary>
        /// zt is a byte, so it holds only 0 to 255. Its property checks nothing beyond what the
        /// type allows.
        /// </summary>
        [DataMember]
        public byte zt { set { _zt = value; } get { return _zt; } }
        [DataMember]
        public DateTime last_modified { set { _last_modified = value; } get { return _last_modified; } }
        #endregion
    }
}
