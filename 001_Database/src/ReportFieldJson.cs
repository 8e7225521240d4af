/*
 * Holds four strings serialized as rq, zs, bs and yszd. Dates and counts are kept as text and
 * never parsed.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class ReportFieldJson
    {
        #region 私有变量

        private string _rq = String.Empty;

        private string _zs = String.Empty;

        private string _bs = String.Empty;

        private string _yszd = String.Empty;



        #endregion
        #region Public 属性


        /// <summary>
        /// 日期
        /// </summary>
        [DataMember(Name = "rq")]
        public string Date
        {
            // Date is text, so no format or calendar check happens; whatever string the producer
            // wrote is returned.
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
        /// 总数
        /// </summary>
        [DataMember(Name = "zs")]
        public string Total
        {
            // Total and Count hold text, so "" is a valid stored value and summing requires
            // parsing first. Joined as strings, "12" and "3" give "123".
            get
            {
                return _zs;
            }
            set
            {
                _zs = value;
            }
        }




        [DataMember(Name = "bs")]
        public string Count
        {
            get
            {
                return _bs;
            }
            set
            {
                _bs = value;
            }
        }




        [DataMember(Name = "yszd")]
        public string Field
        {
            get
            {
                return _yszd;
            }
            set
            {
                _yszd = value;
            }
        }


        #endregion
    }
}
