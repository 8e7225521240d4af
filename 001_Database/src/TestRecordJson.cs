/*
 * Holds five strings serialized as ccid, ccmc, ksbz, kssj and cxl. StartTime and Attempts are also
 * strings, so any time or number they carry passes through unparsed.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class TestRecordJson
    {
        /// <summary>
        /// Fields begin empty on construction. Data-contract deserialization skips initializers, so
        /// a member missing from the input comes back null rather than "".
        /// </summary>
        private string _ccid = String.Empty;
        private string _ccmc = String.Empty;
        private string _ksbz = String.Empty;
        private string _kssj = String.Empty;
        private string _cxl = String.Empty;

        #region Public 属性


        /// <summary>
        /// 测查ID
        /// </summary>
        [DataMember(Name = "ccid")]
        public string TestId
        {
            get
            {
                return _ccid;
            }
            set
            {
                _ccid = value;
            }
        }




        /// <summary>
        /// 测查名称
        /// </summary>
        [DataMember(Name = "ccmc")]
        public string TestName
        {
            get
            {
                return _ccmc;
            }
            set
            {
                _ccmc = value;
            }
        }




        /// <summary>
        /// ExamFlag is a string rather than a bool, so any text is accepted and callers decide
        /// which values count as set.
        /// </summary>
        [DataMember(Name = "ksbz")]
        public string ExamFlag
        {
            get
            {
                return _ksbz;
            }
            set
            {
                _ksbz = value;
            }
        }




        /// <summary>
        /// 开始时间
        /// </summary>
        [DataMember(Name = "kssj")]
        public string StartTime
        {
            get
            {
                return _kssj;
            }
            set
            {
                _kssj = value;
            }
        }




        [DataMember(Name = "cxl")]
        public string Attempts
        {
            get
            {
                return _cxl;
            }
            set
            {
                _cxl = value;
            }
        }



        #endregion
    }
}
