/*
 * Holds three strings and two integers serialized under key, mkid, unit, qsz and zzz. Each
 * property is a plain pass-through to its field.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class ItemSpecJson
    {

        #region 私有变量

        private string _key = String.Empty;

        private string _mkid = String.Empty;

        private string _unit = String.Empty;

        /// <summary>
        /// Both integers start at DefaultValue.DefaultValueForInt from eroStandComm. Data-contract
        /// deserialization skips this initializer, so a payload missing "qsz" or "zzz" yields 0,
        /// which may differ from the constructed default.
        /// </summary>
        private int _qsz = DefaultValue.DefaultValueForInt;

        private int _zzz = DefaultValue.DefaultValueForInt;

        #endregion

        #region Public 属性

        /// <summary>
        /// 主键ID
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
        /// 模块id
        /// </summary>
        [DataMember(Name = "mkid")]
        public string ModuleId
        {
            get
            {
                return _mkid;
            }
            set
            {
                _mkid = value;
            }
        }




        [DataMember(Name = "unit")]
        public string Unit
        {
            get
            {
                return _unit;
            }
            set
            {
                _unit = value;
            }
        }




        /// <summary>
        /// 起始值
        /// </summary>
        [DataMember(Name = "qsz")]
        public int MinimumValue
        {
            // MinimumValue and MaximumValue are set independently, so nothing here keeps the first
            // at or below the second. A caller reading both must handle values such as 10 and 5
            // arriving in that order.
            get
            {
                return _qsz;
            }
            set
            {
                _qsz = value;
            }
        }




        /// <summary>
        /// 终止值
        /// </summary>
        [DataMember(Name = "zzz")]
        public int MaximumValue
        {
            get
            {
                return _zzz;
            }
            set
            {
                _zzz = value;
            }
        }



        #endregion
    }
}
