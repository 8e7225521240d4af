/*
 * Holds one help entry: a title, remark and URL placed under a ParentId, with a byte Number for
 * ordering, plus a unit, status and update date. The properties are data members that read and
 * write their fields unchanged. Nothing here builds the tree, checks the URL or sorts by Number;
 * callers do all of that.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 帮助库
    /// </summary>
    [DataContract]
    public class dm_xtgl_help
    {
        /// <summary>
        /// The data contract deserializer does not run these initializers, so string members
        /// missing from the input are null.
        /// </summary>
        private string _userId = string.Empty;
        /// <summary>
        /// ParentId is only a string, and no check ties it to another entry.
        /// </summary>
        private string _parentId = string.Empty;
        /// <summary>
        /// Number is a byte, so an ordering number above 255 cannot be stored; an unchecked
        /// (byte)256 becomes 0.
        /// </summary>
        private byte _number = DefaultValue.DefaultValueForByte;
        private string _title = string.Empty;
        private string _remark = string.Empty;
        /// <summary>
        /// The URL is kept as a plain string. Nothing checks that it is well formed or absolute.
        /// </summary>
        private string _url = string.Empty;
        private string _unitId = string.Empty;
        /// <summary>
        /// Byte range 0 to 255. An int needs a cast to be assigned.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Starts at the DefaultValue null-date constant, but is DateTime.MinValue if missing from
        /// deserialized data.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Runs the initializers above and sets nothing else.
        /// </summary>
        public dm_xtgl_help() { }

        /// <summary>
        /// No DataMember gives a Name, so each serialized member is named exactly like its
        /// property.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get
            {
                return _userId;
            }
            set
            {
                _userId = value;
            }
        }

        [DataMember]
        public string ParentId
        {
            get
            {
                return _parentId;
            }
            set
            {
                _parentId = value;
            }
        }

        /// <summary>
        /// 序号
        /// </summary>
        [DataMember]
        public byte Number
        {
            get
            {
                return _number;
            }
            set
            {
                _number = value;
            }
        }

        /// <summary>
        /// 名称
        /// </summary>
        [DataMember]
        public string Title
        {
            get
            {
                return _title;
            }
            set
            {
                _title = value;
            }
        }

        /// <summary>
        /// 备注
        /// </summary>
        [DataMember]
        public string Remark
        {
            get
            {
                return _remark;
            }
            set
            {
                _remark = value;
            }
        }

        /// <summary>
        /// URL
        /// </summary>
        [DataMember]
        public string Url
        {
            get
            {
                return _url;
            }
            set
            {
                _url = value;
            }
        }

        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get
            {
                return _unitId;
            }
            set
            {
                _unitId = value;
            }
        }

        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public byte Status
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

        /// <summary>
        /// 更新日期
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            set
            {
                _last_modified = value;
            }
        }
    }
}
