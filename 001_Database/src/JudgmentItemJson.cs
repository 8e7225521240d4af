/*
 * Carries four strings and a flag through a data-contract serializer. Only Code is mapped to an
 * explicit wire name ("code"); category, group, keyvalue and value serialize under their own
 * lowercase property names.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class JudgmentItemJson
    {
        private string _category = String.Empty;
        private bool _group = false;
        private string _keyvalue = String.Empty;
        private string _code = String.Empty;
        private string _value = String.Empty;



        #region Public 属性


        /// <summary>
        /// 类型
        /// </summary>
        [DataMember]
        public string category
        {
            get
            {
                return _category;
            }
            set
            {
                _category = value;
            }
        }




        /// <summary>
        /// Being a bool, group serializes as false when unset and cannot represent a missing value.
        /// </summary>
        [DataMember]
        public bool group
        {
            get
            {
                return _group;
            }
            set
            {
                _group = value;
            }
        }




        [DataMember]
        public string keyvalue
        {
            get
            {
                return _keyvalue;
            }
            set
            {
                _keyvalue = value;
            }
        }




        /// <summary>
        /// 评定代码
        /// </summary>
        [DataMember(Name = "code")]
        public string Code
        {
            get
            {
                return _code;
            }
            set
            {
                _code = value;
            }
        }




        /// <summary>
        /// 评定结果
        /// </summary>
        [DataMember]
        public string value
        {
            get
            {
                return _value;
            }
            set
            {
                // Inside this setter, value is the implicit setter parameter, not the property
                // named value, so the line stores the incoming argument rather than calling the
                // property again.
                _value = value;
            }
        }



        #endregion
    }
}
