/*
 * Holds one statistics row as a small serializable set of values: identifiers for the user, data
 * item and archive, text for gender, category and type, two result flags, a last_modified stamp
 * and a status byte. Each public property reads and writes its private field directly. Every
 * property carries DataMember, so DataContractSerializer serializes all of them.
 */
using System;
using System.Data.SqlClient;
using System.Data.OleDb;

using eroStandComm;
using System.Data.Common;
using System.Runtime.Serialization;

namespace Database
{
    #region StatisticsAnalysisRecord
    [DataContract]
    public class StatisticsAnalysisRecord
    {
        #region -Model-

        string _userId = string.Empty;
        string _dataId = string.Empty;
        string _archiveId = string.Empty;
        string _gender = string.Empty;
        string _category = string.Empty;
        string _type = string.Empty;
        /// <summary>
        /// IsNormal and IsAbnormal are stored separately and nothing keeps them opposite, so a
        /// record can have both false, for example when no result was set, or both true.
        /// </summary>
        bool _isNormal = false;
        bool _isAbnormal = false;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Status is a byte, 0 to 255, starting at DefaultValue.DefaultValueForByte.
        /// </summary>
        byte _status = DefaultValue.DefaultValueForByte;

        #endregion

        #region -Constructor-

        /// <summary>
        /// Empty; defaults come from the field initializers, which DataContractSerializer skips,
        /// leaving missing strings null.
        /// </summary>
        public StatisticsAnalysisRecord()
        {
        }
        #endregion

        #region -Propertys-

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
        public string DataId
        {
            get
            {
                return _dataId;
            }

            set
            {
                _dataId = value;
            }
        }

        [DataMember]
        public string ArchiveId
        {
            get
            {
                return _archiveId;
            }

            set
            {
                _archiveId = value;
            }
        }

        [DataMember]
        public string Gender
        {
            get
            {
                return _gender;
            }

            set
            {
                _gender = value;
            }
        }

        [DataMember]
        public string Category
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

        [DataMember]
        public string Type
        {
            get
            {
                return _type;
            }

            set
            {
                _type = value;
            }
        }

        /// <summary>
        /// The flag reads false both on a new object and when absent from incoming data, since
        /// false is also the type default.
        /// </summary>
        [DataMember]
        public bool IsNormal
        {
            get
            {
                return _isNormal;
            }

            set
            {
                _isNormal = value;
            }
        }

        [DataMember]
        public bool IsAbnormal
        {
            get
            {
                return _isAbnormal;
            }

            set
            {
                _isAbnormal = value;
            }
        }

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
        #endregion
    }
    #endregion
}
