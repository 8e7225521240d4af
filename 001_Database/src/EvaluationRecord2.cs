/*
 * Holds six strings and two dates for a data-contract serializer, each property passing its field
 * through unchanged under the wire name in its attribute.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class EvaluationRecord2
    {
        #region 私有变量

        private string _key = String.Empty;

        private string _dyb = String.Empty;

        private string _lbmc = String.Empty;

        /// <summary>
        /// Both dates start at DefaultValue.DefaultValueForNullDate from eroStandComm, so a
        /// never-set date on a constructed object equals that value. NextEvaluationDate is stored
        /// independently; nothing here ties it to EvaluationDate or orders it after that date.
        /// </summary>
        private DateTime _pgrq = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The score is kept as text and is never parsed or range-checked here. Arithmetic needs
        /// the caller to convert it first, and string order differs from numeric order: "9" sorts
        /// after "10".
        /// </summary>
        private string _pgzf = String.Empty;

        private string _pgdj = String.Empty;

        private string _pgys = String.Empty;

        private DateTime _pgrq_xc = DefaultValue.DefaultValueForNullDate;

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




        [DataMember(Name = "dyb")]
        public string Ledger
        {
            get
            {
                return _dyb;
            }
            set
            {
                _dyb = value;
            }
        }




        /// <summary>
        /// 评定类别 
        /// </summary>
        [DataMember(Name = "lbmc")]
        public string CategoryName
        {
            get
            {
                return _lbmc;
            }
            set
            {
                _lbmc = value;
            }
        }




        /// <summary>
        /// 评定日期
        /// </summary>
        [DataMember(Name = "pgrq")]
        public DateTime EvaluationDate
        {
            get
            {
                return _pgrq;
            }
            set
            {
                _pgrq = value;
            }
        }




        /// <summary>
        /// 评定总分
        /// </summary>
        [DataMember(Name = "pgzf")]
        public string EvaluationScore
        {
            get
            {
                return _pgzf;
            }
            set
            {
                _pgzf = value;
            }
        }




        /// <summary>
        /// 评定等级
        /// </summary>
        [DataMember(Name = "pgdj")]
        public string EvaluationGrade
        {
            get
            {
                return _pgdj;
            }
            set
            {
                _pgdj = value;
            }
        }




        /// <summary>
        /// Serialized as "pgys"; renaming the property does not change the payload.
        /// </summary>
        [DataMember(Name = "pgys")]
        public string EvaluationOpinion
        {
            get
            {
                return _pgys;
            }
            set
            {
                _pgys = value;
            }
        }




        /// <summary>
        /// 复查日期
        /// </summary>
        [DataMember(Name = "pgrq_xc")]
        public DateTime NextEvaluationDate
        {
            get
            {
                return _pgrq_xc;
            }
            set
            {
                _pgrq_xc = value;
            }
        }



        #endregion
    }
}
