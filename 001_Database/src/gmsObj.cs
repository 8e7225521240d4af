/*
 * Holds four strings serialized as mobileNumber, content, key and dyb. The first two keep their
 * property names as wire keys, and the last two are renamed through their attributes.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class gmsObj
    {
        #region 私有变量

        /// <summary>
        /// No format or length check is applied to the number or the text; both are stored exactly
        /// as set.
        /// </summary>
        private string _mobileNumber = String.Empty;

        private string _content = String.Empty;

        private string _key = String.Empty;

        private string _dyb = String.Empty;



        #endregion

        #region Public 属性


        /// <summary>
        /// 手机号
        /// </summary>
        [DataMember]
        public string mobileNumber
        {
            get
            {
                return _mobileNumber;
            }
            set
            {
                _mobileNumber = value;
            }
        }




        /// <summary>
        /// 短信内容
        /// </summary>
        [DataMember]
        public string content
        {
            get
            {
                return _content;
            }
            set
            {
                _content = value;
            }
        }




        /// <summary>
        /// Key and Ledger serialize as "key" and "dyb", so only those Name strings, not the
        /// property names, must match the other side.
        /// </summary>
        [DataMember(Name = "key")]
        public string Key
        {
            get
            {
                return _key;
            }
            set
            {
                _key = value;
            }
        }




        [DataMember(Name = "dyb")]
        public string Ledger
        {
            get
            {
                return _dyb;
            }
            set
            {
                _dyb = value;
            }
        }


        #endregion
    }
}
