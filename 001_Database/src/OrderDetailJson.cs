/*
 * Data contract for one order item row: key, quantity, sequence number, unit, label, outpatient
 * and inpatient department names, and a nested selectJson item option.
 */
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class OrderDetailJson
    {
        string _key = string.Empty;
        /// <summary>
        /// Quantity and SequenceNo start at 0, so a row serialized before they are set shows sl and
        /// xh as 0.
        /// </summary>
        int _Quantity = 0;
        int _SequenceNo = 0;
        string _MeasureUnit= string.Empty;
        [DataMember]
        public string key{ set{  _key=value ;}get{ return _key; }}
        [DataMember(Name = "sl")]
        public int Quantity{ set{  _Quantity=value ;}get{ return _Quantity; }}
        [DataMember(Name = "xh")]
        public int SequenceNo{set{ _SequenceNo = value; }get{ return _SequenceNo; }}
        [DataMember(Name = "dw")]
        public string MeasureUnit{set{ _MeasureUnit = value;}get{ return _MeasureUnit;}}
        /// <summary>
        /// Serialized under its own name, label, like key; only members with a Name argument are
        /// renamed in the JSON.
        /// </summary>
        string _label = string.Empty;
        [DataMember]
        public string label{ set{  _label=value ;}get{ return _label; }}
        string _OutpatientDeptName = string.Empty;
        [DataMember(Name = "mz_sfksmc")]
        public string OutpatientDeptName{set{ _OutpatientDeptName = value; }get{ return _OutpatientDeptName; }}
        string _InpatientDeptName = string.Empty;
        [DataMember(Name = "zy_sfksmc")]
        public string InpatientDeptName { set { _InpatientDeptName = value; } get { return _InpatientDeptName; } }
        /// <summary>
        /// Starts null, so xmmc is written as null until a selectJson with key and label is
        /// assigned.
        /// </summary>
        selectJson _ItemOption = null;
        [DataMember(Name = "xmmc")]
        public selectJson ItemOption { set { _ItemOption = value; } get { return _ItemOption; } }
    }
}
