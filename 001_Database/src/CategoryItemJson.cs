/*
 * Carries five strings between code and a data-contract serializer, each written and read under
 * the short wire name in its DataMember attribute rather than under the property name. Every
 * property simply stores and returns its backing field, so whatever a caller or the deserializer
 * supplies, including null, is kept as given.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class CategoryItemJson
    {
        /// <summary>
        /// Starting each field at an empty string makes a freshly constructed instance serialize ""
        /// instead of null. DataContractSerializer and DataContractJsonSerializer create objects
        /// without running field initializers, so a member absent from the input stays null.
        /// </summary>
        private string _key = String.Empty;
        private string _yzid = String.Empty;
        private string _bzsm = String.Empty;

        private string _mc = string.Empty;
        private string _yzfl = string.Empty;

        #region Public 属性


        /// <summary>
        /// 主键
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




        /// <summary>
        /// The serializer matches on "yzid", so renaming ItemId leaves the wire format unchanged,
        /// while editing the Name string breaks existing payloads.
        /// </summary>
        [DataMember(Name = "yzid")]
        public string ItemId
        {
            get
            {
                return _yzid;
            }
            set
            {
                _yzid = value;
            }
        }




        /// <summary>
        /// 备注说明
        /// </summary>
        [DataMember(Name = "bzsm")]
        public string Remark
        {
            get
            {
                return _bzsm;
            }
            set
            {
                _bzsm = value;
            }
        }


        [DataMember(Name = "mc")]
        public string Name
        {
            get
            {
                return _mc;
            }
            set
            {
                _mc = value;
            }
        }

        [DataMember(Name = "yzfl")]
        public string Category
        {
            get
            {
                return _yzfl;
            }
            set
            {
                _yzfl = value;
            }
        }


        #endregion
    }
}
