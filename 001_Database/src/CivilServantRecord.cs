/*
 * Groups a date and six strings that a data-contract serializer maps to the wire names rq, yz,
 * yzdw, ys, ysid, dwmc and dwid. Each property is a plain pass-through to its field. Nothing links
 * Auditor to AuditorId or UnitName to UnitId, so callers keep such pairs consistent themselves.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class CivilServantRecord
    {
        /// <summary>
        /// The date defaults to the local clock at construction, so an object built and serialized
        /// without setting RecordDate carries its creation time. Data-contract deserialization
        /// skips this initializer, leaving default(DateTime), which is DateTime.MinValue, when "rq"
        /// is missing.
        /// </summary>
        private DateTime _rq=DateTime.Now;
        private string _yz = String.Empty;
        private string _yzdw = String.Empty;
        private string _ys = String.Empty;
        private string _ysid = String.Empty;
        private string _dwmc = String.Empty;
        private string _dwid = String.Empty;

        #region Public 属性


        /// <summary>
        /// 日期
        /// </summary>
        [DataMember(Name = "rq")]
        public DateTime RecordDate
        {
            get
            {
                return _rq;
            }
            set
            {
                _rq = value;
            }
        }




        /// <summary>
        /// The stored value is exposed under the DataMember name, so renaming the C# property does
        /// not affect payloads.
        /// </summary>
        [DataMember(Name = "yz")]
        public string Verification
        {
            get
            {
                return _yz;
            }
            set
            {
                _yz = value;
            }
        }




        [DataMember(Name = "yzdw")]
        public string VerifyUnit
        {
            get
            {
                return _yzdw;
            }
            set
            {
                _yzdw = value;
            }
        }




        [DataMember(Name = "ys")]
        public string Auditor
        {
            get
            {
                return _ys;
            }
            set
            {
                _ys = value;
            }
        }




        [DataMember(Name = "ysid")]
        public string AuditorId
        {
            get
            {
                return _ysid;
            }
            set
            {
                _ysid = value;
            }
        }




        /// <summary>
        /// 单位名称
        /// </summary>
        [DataMember(Name = "dwmc")]
        public string UnitName
        {
            get
            {
                return _dwmc;
            }
            set
            {
                _dwmc = value;
            }
        }




        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember(Name = "dwid")]
        public string UnitId
        {
            get
            {
                return _dwid;
            }
            set
            {
                _dwid = value;
            }
        }



        #endregion
    }
}
