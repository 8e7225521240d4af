/*
 * Holds two strings, serialized as "dxlbid" and "status", each stored and returned as given.
 */
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class OperationPermissionObj
    {
        private string _dxlbid = string.Empty;
        private string _status = string.Empty;

        #region Public 属性


        /// <summary>
        /// 对象类别表ID
        /// </summary>
        [DataMember(Name = "dxlbid")]
        public string ObjectTypeId
        {
            get
            {
                return _dxlbid;
            }
            set
            {
                _dxlbid = value;
            }
        }




        /// <summary>
        /// 在用状态
        /// </summary>
        [DataMember]
        public string status
        {
            get
            {
                return _status;
            }
            set
            {
                _status = value;
            }
        }



        #endregion
    }
}
