/*
 * Carries a job level as an id string, a display name string and an int LevelNumber, each a data
 * member passed through its field unchanged. Nothing here keeps LevelNumber ordered or unique
 * across instances.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class JobLevel
    {
        private string _levelId = string.Empty;
        private string _levelName = string.Empty;
        private Int32 _levelNumber = eroStandComm.DefaultValue.DefaultValueForInt;

        #region 构造函数
        public JobLevel()
        { }
        #endregion
        #region Public Properties
        [DataMember]
        public string LevelId
        {
            get { return _levelId; }
            set { _levelId = value; }
        }
        [DataMember]
        public string LevelName
        {
            get { return _levelName; }
            set { _levelName = value; }
        }
        [DataMember]
        public int LevelNumber
        {
            get { return _levelNumber; }
            set { _levelNumber = value; }
        }
        #endregion
    }
}
