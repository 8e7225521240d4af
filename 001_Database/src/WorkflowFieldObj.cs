/*
 * Carries nine strings and one selectJson value through a data-contract serializer. Each property
 * only stores and returns its field. The process start and end times are text, so nothing here
 * parses them or checks that ProcessEndTime follows ProcessStartTime.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class WorkflowFieldObj
    {
        private string _sjid = String.Empty;
        private string _dxlb_id = String.Empty;
        private string _jblx = String.Empty;
        private string _lc = String.Empty;
        private string _lc_kssj = String.Empty;
        /// <summary>
        /// Unlike the string fields, this one starts null, so a constructed object serializes
        /// "ywid" as null until BusinessId is assigned. Code reading it must check for null first.
        /// </summary>
        private selectJson _ywid = null;
        private string _jl = String.Empty;
        private string _jl_dw = String.Empty;
        private string _zllx = String.Empty;
        private string _lc_jssj = String.Empty;

        #region Public 属性

        /// <summary>
        /// EventId is serialized as "sjid"; renaming the property leaves payloads intact.
        /// </summary>
        [DataMember(Name = "sjid")]
        public string EventId
        {
            get
            {
                return _sjid;
            }
            set
            {
                _sjid = value;
            }
        }




        /// <summary>
        /// 对象类别表ID
        /// </summary>
        [DataMember(Name = "dxlb_id")]
        public string ObjectTypeId
        {
            get
            {
                return _dxlb_id;
            }
            set
            {
                _dxlb_id = value;
            }
        }




        [DataMember(Name = "jblx")]
        public string BasicType
        {
            get
            {
                return _jblx;
            }
            set
            {
                _jblx = value;
            }
        }




        /// <summary>
        /// 流程
        /// </summary>
        [DataMember(Name = "lc")]
        public string Process
        {
            get
            {
                return _lc;
            }
            set
            {
                _lc = value;
            }
        }




        /// <summary>
        /// 流程开始时间
        /// </summary>
        [DataMember(Name = "lc_kssj")]
        public string ProcessStartTime
        {
            get
            {
                return _lc_kssj;
            }
            set
            {
                _lc_kssj = value;
            }
        }




        /// <summary>
        /// 业务ID
        /// </summary>
        [DataMember(Name = "ywid")]
        public selectJson BusinessId
        {
            // The serializer can write this member only if selectJson is itself a serializable
            // contract type.
            get
            {
                return _ywid;
            }
            set
            {
                _ywid = value;
            }
        }




        /// <summary>
        /// Record and RecordUnit are separate strings, so a value and its unit are stored apart and
        /// nothing here keeps them in step.
        /// </summary>
        [DataMember(Name = "jl")]
        public string Record
        {
            get
            {
                return _jl;
            }
            set
            {
                _jl = value;
            }
        }




        [DataMember(Name = "jl_dw")]
        public string RecordUnit
        {
            get
            {
                return _jl_dw;
            }
            set
            {
                _jl_dw = value;
            }
        }




        [DataMember(Name = "zllx")]
        public string Category
        {
            get
            {
                return _zllx;
            }
            set
            {
                _zllx = value;
            }
        }




        /// <summary>
        /// 流程结束时间
        /// </summary>
        [DataMember(Name = "lc_jssj")]
        public string ProcessEndTime
        {
            get
            {
                return _lc_jssj;
            }
            set
            {
                _lc_jssj = value;
            }
        }



        #endregion
    }
}
