/*
 * Carries thirteen values, eleven strings, one DateTime and one bool, between callers and a
 * data-contract serializer. Most properties map a short wire key to a longer C# name. sw_tag,
 * sw_tag_key and sw_yhid carry no Name and so are serialized under their property names. No
 * property validates or converts its input.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class DISNoticeInfo
    {
        #region 私有变量

        /// <summary>
        /// Strings begin empty, so an untouched instance serializes "" for each of them.
        /// Deserialization through DataContractSerializer or DataContractJsonSerializer bypasses
        /// these initializers, so omitted members come back null.
        /// </summary>
        private string _yhid = string.Empty;

        private string _swid = String.Empty;

        private string _swlx = String.Empty;

        private string _swmc = String.Empty;

        private string _sw_tag = String.Empty;

        private string _sw_tag_key = String.Empty;

        private string _sw_yyid = String.Empty;

        private string _sw_yymc = String.Empty;

        private string _sw_yhid = String.Empty;

        /// <summary>
        /// The starting date comes from DefaultValue in eroStandComm. On a constructed object,
        /// comparing NoticeDate with DefaultValue.DefaultValueForNullDate shows whether it was set
        /// since construction, provided no caller assigns that same value.
        /// </summary>
        private DateTime _sw_rq = DefaultValue.DefaultValueForNullDate;

        private string _sw_sm = String.Empty;

        private bool _sw_dy = false;

        private string _bz = String.Empty;

        #endregion

        #region Public 属性

        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember(Name = "yhid")]
        public string NoticeUserId
        {
            get
            {
                return _yhid;
            }
            set
            {
                _yhid = value;
            }
        }




        [DataMember(Name = "swid")]
        public string NoticeId
        {
            get
            {
                return _swid;
            }
            set
            {
                _swid = value;
            }
        }




        [DataMember(Name = "swlx")]
        public string NoticeType
        {
            get
            {
                return _swlx;
            }
            set
            {
                _swlx = value;
            }
        }




        [DataMember(Name = "swmc")]
        public string NoticeName
        {
            get
            {
                return _swmc;
            }
            set
            {
                _swmc = value;
            }
        }




        /// <summary>
        /// Without a Name, the wire key is the property name itself, case included, so renaming
        /// sw_tag changes the serialized format.
        /// </summary>
        [DataMember]
        public string sw_tag
        {
            get
            {
                return _sw_tag;
            }
            set
            {
                _sw_tag = value;
            }
        }




        [DataMember]
        public string sw_tag_key
        {
            get
            {
                return _sw_tag_key;
            }
            set
            {
                _sw_tag_key = value;
            }
        }




        [DataMember(Name = "sw_yyid")]
        public string AppId
        {
            get
            {
                return _sw_yyid;
            }
            set
            {
                _sw_yyid = value;
            }
        }




        [DataMember(Name = "sw_yymc")]
        public string AppName
        {
            get
            {
                return _sw_yymc;
            }
            set
            {
                _sw_yymc = value;
            }
        }




        [DataMember]
        public string sw_yhid
        {
            get
            {
                return _sw_yhid;
            }
            set
            {
                _sw_yhid = value;
            }
        }




        [DataMember(Name = "sw_rq")]
        public DateTime NoticeDate
        {
            get
            {
                return _sw_rq;
            }
            set
            {
                _sw_rq = value;
            }
        }




        [DataMember(Name = "sw_sm")]
        public string NoticeDescription
        {
            get
            {
                return _sw_sm;
            }
            set
            {
                _sw_sm = value;
            }
        }




        /// <summary>
        /// A bool has no null state, so when "sw_dy" is absent from input the flag reads false, the
        /// same as on a fresh object.
        /// </summary>
        [DataMember(Name = "sw_dy")]
        public bool IsPrinted
        {
            get
            {
                return _sw_dy;
            }
            set
            {
                _sw_dy = value;
            }
        }




        /// <summary>
        /// 备注
        /// </summary>
        [DataMember(Name = "bz")]
        public string Remark
        {
            get
            {
                return _bz;
            }
            set
            {
                _bz = value;
            }
        }


        #endregion
    }
}
