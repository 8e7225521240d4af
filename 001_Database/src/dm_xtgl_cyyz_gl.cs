/*
 * Carries one ten-value record as a data contract and follows the pattern of dm_xtgl_cyyz: each
 * private field starts at a default and is exposed by a [DataMember] property with no checks. It
 * shares yhid, mbid, xh, ty, dwid, zt and last_modified with dm_xtgl_cyyz and adds sjid, glmc and
 * glys.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class dm_xtgl_cyyz_gl
    {
        #region 变量域
        private string _yhid = String.Empty; 
        private string _sjid = String.Empty; 
        private string _mbid = String.Empty; 
        private string _glmc = String.Empty; 
        private string _glys = String.Empty; 
        private int _xh = DefaultValue.DefaultValueForInt; 
        /// <summary>
        /// ty starts false. Like every other member, it is written out even when it still holds its
        /// default, because EmitDefaultValue is left at true.
        /// </summary>
        private bool _ty = false; 
        private string _dwid = String.Empty; 
        private byte _zt = DefaultValue.DefaultValueForByte; 
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; 
        #endregion

        #region 构造函数
        /// <summary>
        /// DataContractSerializer runs neither this constructor nor the field initializers when it
        /// deserializes. A member missing from the input therefore comes back as null or
        /// default(T), not as String.Empty or a DefaultValue constant.
        /// </summary>
        public dm_xtgl_cyyz_gl()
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
        public string glmc { set { _glmc = value; } get { return _glmc; } }
        [DataMember]
        public string glys { set { _glys = value; } get { return _glys; } }
        [DataMember]
        public int xh { set { _xh = value; } get { return _xh; } }
        [DataMember]
        public bool ty { set { _ty = value; } get { return _ty; } }
        [DataMember]
        public string dwid { set { _dwid = value; } get { return _dwid; } }
        [DataMember]
        public byte zt { set { _zt = value; } get { return _zt; } }
        [DataMember]
        public DateTime last_modified { set { _last_modified = value; } get { return _last_modified; } }
        #endregion
    }
}
